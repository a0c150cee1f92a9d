' Exposes a set of remote SOAP operations as methods on the web service client, one group of
' members per operation. Each group has a blocking function that passes the request to Invoke and
' casts the first result, and a one-argument async overload that forwards to a two-argument one.
' The two-argument overload starts InvokeAsync, and a private handler turns the library's
' completion data into that operation's own Completed event. The members share only the
' per-operation callback delegate fields and the member named ApiAuthenticationValue, which every
' attributed function sends as a SOAP header. The operation name string given to Invoke or
' InvokeAsync must match a method of this class that carries the SOAP attributes, because the
' library looks up the call's metadata by that name.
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
    ''' Starts the call and returns at once. The result or error arrives only through the
    ''' GetItemCountryRegionCompleted event, so a handler must be attached before calling or the
    ''' outcome is lost.
    ''' </summary>
    Public Overloads Sub GetItemCountryRegionAsync(ByVal GetItemCountryRegionRequest As GetItemCountryRegionRequest, ByVal userState As Object)
        ' The callback delegate is built on first use and kept in the field, so later calls on the
        ' same client reuse one instance. If two calls race here, each may build a delegate, but
        ' either one stored behaves the same because both target the same handler.
        If (Me.GetItemCountryRegionOperationCompleted Is Nothing) Then
            Me.GetItemCountryRegionOperationCompleted = AddressOf Me.OnGetItemCountryRegionOperationCompleted
        End If
        ' The request goes in a one-element array because the operation takes exactly one
        ' parameter. userState is passed through untouched and returns as UserState on the
        ' completion event, which is how a caller tells several in-flight calls apart.
        Me.InvokeAsync("GetItemCountryRegion", New Object() {GetItemCountryRegionRequest}, Me.GetItemCountryRegionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once the asynchronous call ends, whether it succeeded, failed or was cancelled. The
    ''' library posts it through the synchronization context captured when the call started, so
    ''' handlers in a UI app run on the thread that began the call.
    ''' </summary>
    Private Sub OnGetItemCountryRegionOperationCompleted(ByVal arg As Object)
        ' The hidden Event backing field is Nothing when no handler is attached. Checking it first
        ' skips building event arguments that nobody would read, and the response is then simply
        ' dropped.
        If (Not (Me.GetItemCountryRegionCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs to its callback, so this cast
            ' holds. Any other caller that passes a different object would get an
            ' InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through unchanged. On success, Results holds the deserialized
            ' response at index 0. On failure, Error holds the exception, and Cancelled reports
            ' whether the call was cancelled.
            RaiseEvent GetItemCountryRegionCompleted(Me, New GetItemCountryRegionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SoapHeader reads the class member named ApiAuthenticationValue at each call and sends it as
    ''' a header, so it must be set on the client before calling. The first argument of
    ''' SoapDocumentMethod is the SOAPAction value. Literal with Bare makes the request object
    ''' itself the body element, with no wrapper element named after the method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetItems", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetItems(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetItemsRequest As GetItemsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetItemsResponse
        ' Invoke serializes the request, posts it and blocks until the reply arrives. A SOAP fault
        ' returned by the server is thrown here as SoapException, and network failures also throw
        ' here rather than returning Nothing.
        Dim results() As Object = Me.Invoke("GetItems", New Object() {GetItemsRequest})
        ' With bare parameters and no out values, index 0 holds the whole deserialized response
        ' body, typed as declared on the function's return.
        Return CType(results(0),GetItemsResponse)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the state, so completion handlers cannot tell overlapping GetItems calls
    ''' apart. Use the two-argument overload when more than one call may be in flight.
    ''' </summary>
    Public Overloads Sub GetItemsAsync(ByVal GetItemsRequest As GetItemsRequest)
        Me.GetItemsAsync(GetItemsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetItemsAsync(ByVal GetItemsRequest As GetItemsRequest, ByVal userState As Object)
        If (Me.GetItemsOperationCompleted Is Nothing) Then
            Me.GetItemsOperationCompleted = AddressOf Me.OnGetItemsOperationCompleted
        End If
        ' Completion is routed to OnGetItemsOperationCompleted through the cached delegate, never
        ' back to the caller of this method.
        Me.InvokeAsync("GetItems", New Object() {GetItemsRequest}, Me.GetItemsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw completion data in the GetItems-specific event arguments, so handlers get the
    ''' response typed instead of indexing Results themselves.
    ''' </summary>
    Private Sub OnGetItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetItemsCompleted(Me, New GetItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both attribute strings go on the wire, and the compiler does not check them, so a typo here
    ''' shows up only as a failing call at run time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetLoginSession", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetLoginSession(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetLoginSessionRequest As GetLoginSessionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetLoginSessionResponse
        ' Blocks the calling thread for the whole round trip. On a UI thread, GetLoginSessionAsync
        ' keeps the interface responsive.
        Dim results() As Object = Me.Invoke("GetLoginSession", New Object() {GetLoginSessionRequest})
        ' If the reply body cannot be read as GetLoginSessionResponse, the error arises while
        ' Invoke deserializes, before this cast runs.
        Return CType(results(0),GetLoginSessionResponse)
    End Function
    
    Public Overloads Sub GetLoginSessionAsync(ByVal GetLoginSessionRequest As GetLoginSessionRequest)
        ' Calls started here always report UserState as Nothing on GetLoginSessionCompleted.
        Me.GetLoginSessionAsync(GetLoginSessionRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetLoginSessionAsync(ByVal GetLoginSessionRequest As GetLoginSessionRequest, ByVal userState As Object)
        If (Me.GetLoginSessionOperationCompleted Is Nothing) Then
            Me.GetLoginSessionOperationCompleted = AddressOf Me.OnGetLoginSessionOperationCompleted
        End If
        ' Returns as soon as the call is queued. Nothing from the response is available until
        ' OnGetLoginSessionOperationCompleted runs.
        Me.InvokeAsync("GetLoginSession", New Object() {GetLoginSessionRequest}, Me.GetLoginSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLoginSessionOperationCompleted(ByVal arg As Object)
        ' RaiseEvent calls each attached handler in turn. An exception thrown by a handler
        ' propagates out of this method, and any handlers after it are not called.
        If (Not (Me.GetLoginSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLoginSessionCompleted(Me, New GetLoginSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetOrderTotals", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetOrderTotals(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetOrderTotalsRequest As GetOrderTotalsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetOrderTotalsResponse
        ' The string must equal this method's name, GetOrderTotals, because Invoke reads the SOAP
        ' attributes from the method with that name. Renaming the function without changing the
        ' string breaks the call.
        Dim results() As Object = Me.Invoke("GetOrderTotals", New Object() {GetOrderTotalsRequest})
        Return CType(results(0),GetOrderTotalsResponse)
    End Function
    
    Public Overloads Sub GetOrderTotalsAsync(ByVal GetOrderTotalsRequest As GetOrderTotalsRequest)
        ' Same as calling GetOrderTotalsAsync(request, Nothing).
        Me.GetOrderTotalsAsync(GetOrderTotalsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetOrderTotalsAsync(ByVal GetOrderTotalsRequest As GetOrderTotalsRequest, ByVal userState As Object)
        If (Me.GetOrderTotalsOperationCompleted Is Nothing) Then
            Me.GetOrderTotalsOperationCompleted = AddressOf Me.OnGetOrderTotalsOperationCompleted
        End If
        ' The delegate field passed here is the one filled just above. If it were still Nothing,
        ' completion would have no path back to the GetOrderTotalsCompleted event.
        Me.InvokeAsync("GetOrderTotals", New Object() {GetOrderTotalsRequest}, Me.GetOrderTotalsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOrderTotalsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOrderTotalsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments carry Error and Cancelled alongside the results, so handlers
            ' should check both before reading the response.
            RaiseEvent GetOrderTotalsCompleted(Me, New GetOrderTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Each operation has its own SOAPAction URI, formed from the service namespace followed by the
    ''' operation name, here ending in GetParties.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetParties", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetParties(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetPartiesRequest As GetPartiesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetPartiesResponse
        ' Exactly one request object is sent. The array length must match the function's single
        ' parameter, or the library rejects the call.
        Dim results() As Object = Me.Invoke("GetParties", New Object() {GetPartiesRequest})
        Return CType(results(0),GetPartiesResponse)
    End Function
    
    Public Overloads Sub GetPartiesAsync(ByVal GetPartiesRequest As GetPartiesRequest)
        Me.GetPartiesAsync(GetPartiesRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each operation keeps its own callback field and event, so a GetParties completion never
    ''' raises another operation's Completed event.
    ''' </summary>
    Public Overloads Sub GetPartiesAsync(ByVal GetPartiesRequest As GetPartiesRequest, ByVal userState As Object)
        If (Me.GetPartiesOperationCompleted Is Nothing) Then
            Me.GetPartiesOperationCompleted = AddressOf Me.OnGetPartiesOperationCompleted
        End If
        Me.InvokeAsync("GetParties", New Object() {GetPartiesRequest}, Me.GetPartiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Shares its shape with the other completion handlers. Only the event raised and the
    ''' event-argument type differ.
    ''' </summary>
    Private Sub OnGetPartiesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartiesCompleted(Me, New GetPartiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetPartyGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetPartyGuests(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetPartyGuestsRequest As GetPartyGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetPartyGuestsResponse
        ' The XmlElement namespace on the parameter and the return value must match the service's,
        ' or the body elements are not recognized when serializing and deserializing.
        Dim results() As Object = Me.Invoke("GetPartyGuests", New Object() {GetPartyGuestsRequest})
        Return CType(results(0),GetPartyGuestsResponse)
    End Function
    
    Public Overloads Sub GetPartyGuestsAsync(ByVal GetPartyGuestsRequest As GetPartyGuestsRequest)
        ' Forwarding keeps one code path. Any change to how calls start belongs in the
        ' two-argument overload.
        Me.GetPartyGuestsAsync(GetPartyGuestsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPartyGuestsAsync(ByVal GetPartyGuestsRequest As GetPartyGuestsRequest, ByVal userState As Object)
        ' Initialized on first async use only, so a client used only through GetPartyGuests never
        ' creates this delegate.
        If (Me.GetPartyGuestsOperationCompleted Is Nothing) Then
            Me.GetPartyGuestsOperationCompleted = AddressOf Me.OnGetPartyGuestsOperationCompleted
        End If
        Me.InvokeAsync("GetPartyGuests", New Object() {GetPartyGuestsRequest}, Me.GetPartyGuestsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartyGuestsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartyGuestsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive Me as sender, so one handler shared by several client instances can
            ' tell which client finished.
            RaiseEvent GetPartyGuestsCompleted(Me, New GetPartyGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetPayments", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetPayments(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetPaymentsRequest As GetPaymentsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetPaymentsResponse
        ' Each call builds a new request array, so two sequential calls on one client share
        ' nothing except the header member and connection settings.
        Dim results() As Object = Me.Invoke("GetPayments", New Object() {GetPaymentsRequest})
        Return CType(results(0),GetPaymentsResponse)
    End Function
    
    ''' <summary>
    ''' Example: GetPaymentsAsync(req) delivers UserState Nothing to GetPaymentsCompleted, while
    ''' GetPaymentsAsync(req, 7) delivers 7.
    ''' </summary>
    Public Overloads Sub GetPaymentsAsync(ByVal GetPaymentsRequest As GetPaymentsRequest)
        Me.GetPaymentsAsync(GetPaymentsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPaymentsAsync(ByVal GetPaymentsRequest As GetPaymentsRequest, ByVal userState As Object)
        If (Me.GetPaymentsOperationCompleted Is Nothing) Then
            Me.GetPaymentsOperationCompleted = AddressOf Me.OnGetPaymentsOperationCompleted
        End If
        ' The same userState object is handed back by reference. Changing it before completion
        ' changes what the handler sees.
        Me.InvokeAsync("GetPayments", New Object() {GetPaymentsRequest}, Me.GetPaymentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPaymentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPaymentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is handed to the event arguments as received. Building those
            ' arguments does not read it or cast its contents.
            RaiseEvent GetPaymentsCompleted(Me, New GetPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetPointAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetPointAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetPointAccountRequest As GetPointAccountRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetPointAccountResponse
        ' A blocking call like the others. The client's Timeout setting from the base class limits
        ' how long this waits.
        Dim results() As Object = Me.Invoke("GetPointAccount", New Object() {GetPointAccountRequest})
        Return CType(results(0),GetPointAccountResponse)
    End Function
    
    Public Overloads Sub GetPointAccountAsync(ByVal GetPointAccountRequest As GetPointAccountRequest)
        ' Calls started this way cannot be matched to a specific request when they complete.
        Me.GetPointAccountAsync(GetPointAccountRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetPointAccountAsync(ByVal GetPointAccountRequest As GetPointAccountRequest, ByVal userState As Object)
        If (Me.GetPointAccountOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the completion handler raises events on the
            ' same client that started the call.
            Me.GetPointAccountOperationCompleted = AddressOf Me.OnGetPointAccountOperationCompleted
        End If
        Me.InvokeAsync("GetPointAccount", New Object() {GetPointAccountRequest}, Me.GetPointAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPointAccountOperationCompleted(ByVal arg As Object)
        ' The check and the raise both use this instance's handlers. Handlers attached after the
        ' call started still receive its completion if they are attached before it finishes.
        If (Not (Me.GetPointAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPointAccountCompleted(Me, New GetPointAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetQualificationOverrides", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetQualificationOverrides(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetQualificationOverridesRequest As GetQualificationOverridesRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetQualitificationOverridesResponse
        ' The SOAPAction and the operation string both use GetQualificationOverrides, while the
        ' response type is named GetQualitificationOverridesResponse. Search and match that type
        ' name exactly as written.
        Dim results() As Object = Me.Invoke("GetQualificationOverrides", New Object() {GetQualificationOverridesRequest})
        ' The cast target must be the same type as the declared return, including its spelling, or
        ' it fails to compile.
        Return CType(results(0),GetQualitificationOverridesResponse)
    End Function
    
    Public Overloads Sub GetQualificationOverridesAsync(ByVal GetQualificationOverridesRequest As GetQualificationOverridesRequest)
        ' Thin wrapper. The operation's entire async behaviour lives in the two-argument overload
        ' and the completion handler below.
        Me.GetQualificationOverridesAsync(GetQualificationOverridesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetQualificationOverridesAsync(ByVal GetQualificationOverridesRequest As GetQualificationOverridesRequest, ByVal userState As Object)
        If (Me.GetQualificationOverridesOperationCompleted Is Nothing) Then
            Me.GetQualificationOverridesOperationCompleted = AddressOf Me.OnGetQualificationOverridesOperationCompleted
        End If
        Me.InvokeAsync("GetQualificationOverrides", New Object() {GetQualificationOverridesRequest}, Me.GetQualificationOverridesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQualificationOverridesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetQualificationOverridesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-argument type keeps the operation's name, not the response type's name.
            RaiseEvent GetQualificationOverridesCompleted(Me, New GetQualificationOverridesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetRandomMessage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetRandomMessage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetRandomMessageRequest As GetRandomMessageRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetRandomMessageResponse
        ' Invoke is synchronous. The request is fully serialized and sent, and the whole reply is
        ' read, before this line returns.
        Dim results() As Object = Me.Invoke("GetRandomMessage", New Object() {GetRandomMessageRequest})
        Return CType(results(0),GetRandomMessageResponse)
    End Function
    
    Public Overloads Sub GetRandomMessageAsync(ByVal GetRandomMessageRequest As GetRandomMessageRequest)
        ' Forwards to the state-taking overload so both overloads share one callback field.
        Me.GetRandomMessageAsync(GetRandomMessageRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetRandomMessageAsync(ByVal GetRandomMessageRequest As GetRandomMessageRequest, ByVal userState As Object)
        If (Me.GetRandomMessageOperationCompleted Is Nothing) Then
            Me.GetRandomMessageOperationCompleted = AddressOf Me.OnGetRandomMessageOperationCompleted
        End If
        ' The operation string here and the SOAPAction on GetRandomMessage must name the same
        ' operation for the async path to use the same metadata as the blocking one.
        Me.InvokeAsync("GetRandomMessage", New Object() {GetRandomMessageRequest}, Me.GetRandomMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRandomMessageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRandomMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments are created only when a handler exists, so a call with no listener
            ' allocates nothing here.
            RaiseEvent GetRandomMessageCompleted(Me, New GetRandomMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetRankQualifications", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetRankQualifications(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetRankQualificationsRequest As GetRankQualificationsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetRankQualificationsResponse
        ' Any exception from Invoke propagates unchanged. This function does not catch or wrap
        ' errors.
        Dim results() As Object = Me.Invoke("GetRankQualifications", New Object() {GetRankQualificationsRequest})
        Return CType(results(0),GetRankQualificationsResponse)
    End Function
    
    Public Overloads Sub GetRankQualificationsAsync(ByVal GetRankQualificationsRequest As GetRankQualificationsRequest)
        ' Uses Nothing as state, which is fine when only one GetRankQualifications call is
        ' outstanding at a time.
        Me.GetRankQualificationsAsync(GetRankQualificationsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetRankQualificationsAsync(ByVal GetRankQualificationsRequest As GetRankQualificationsRequest, ByVal userState As Object)
        If (Me.GetRankQualificationsOperationCompleted Is Nothing) Then
            Me.GetRankQualificationsOperationCompleted = AddressOf Me.OnGetRankQualificationsOperationCompleted
        End If
        ' The three things the library needs to finish the call are the method name, the request,
        ' and the cached callback. userState is optional.
        Me.InvokeAsync("GetRankQualifications", New Object() {GetRankQualificationsRequest}, Me.GetRankQualificationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRankQualificationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRankQualificationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result stays at index 0 of Results inside the event arguments, matching where
            ' the blocking function reads it.
            RaiseEvent GetRankQualificationsCompleted(Me, New GetRankQualificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetRealTimeCommissionDetail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetRealTimeCommissionDetail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetRealTimeCommissionDetailRequest As GetRealTimeCommissionDetailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetRealTimeCommissionDetailResponse
        ' Blocking counterpart of GetRealTimeCommissionDetailAsync. Both send the same request
        ' shape under the same SOAPAction.
        Dim results() As Object = Me.Invoke("GetRealTimeCommissionDetail", New Object() {GetRealTimeCommissionDetailRequest})
        Return CType(results(0),GetRealTimeCommissionDetailResponse)
    End Function
    
    Public Overloads Sub GetRealTimeCommissionDetailAsync(ByVal GetRealTimeCommissionDetailRequest As GetRealTimeCommissionDetailRequest)
        ' Same as passing Nothing explicitly to the two-argument overload.
        Me.GetRealTimeCommissionDetailAsync(GetRealTimeCommissionDetailRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetRealTimeCommissionDetailAsync(ByVal GetRealTimeCommissionDetailRequest As GetRealTimeCommissionDetailRequest, ByVal userState As Object)
        If (Me.GetRealTimeCommissionDetailOperationCompleted Is Nothing) Then
            Me.GetRealTimeCommissionDetailOperationCompleted = AddressOf Me.OnGetRealTimeCommissionDetailOperationCompleted
        End If
        ' Reuses the field set on the first async call, so repeated calls pay the delegate setup
        ' only once per client.
        Me.InvokeAsync("GetRealTimeCommissionDetail", New Object() {GetRealTimeCommissionDetailRequest}, Me.GetRealTimeCommissionDetailOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRealTimeCommissionDetailOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRealTimeCommissionDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error come straight from the library. This handler adds no failure
            ' handling of its own.
            RaiseEvent GetRealTimeCommissionDetailCompleted(Me, New GetRealTimeCommissionDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetRealTimeCommissions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetRealTimeCommissions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetRealTimeCommissionsRequest As GetRealTimeCommissionsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetRealTimeCommissionsResponse
        ' The request element is written with the namespace from the parameter's XmlElement
        ' attribute, not with a default namespace.
        Dim results() As Object = Me.Invoke("GetRealTimeCommissions", New Object() {GetRealTimeCommissionsRequest})
        Return CType(results(0),GetRealTimeCommissionsResponse)
    End Function
    
    Public Overloads Sub GetRealTimeCommissionsAsync(ByVal GetRealTimeCommissionsRequest As GetRealTimeCommissionsRequest)
        ' Completion handlers see UserState Nothing for calls started here.
        Me.GetRealTimeCommissionsAsync(GetRealTimeCommissionsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetRealTimeCommissionsAsync(ByVal GetRealTimeCommissionsRequest As GetRealTimeCommissionsRequest, ByVal userState As Object)
        If (Me.GetRealTimeCommissionsOperationCompleted Is Nothing) Then
            Me.GetRealTimeCommissionsOperationCompleted = AddressOf Me.OnGetRealTimeCommissionsOperationCompleted
        End If
        ' Several calls may run at once. Each finishes separately and raises
        ' GetRealTimeCommissionsCompleted once.
        Me.InvokeAsync("GetRealTimeCommissions", New Object() {GetRealTimeCommissionsRequest}, Me.GetRealTimeCommissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRealTimeCommissionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRealTimeCommissionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this client, and the arguments carry the original userState, so one
            ' handler can serve every outstanding call.
            RaiseEvent GetRealTimeCommissionsCompleted(Me, New GetRealTimeCommissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetReport(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetReportRequest As GetReportRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetReportResponse
        ' Like the other blocking functions, this sends the header member named
        ' ApiAuthenticationValue with the request.
        Dim results() As Object = Me.Invoke("GetReport", New Object() {GetReportRequest})
        Return CType(results(0),GetReportResponse)
    End Function
    
    Public Overloads Sub GetReportAsync(ByVal GetReportRequest As GetReportRequest)
        ' Delegates to the two-argument overload, which holds the only InvokeAsync call for
        ' GetReport.
        Me.GetReportAsync(GetReportRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetReportAsync(ByVal GetReportRequest As GetReportRequest, ByVal userState As Object)
        If (Me.GetReportOperationCompleted Is Nothing) Then
            Me.GetReportOperationCompleted = AddressOf Me.OnGetReportOperationCompleted
        End If
        ' The callback is registered per call through this argument. Attaching or removing event
        ' handlers later does not affect which method runs on completion.
        Me.InvokeAsync("GetReport", New Object() {GetReportRequest}, Me.GetReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' If no handler was attached when the call ended, the report response is discarded and
            ' cannot be fetched afterwards.
            RaiseEvent GetReportCompleted(Me, New GetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCommissionReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCommissionReport(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetCommissionReportRequest As GetCommissionReportRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetCommissionReportResponse
        ' The operation string matches the function name GetCommissionReport, which is how Invoke
        ' finds the SOAP attributes placed just above.
        Dim results() As Object = Me.Invoke("GetCommissionReport", New Object() {GetCommissionReportRequest})
        ' A wrong cast here would fail only at run time, since Invoke returns plain Object values.
        Return CType(results(0),GetCommissionReportResponse)
    End Function
    
    Public Overloads Sub GetCommissionReportAsync(ByVal GetCommissionReportRequest As GetCommissionReportRequest)
        ' The simplest way to start the call when no correlation is needed. UserState will be
        ' Nothing.
        Me.GetCommissionReportAsync(GetCommissionReportRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCommissionReportAsync(ByVal GetCommissionReportRequest As GetCommissionReportRequest, ByVal userState As Object)
        ' Filled once per client instance. Every later GetCommissionReportAsync call reuses the
        ' same delegate.
        If (Me.GetCommissionReportOperationCompleted Is Nothing) Then
            Me.GetCommissionReportOperationCompleted = AddressOf Me.OnGetCommissionReportOperationCompleted
        End If
        Me.InvokeAsync("GetCommissionReport", New Object() {GetCommissionReportRequest}, Me.GetCommissionReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCommissionReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCommissionReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Final step of the async path: the request goes through InvokeAsync, this callback
            ' runs, and the GetCommissionReportCompleted handlers receive the typed result.
            RaiseEvent GetCommissionReportCompleted(Me, New GetCommissionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
