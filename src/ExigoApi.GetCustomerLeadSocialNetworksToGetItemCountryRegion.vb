' Exposes remote SOAP operations as typed calls on a client proxy, each sent as a document-literal
' message through the SoapHttpClientProtocol base class. Every operation follows the same pattern:
' a blocking function passes its request object to Invoke and casts back the first result, an
' Async pair starts the same call through InvokeAsync, and a private callback turns the finished
' call into a typed Completed event. Only the blocking function carries the SOAP attributes, and
' the name string given to both Invoke and InvokeAsync must equal that function's name, because
' the base class uses the name to find the message layout. All pending async calls of one
' operation share a single callback delegate, which is created on first use.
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
    ''' The header attribute makes the base class serialize the class member named
    ''' ApiAuthenticationValue as a SOAP header on this call, using whatever it holds when the call
    ''' is made. The document attribute sets the SOAPAction, literal encoding and Bare parameter
    ''' style. With Bare style the request object itself becomes the body element in the service
    ''' namespace, instead of being wrapped in an element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerLeadSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerLeadSocialNetworks(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetCustomerLeadSocialNetworksRequest As GetCustomerLeadSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetCustomerLeadSocialNetworksResponse
        ' Invoke blocks until the response arrives. It finds this method's SOAP metadata by the
        ' name string, serializes the one-element argument array into the body, and throws rather
        ' than returning on failure, with a SoapException for a SOAP fault.
        Dim results() As Object = Me.Invoke("GetCustomerLeadSocialNetworks", New Object() {GetCustomerLeadSocialNetworksRequest})
        ' The single response part sits at index 0. CType of a Nothing element to this class type
        ' yields Nothing rather than an exception, so callers should check for Nothing.
        Return CType(results(0),GetCustomerLeadSocialNetworksResponse)
    End Function
    
    ''' <summary>
    ''' This overload forwards with a Nothing userState, so the completed event reports Nothing as
    ''' UserState and calls made through it cannot be told apart by state.
    ''' </summary>
    Public Overloads Sub GetCustomerLeadSocialNetworksAsync(ByVal GetCustomerLeadSocialNetworksRequest As GetCustomerLeadSocialNetworksRequest)
        Me.GetCustomerLeadSocialNetworksAsync(GetCustomerLeadSocialNetworksRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerLeadSocialNetworksAsync(ByVal GetCustomerLeadSocialNetworksRequest As GetCustomerLeadSocialNetworksRequest, ByVal userState As Object)
        ' The delegate is created only on first use and kept in the field, so later calls reuse
        ' it. The check is not synchronized, so two first calls on different threads may each
        ' assign a delegate, but both point at the same handler method.
        If (Me.GetCustomerLeadSocialNetworksOperationCompleted Is Nothing) Then
            Me.GetCustomerLeadSocialNetworksOperationCompleted = AddressOf Me.OnGetCustomerLeadSocialNetworksOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends, the base class posts the delegate,
        ' with an InvokeCompletedEventArgs passed as Object, to the synchronization context
        ' captured when the call started. A failure arrives in that argument's Error instead of
        ' being thrown to the caller.
        Me.InvokeAsync("GetCustomerLeadSocialNetworks", New Object() {GetCustomerLeadSocialNetworksRequest}, Me.GetCustomerLeadSocialNetworksOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the completion target handed to InvokeAsync; it adapts the untyped callback argument
    ''' into this operation's public event.
    ''' </summary>
    Private Sub OnGetCustomerLeadSocialNetworksOperationCompleted(ByVal arg As Object)
        ' VB keeps an event's handler list in a hidden field named after the event plus Event.
        ' Testing it for Nothing skips all work when no one is subscribed, so a result that
        ' finishes with no handler attached is dropped without notice.
        If (Not (Me.GetCustomerLeadSocialNetworksCompletedEvent) Is Nothing) Then
            ' The argument arrives as Object because the callback delegate is untyped. The cast
            ' recovers the Results array, Error, Cancelled flag and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array, Error, Cancelled and UserState are passed on unchanged, in
            ' the order the typed args constructor takes them. The proxy itself is the sender.
            RaiseEvent GetCustomerLeadSocialNetworksCompleted(Me, New GetCustomerLeadSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header and the document-literal Bare binding are the same as in the neighbouring
    ''' operations; only the action and the request and response types change. A block copied for a
    ''' new operation needs its action, both type names, every name string, the delegate field and
    ''' the event updated together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerNotes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerNotes(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetCustomerNotesRequest As GetCustomerNotesRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetCustomerNotesResponse
        ' If this name string drifts from the function name, Invoke cannot find the SOAP metadata,
        ' and the failure shows at run time rather than at compile time.
        Dim results() As Object = Me.Invoke("GetCustomerNotes", New Object() {GetCustomerNotesRequest})
        Return CType(results(0),GetCustomerNotesResponse)
    End Function
    
    Public Overloads Sub GetCustomerNotesAsync(ByVal GetCustomerNotesRequest As GetCustomerNotesRequest)
        Me.GetCustomerNotesAsync(GetCustomerNotesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerNotesAsync(ByVal GetCustomerNotesRequest As GetCustomerNotesRequest, ByVal userState As Object)
        ' Each operation owns its own delegate field, so completions of this call never reach
        ' another operation's event, even when calls overlap on one proxy instance.
        If (Me.GetCustomerNotesOperationCompleted Is Nothing) Then
            Me.GetCustomerNotesOperationCompleted = AddressOf Me.OnGetCustomerNotesOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerNotes", New Object() {GetCustomerNotesRequest}, Me.GetCustomerNotesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerNotesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on the context the base class posted to. For a call started on a UI
            ' thread with a synchronization context, that is the UI thread.
            RaiseEvent GetCustomerNotesCompleted(Me, New GetCustomerNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action in this attribute is sent in the SOAPAction HTTP header. Invoke reads it from
    ''' here, so changing only the string in the Invoke call does not change what the server is
    ''' asked to run.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerSite", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerSite(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetCustomerSiteRequest As GetCustomerSiteRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetCustomerSiteResponse
        ' The calling thread is held for the full network round trip, bounded by the proxy's
        ' Timeout setting inherited from the base class.
        Dim results() As Object = Me.Invoke("GetCustomerSite", New Object() {GetCustomerSiteRequest})
        Return CType(results(0),GetCustomerSiteResponse)
    End Function
    
    Public Overloads Sub GetCustomerSiteAsync(ByVal GetCustomerSiteRequest As GetCustomerSiteRequest)
        Me.GetCustomerSiteAsync(GetCustomerSiteRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerSiteAsync(ByVal GetCustomerSiteRequest As GetCustomerSiteRequest, ByVal userState As Object)
        ' userState is stored with the pending call and handed back unchanged in the completed
        ' event. That is how a caller can match a completion to the request that started it.
        If (Me.GetCustomerSiteOperationCompleted Is Nothing) Then
            Me.GetCustomerSiteOperationCompleted = AddressOf Me.OnGetCustomerSiteOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerSite", New Object() {GetCustomerSiteRequest}, Me.GetCustomerSiteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerSiteOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerSiteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomerSiteCompleted(Me, New GetCustomerSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement attribute on the return value expects the response element in the same
    ''' namespace as the request. A response element in another namespace is not matched to this
    ''' type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerSocialNetworks(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetCustomerSocialNetworksRequest As GetCustomerSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetCustomerSocialNetworksResponse
        ' The argument array is matched to this function's parameters by position, so its order
        ' must follow the parameter list.
        Dim results() As Object = Me.Invoke("GetCustomerSocialNetworks", New Object() {GetCustomerSocialNetworksRequest})
        Return CType(results(0),GetCustomerSocialNetworksResponse)
    End Function
    
    Public Overloads Sub GetCustomerSocialNetworksAsync(ByVal GetCustomerSocialNetworksRequest As GetCustomerSocialNetworksRequest)
        Me.GetCustomerSocialNetworksAsync(GetCustomerSocialNetworksRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerSocialNetworksAsync(ByVal GetCustomerSocialNetworksRequest As GetCustomerSocialNetworksRequest, ByVal userState As Object)
        ' The check runs per call, not in a constructor, so a proxy that never calls this
        ' operation asynchronously never creates its delegate.
        If (Me.GetCustomerSocialNetworksOperationCompleted Is Nothing) Then
            Me.GetCustomerSocialNetworksOperationCompleted = AddressOf Me.OnGetCustomerSocialNetworksOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerSocialNetworks", New Object() {GetCustomerSocialNetworksRequest}, Me.GetCustomerSocialNetworksOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerSocialNetworksOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerSocialNetworksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires once per finished call, including failed and cancelled ones.
            ' Handlers should check Error and Cancelled before reading any result.
            RaiseEvent GetCustomerSocialNetworksCompleted(Me, New GetCustomerSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header, binding and namespace attributes here follow the same pattern as above. The
    ''' SOAPAction is the only wire-level element that tells the server which operation this body
    ''' belongs to.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomerWall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomerWall(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetCustomerWallRequest As GetCustomerWallRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetCustomerWallResponse
        Dim results() As Object = Me.Invoke("GetCustomerWall", New Object() {GetCustomerWallRequest})
        Return CType(results(0),GetCustomerWallResponse)
    End Function
    
    ''' <summary>
    ''' Overloads is required because the two-argument version shares this name; both versions end
    ''' in the same InvokeAsync call.
    ''' </summary>
    Public Overloads Sub GetCustomerWallAsync(ByVal GetCustomerWallRequest As GetCustomerWallRequest)
        Me.GetCustomerWallAsync(GetCustomerWallRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomerWallAsync(ByVal GetCustomerWallRequest As GetCustomerWallRequest, ByVal userState As Object)
        ' AddressOf turns the private handler into the callback delegate type that InvokeAsync
        ' takes; the field keeps that delegate for reuse.
        If (Me.GetCustomerWallOperationCompleted Is Nothing) Then
            Me.GetCustomerWallOperationCompleted = AddressOf Me.OnGetCustomerWallOperationCompleted
        End If
        Me.InvokeAsync("GetCustomerWall", New Object() {GetCustomerWallRequest}, Me.GetCustomerWallOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerWallOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerWallCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy instance, so one handler attached to several proxies can
            ' tell them apart by sender.
            RaiseEvent GetCustomerWallCompleted(Me, New GetCustomerWallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetCustomReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetCustomReport(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetCustomReportRequest As GetCustomReportRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetCustomReportResponse
        ' A SOAP fault returned for this request surfaces as a SoapException, and a transport
        ' failure as a WebException, before the cast below runs.
        Dim results() As Object = Me.Invoke("GetCustomReport", New Object() {GetCustomReportRequest})
        Return CType(results(0),GetCustomReportResponse)
    End Function
    
    Public Overloads Sub GetCustomReportAsync(ByVal GetCustomReportRequest As GetCustomReportRequest)
        Me.GetCustomReportAsync(GetCustomReportRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The base class's CancelAsync, called with the same userState, completes the pending call
    ''' with Cancelled set. That result reaches the event through the same callback path.
    ''' </summary>
    Public Overloads Sub GetCustomReportAsync(ByVal GetCustomReportRequest As GetCustomReportRequest, ByVal userState As Object)
        If (Me.GetCustomReportOperationCompleted Is Nothing) Then
            Me.GetCustomReportOperationCompleted = AddressOf Me.OnGetCustomReportOperationCompleted
        End If
        Me.InvokeAsync("GetCustomReport", New Object() {GetCustomReportRequest}, Me.GetCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomReportCompleted(Me, New GetCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetDownline", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetDownline(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetDownlineRequest As GetDownlineRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetDownlineResponse
        ' If the deserialized object were of another type, the CType below would throw
        ' InvalidCastException even with Option Strict Off, because the conversion is explicit.
        Dim results() As Object = Me.Invoke("GetDownline", New Object() {GetDownlineRequest})
        Return CType(results(0),GetDownlineResponse)
    End Function
    
    Public Overloads Sub GetDownlineAsync(ByVal GetDownlineRequest As GetDownlineRequest)
        Me.GetDownlineAsync(GetDownlineRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetDownlineAsync(ByVal GetDownlineRequest As GetDownlineRequest, ByVal userState As Object)
        ' Subscribe to the Completed event before starting the call. A handler added after the
        ' call has finished never sees that result, because the callback checks for handlers only
        ' once.
        If (Me.GetDownlineOperationCompleted Is Nothing) Then
            Me.GetDownlineOperationCompleted = AddressOf Me.OnGetDownlineOperationCompleted
        End If
        Me.InvokeAsync("GetDownline", New Object() {GetDownlineRequest}, Me.GetDownlineOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDownlineOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDownlineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new typed args object is built for each completion, so handlers never share
            ' mutable args between calls.
            RaiseEvent GetDownlineCompleted(Me, New GetDownlineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action and type names tie this block to its own operation. The authentication header and
    ''' binding style are the same as in every other block here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetEmailAttachment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetEmailAttachment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetEmailAttachmentRequest As GetEmailAttachmentRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetEmailAttachmentResponse
        ' The whole response is read and deserialized before Invoke returns, so a large response
        ' is held in memory in full at this point.
        Dim results() As Object = Me.Invoke("GetEmailAttachment", New Object() {GetEmailAttachmentRequest})
        Return CType(results(0),GetEmailAttachmentResponse)
    End Function
    
    Public Overloads Sub GetEmailAttachmentAsync(ByVal GetEmailAttachmentRequest As GetEmailAttachmentRequest)
        Me.GetEmailAttachmentAsync(GetEmailAttachmentRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetEmailAttachmentAsync(ByVal GetEmailAttachmentRequest As GetEmailAttachmentRequest, ByVal userState As Object)
        If (Me.GetEmailAttachmentOperationCompleted Is Nothing) Then
            Me.GetEmailAttachmentOperationCompleted = AddressOf Me.OnGetEmailAttachmentOperationCompleted
        End If
        ' The request object is placed into the argument array by reference, so changing it after
        ' this call returns but before the message is sent could affect what goes out.
        Me.InvokeAsync("GetEmailAttachment", New Object() {GetEmailAttachmentRequest}, Me.GetEmailAttachmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEmailAttachmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEmailAttachmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEmailAttachmentCompleted(Me, New GetEmailAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request and response types, GetEntityRequest and GetEntityResponse, are not named after
    ''' this operation. The operation is identified only by the action here and by the name string
    ''' below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetExtendedDbEntity", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetExtendedDbEntity(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetEntityRequest As GetEntityRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetEntityResponse
        ' The name string is the operation name, GetExtendedDbEntity, not the request type name;
        ' Invoke looks up this function by that name.
        Dim results() As Object = Me.Invoke("GetExtendedDbEntity", New Object() {GetEntityRequest})
        Return CType(results(0),GetEntityResponse)
    End Function
    
    Public Overloads Sub GetExtendedDbEntityAsync(ByVal GetEntityRequest As GetEntityRequest)
        Me.GetExtendedDbEntityAsync(GetEntityRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetExtendedDbEntityAsync(ByVal GetEntityRequest As GetEntityRequest, ByVal userState As Object)
        ' The delegate field, the handler and the event all follow the operation name, not the
        ' entity type names, so trace completions by the operation name.
        If (Me.GetExtendedDbEntityOperationCompleted Is Nothing) Then
            Me.GetExtendedDbEntityOperationCompleted = AddressOf Me.OnGetExtendedDbEntityOperationCompleted
        End If
        Me.InvokeAsync("GetExtendedDbEntity", New Object() {GetEntityRequest}, Me.GetExtendedDbEntityOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExtendedDbEntityOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExtendedDbEntityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExtendedDbEntityCompleted(Me, New GetExtendedDbEntityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like the entity operation above, this one uses request and response types named
    ''' GetSchemaRequest and GetSchemaResponse, while its action, delegate and event follow the
    ''' operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetExtendedDbSchema", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetExtendedDbSchema(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetSchemaRequest As GetSchemaRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetSchemaResponse
        Dim results() As Object = Me.Invoke("GetExtendedDbSchema", New Object() {GetSchemaRequest})
        ' The cast target is GetSchemaResponse; it must match the type in the return-value XML
        ' mapping above, or the cast fails.
        Return CType(results(0),GetSchemaResponse)
    End Function
    
    Public Overloads Sub GetExtendedDbSchemaAsync(ByVal GetSchemaRequest As GetSchemaRequest)
        Me.GetExtendedDbSchemaAsync(GetSchemaRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetExtendedDbSchemaAsync(ByVal GetSchemaRequest As GetSchemaRequest, ByVal userState As Object)
        If (Me.GetExtendedDbSchemaOperationCompleted Is Nothing) Then
            Me.GetExtendedDbSchemaOperationCompleted = AddressOf Me.OnGetExtendedDbSchemaOperationCompleted
        End If
        Me.InvokeAsync("GetExtendedDbSchema", New Object() {GetSchemaRequest}, Me.GetExtendedDbSchemaOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExtendedDbSchemaOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExtendedDbSchemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExtendedDbSchemaCompleted(Me, New GetExtendedDbSchemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header and binding are the same as in the blocks above. Only the action and the request
    ''' and response types identify this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetFileContents", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetFileContents(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetFileContentsRequest As GetFileContentsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetFileContentsResponse
        Dim results() As Object = Me.Invoke("GetFileContents", New Object() {GetFileContentsRequest})
        ' A Nothing element in the results passes through the cast as Nothing, so callers of this
        ' function should test before use.
        Return CType(results(0),GetFileContentsResponse)
    End Function
    
    Public Overloads Sub GetFileContentsAsync(ByVal GetFileContentsRequest As GetFileContentsRequest)
        Me.GetFileContentsAsync(GetFileContentsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetFileContentsAsync(ByVal GetFileContentsRequest As GetFileContentsRequest, ByVal userState As Object)
        If (Me.GetFileContentsOperationCompleted Is Nothing) Then
            Me.GetFileContentsOperationCompleted = AddressOf Me.OnGetFileContentsOperationCompleted
        End If
        ' The request is wrapped in a fresh one-element array on each call, so concurrent async
        ' calls never share an argument array.
        Me.InvokeAsync("GetFileContents", New Object() {GetFileContentsRequest}, Me.GetFileContentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFileContentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFileContentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFileContentsCompleted(Me, New GetFileContentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action, request type and response type must stay consistent with the Invoke name string
    ''' below; otherwise the server and the local metadata disagree about which operation is meant.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetFiles", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetFiles(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetFilesRequest As GetFilesRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetFilesResponse
        Dim results() As Object = Me.Invoke("GetFiles", New Object() {GetFilesRequest})
        Return CType(results(0),GetFilesResponse)
    End Function
    
    Public Overloads Sub GetFilesAsync(ByVal GetFilesRequest As GetFilesRequest)
        Me.GetFilesAsync(GetFilesRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetFilesAsync(ByVal GetFilesRequest As GetFilesRequest, ByVal userState As Object)
        If (Me.GetFilesOperationCompleted Is Nothing) Then
            Me.GetFilesOperationCompleted = AddressOf Me.OnGetFilesOperationCompleted
        End If
        ' With a Nothing userState, several pending calls of this operation can be told apart only
        ' by the results and errors they report.
        Me.InvokeAsync("GetFiles", New Object() {GetFilesRequest}, Me.GetFilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFilesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFilesCompleted(Me, New GetFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same authentication header is attached here as on every operation in this file, so a
    ''' header value set once on the proxy covers all of them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetGuests(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetGuestsRequest As GetGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetGuestsResponse
        Dim results() As Object = Me.Invoke("GetGuests", New Object() {GetGuestsRequest})
        Return CType(results(0),GetGuestsResponse)
    End Function
    
    Public Overloads Sub GetGuestsAsync(ByVal GetGuestsRequest As GetGuestsRequest)
        Me.GetGuestsAsync(GetGuestsRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetGuestsAsync(ByVal GetGuestsRequest As GetGuestsRequest, ByVal userState As Object)
        If (Me.GetGuestsOperationCompleted Is Nothing) Then
            Me.GetGuestsOperationCompleted = AddressOf Me.OnGetGuestsOperationCompleted
        End If
        ' The userState given here is the value that appears as UserState in this operation's
        ' completed event.
        Me.InvokeAsync("GetGuests", New Object() {GetGuestsRequest}, Me.GetGuestsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGuestsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGuestsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGuestsCompleted(Me, New GetGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Request and response types are named after the operation, unlike the entity and schema
    ''' operations above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetGuestSocialNetworks", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetGuestSocialNetworks(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetGuestSocialNetworksRequest As GetGuestSocialNetworksRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetGuestSocialNetworksResponse
        Dim results() As Object = Me.Invoke("GetGuestSocialNetworks", New Object() {GetGuestSocialNetworksRequest})
        Return CType(results(0),GetGuestSocialNetworksResponse)
    End Function
    
    Public Overloads Sub GetGuestSocialNetworksAsync(ByVal GetGuestSocialNetworksRequest As GetGuestSocialNetworksRequest)
        Me.GetGuestSocialNetworksAsync(GetGuestSocialNetworksRequest, Nothing)
    End Sub
    
    Public Overloads Sub GetGuestSocialNetworksAsync(ByVal GetGuestSocialNetworksRequest As GetGuestSocialNetworksRequest, ByVal userState As Object)
        ' This delegate field is separate from the one used by the customer social-networks
        ' operation, even though the two operation names are similar.
        If (Me.GetGuestSocialNetworksOperationCompleted Is Nothing) Then
            Me.GetGuestSocialNetworksOperationCompleted = AddressOf Me.OnGetGuestSocialNetworksOperationCompleted
        End If
        Me.InvokeAsync("GetGuestSocialNetworks", New Object() {GetGuestSocialNetworksRequest}, Me.GetGuestSocialNetworksOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGuestSocialNetworksOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGuestSocialNetworksCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGuestSocialNetworksCompleted(Me, New GetGuestSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This block follows the same pattern; the action in this attribute alone selects the
    ''' operation on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetItemCountryRegion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetItemCountryRegion(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal GetItemCountryRegionRequest As GetItemCountryRegionRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> GetItemCountryRegionResponse
        Dim results() As Object = Me.Invoke("GetItemCountryRegion", New Object() {GetItemCountryRegionRequest})
        ' An unexpected response type fails at this cast with InvalidCastException; a missing
        ' element comes back as Nothing.
        Return CType(results(0),GetItemCountryRegionResponse)
    End Function
    
    ''' <summary>
    ''' Forwards to the two-argument overload of this operation with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetItemCountryRegionAsync(ByVal GetItemCountryRegionRequest As GetItemCountryRegionRequest)
        Me.GetItemCountryRegionAsync(GetItemCountryRegionRequest, Nothing)
    End Sub
    
End Class
