' Exposes a run of remote SOAP operations on the ExigoApi client, each as a blocking call, an
' event-based asynchronous pair, or both. A blocking method passes its single request object to
' the base class Invoke. Invoke serializes the request as the bare, literal SOAP body under the
' operation's action, adds the ApiAuthenticationValue member as a header, and sends it. It then
' returns the deserialized reply as element 0 of an object array, which the method casts to the
' response type. The asynchronous overloads funnel into a two-argument overload that caches a
' callback delegate for its operation and calls InvokeAsync. When the reply arrives, that private
' callback rewraps the base class's InvokeCompletedEventArgs as the operation's own event
' arguments and raises its Completed event.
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
    Public Overloads Sub CreateWarehouseAsync(ByVal CreateWarehouseRequest As CreateWarehouseRequest)
        ' Passes Nothing as the user state, so the completion event carries no caller token and a
        ' handler cannot tell this call apart from other token-less CreateWarehouse calls still
        ' pending.
        Me.CreateWarehouseAsync(CreateWarehouseRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateWarehouseAsync(ByVal CreateWarehouseRequest As CreateWarehouseRequest, ByVal userState As Object)
        ' Builds the callback delegate only on the first asynchronous CreateWarehouse call and
        ' keeps it in the field. Later calls reuse that one delegate instead of allocating a new
        ' one. The test is not locked, so two threads racing here may each build a delegate, but
        ' both point at the same handler.
        If (Me.CreateWarehouseOperationCompleted Is Nothing) Then
            Me.CreateWarehouseOperationCompleted = AddressOf Me.OnCreateWarehouseOperationCompleted
        End If
        ' Returns without waiting for the reply. The operation name must match the name of a
        ' SOAP-attributed method on this class, because the base class looks up the serialization
        ' metadata by that name. Renaming one without the other breaks the call at run time. The
        ' userState given here comes back unchanged in the completion arguments.
        Me.InvokeAsync("CreateWarehouse", New Object() {CreateWarehouseRequest}, Me.CreateWarehouseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this once the queued CreateWarehouse request finishes, on the
    ''' synchronization context captured when InvokeAsync ran, so a forms or WPF handler runs on its
    ''' UI thread. The arg is the InvokeCompletedEventArgs the base class builds.
    ''' </summary>
    Private Sub OnCreateWarehouseOperationCompleted(ByVal arg As Object)
        ' CreateWarehouseCompletedEvent is the backing field Visual Basic generates for the
        ' CreateWarehouseCompleted event. Testing it skips the cast and the allocation when nobody
        ' has subscribed, and in that case the reply is simply dropped.
        If (Not (Me.CreateWarehouseCompletedEvent) Is Nothing) Then
            ' Narrows the untyped callback argument to the type the base class supplies, so its
            ' Results, Error, Cancelled and UserState can be read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized reply array and is passed on unread. The event is
            ' raised even when Error is set or Cancelled is true, so subscribers must check those
            ' before reading the result.
            RaiseEvent CreateWarehouseCompleted(Me, New CreateWarehouseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateWebCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateWebCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateWebCategoryRequest As CreateWebCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateWebCategoryResponse
        ' Blocks until the reply arrives. With bare parameter style the request object becomes the
        ' whole SOAP body, and its element name comes from the parameter name, so renaming
        ' CreateWebCategoryRequest changes what goes on the wire. A transport failure or SOAP
        ' fault is thrown here rather than returned.
        Dim results() As Object = Me.Invoke("CreateWebCategory", New Object() {CreateWebCategoryRequest})
        ' A bare-style reply has a single return part, so the response is element 0. CType throws
        ' InvalidCastException if the deserialized object has another type, and an element of
        ' Nothing is returned as Nothing.
        Return CType(results(0),CreateWebCategoryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateWebCategoryAsync(ByVal CreateWebCategoryRequest As CreateWebCategoryRequest)
        ' Convenience form for callers that need no correlation token. Apart from the missing
        ' token, it behaves exactly like the two-argument overload.
        Me.CreateWebCategoryAsync(CreateWebCategoryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateWebCategoryAsync(ByVal CreateWebCategoryRequest As CreateWebCategoryRequest, ByVal userState As Object)
        ' This cached delegate is separate from the one for CreateWarehouse, so each operation's
        ' completions reach only its own handler and its own event.
        If (Me.CreateWebCategoryOperationCompleted Is Nothing) Then
            Me.CreateWebCategoryOperationCompleted = AddressOf Me.OnCreateWebCategoryOperationCompleted
        End If
        ' Queues the request under the same operation name as the blocking CreateWebCategory, so
        ' both forms share one SOAP action and header handling. Network errors and SOAP faults
        ' surface later through the event's Error, not as exceptions from this call.
        Me.InvokeAsync("CreateWebCategory", New Object() {CreateWebCategoryRequest}, Me.CreateWebCategoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateWebCategoryOperationCompleted(ByVal arg As Object)
        ' A subscriber added after the request was queued still receives this completion, because
        ' the field is read only when the reply arrives.
        If (Not (Me.CreateWebCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Example: CreateWebCategoryAsync(req, 7) later raises CreateWebCategoryCompleted with
            ' UserState 7. A handler serving several pending calls can use that to match each
            ' reply to its request.
            RaiseEvent CreateWebCategoryCompleted(Me, New CreateWebCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteCalendarItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteCalendarItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteCalendarItemRequest As DeleteCalendarItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteCalendarItemResponse
        ' Runs on the caller's thread. A slow service holds that thread until the client's Timeout
        ' elapses, after which the base class throws a WebException instead of returning.
        Dim results() As Object = Me.Invoke("DeleteCalendarItem", New Object() {DeleteCalendarItemRequest})
        ' The cast to DeleteCalendarItemResponse relies on the response type declared on this
        ' method, which is the type the base class deserializes the reply into.
        Return CType(results(0),DeleteCalendarItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCalendarItemAsync(ByVal DeleteCalendarItemRequest As DeleteCalendarItemRequest)
        ' Delegates to the overload below with no user state.
        Me.DeleteCalendarItemAsync(DeleteCalendarItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCalendarItemAsync(ByVal DeleteCalendarItemRequest As DeleteCalendarItemRequest, ByVal userState As Object)
        ' The field is written only here, so after the first asynchronous DeleteCalendarItem call
        ' it keeps pointing at the same private handler for the life of the client.
        If (Me.DeleteCalendarItemOperationCompleted Is Nothing) Then
            Me.DeleteCalendarItemOperationCompleted = AddressOf Me.OnDeleteCalendarItemOperationCompleted
        End If
        ' The request array has one element because bare style allows exactly one body part per
        ' message.
        Me.InvokeAsync("DeleteCalendarItem", New Object() {DeleteCalendarItemRequest}, Me.DeleteCalendarItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCalendarItemOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the deserialized reply and any error are discarded without
        ' notice.
        If (Not (Me.DeleteCalendarItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new argument object carries the same four values the base class produced, so
            ' reading its result reflects this one call only.
            RaiseEvent DeleteCalendarItemCompleted(Me, New DeleteCalendarItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteCustomerContact", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteCustomerContact(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteCustomerContactRequest As DeleteCustomerContactRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteCustomerContactResponse
        ' The ApiAuthenticationValue member is read as each call is serialized, so changing it
        ' between calls affects later DeleteCustomerContact requests, not ones already sent.
        Dim results() As Object = Me.Invoke("DeleteCustomerContact", New Object() {DeleteCustomerContactRequest})
        ' Element 0 of the reply array is the deserialized DeleteCustomerContactResponse for this
        ' request.
        Return CType(results(0),DeleteCustomerContactResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerContactAsync(ByVal DeleteCustomerContactRequest As DeleteCustomerContactRequest)
        ' Same shape as the other one-argument overloads: the user state is Nothing.
        Me.DeleteCustomerContactAsync(DeleteCustomerContactRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerContactAsync(ByVal DeleteCustomerContactRequest As DeleteCustomerContactRequest, ByVal userState As Object)
        ' Caches the DeleteCustomerContact callback on first use, so repeated asynchronous calls
        ' do not allocate a new delegate each time.
        If (Me.DeleteCustomerContactOperationCompleted Is Nothing) Then
            Me.DeleteCustomerContactOperationCompleted = AddressOf Me.OnDeleteCustomerContactOperationCompleted
        End If
        ' Several DeleteCustomerContact requests may be pending at once. Each completion arrives
        ' separately and carries its own userState.
        Me.InvokeAsync("DeleteCustomerContact", New Object() {DeleteCustomerContactRequest}, Me.DeleteCustomerContactOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomerContactOperationCompleted(ByVal arg As Object)
        ' The field test and the RaiseEvent both read the event field. Removing the last handler
        ' between them only means RaiseEvent finds no subscriber.
        If (Not (Me.DeleteCustomerContactCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Cancelled flag is forwarded unchanged from the base class.
            RaiseEvent DeleteCustomerContactCompleted(Me, New DeleteCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteCustomerExtended", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteCustomerExtended(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteCustomerExtendedRequest As DeleteCustomerExtendedRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteCustomerExtendedResponse
        ' A fault from DeleteCustomerExtended propagates to the caller as an exception from
        ' Invoke, so the cast below runs only after a successful reply.
        Dim results() As Object = Me.Invoke("DeleteCustomerExtended", New Object() {DeleteCustomerExtendedRequest})
        ' The cast relies on the response type declared on this method, which is what the base
        ' class deserializes into.
        Return CType(results(0),DeleteCustomerExtendedResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerExtendedAsync(ByVal DeleteCustomerExtendedRequest As DeleteCustomerExtendedRequest)
        ' Forwards with no user state.
        Me.DeleteCustomerExtendedAsync(DeleteCustomerExtendedRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerExtendedAsync(ByVal DeleteCustomerExtendedRequest As DeleteCustomerExtendedRequest, ByVal userState As Object)
        ' Lazily creates and caches the DeleteCustomerExtended callback delegate.
        If (Me.DeleteCustomerExtendedOperationCompleted Is Nothing) Then
            Me.DeleteCustomerExtendedOperationCompleted = AddressOf Me.OnDeleteCustomerExtendedOperationCompleted
        End If
        ' Returns once the request is queued. Completion is reported only through
        ' DeleteCustomerExtendedCompleted.
        Me.InvokeAsync("DeleteCustomerExtended", New Object() {DeleteCustomerExtendedRequest}, Me.DeleteCustomerExtendedOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomerExtendedOperationCompleted(ByVal arg As Object)
        ' Skips the argument allocation when nothing listens to DeleteCustomerExtendedCompleted.
        If (Not (Me.DeleteCustomerExtendedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class results in the operation-specific argument type, so handlers
            ' receive a typed result.
            RaiseEvent DeleteCustomerExtendedCompleted(Me, New DeleteCustomerExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteCustomerFileFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteCustomerFileFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteCustomerFileFolderRequest As DeleteCustomerFileFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteCustomerFileFolderResponse
        ' The operation name string, the SOAP action on the attribute, and this method's name all
        ' read DeleteCustomerFileFolder. The name string must stay equal to the method name for
        ' the metadata lookup to succeed.
        Dim results() As Object = Me.Invoke("DeleteCustomerFileFolder", New Object() {DeleteCustomerFileFolderRequest})
        ' Returns the single bare-style reply part as DeleteCustomerFileFolderResponse.
        Return CType(results(0),DeleteCustomerFileFolderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerFileFolderAsync(ByVal DeleteCustomerFileFolderRequest As DeleteCustomerFileFolderRequest)
        ' Forwards with no user state.
        Me.DeleteCustomerFileFolderAsync(DeleteCustomerFileFolderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerFileFolderAsync(ByVal DeleteCustomerFileFolderRequest As DeleteCustomerFileFolderRequest, ByVal userState As Object)
        ' Lazily caches the DeleteCustomerFileFolder callback delegate.
        If (Me.DeleteCustomerFileFolderOperationCompleted Is Nothing) Then
            Me.DeleteCustomerFileFolderOperationCompleted = AddressOf Me.OnDeleteCustomerFileFolderOperationCompleted
        End If
        ' The request object is captured in the array at queue time and serialized later, so
        ' mutating it after this call may change what is sent.
        Me.InvokeAsync("DeleteCustomerFileFolder", New Object() {DeleteCustomerFileFolderRequest}, Me.DeleteCustomerFileFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomerFileFolderOperationCompleted(ByVal arg As Object)
        ' Raises nothing when DeleteCustomerFileFolderCompleted has no subscribers.
        If (Not (Me.DeleteCustomerFileFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through so handlers can tell a fault or a
            ' cancellation apart from a normal reply.
            RaiseEvent DeleteCustomerFileFolderCompleted(Me, New DeleteCustomerFileFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteCustomerLead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteCustomerLead(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteCustomerLeadRequest As DeleteCustomerLeadRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteCustomerLeadResponse
        ' Sends DeleteCustomerLeadRequest as the bare body and blocks until the reply or an
        ' exception.
        Dim results() As Object = Me.Invoke("DeleteCustomerLead", New Object() {DeleteCustomerLeadRequest})
        ' Returns the first and only reply part as DeleteCustomerLeadResponse.
        Return CType(results(0),DeleteCustomerLeadResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerLeadAsync(ByVal DeleteCustomerLeadRequest As DeleteCustomerLeadRequest)
        Me.DeleteCustomerLeadAsync(DeleteCustomerLeadRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerLeadAsync(ByVal DeleteCustomerLeadRequest As DeleteCustomerLeadRequest, ByVal userState As Object)
        ' Lazily caches the DeleteCustomerLead callback delegate.
        If (Me.DeleteCustomerLeadOperationCompleted Is Nothing) Then
            Me.DeleteCustomerLeadOperationCompleted = AddressOf Me.OnDeleteCustomerLeadOperationCompleted
        End If
        ' Queues DeleteCustomerLead. Its completion comes back through the cached callback with
        ' the given userState.
        Me.InvokeAsync("DeleteCustomerLead", New Object() {DeleteCustomerLeadRequest}, Me.DeleteCustomerLeadOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomerLeadOperationCompleted(ByVal arg As Object)
        ' When DeleteCustomerLeadCompleted has no handlers, the reply is discarded.
        If (Not (Me.DeleteCustomerLeadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repackages the four completion values for DeleteCustomerLeadCompleted subscribers.
            RaiseEvent DeleteCustomerLeadCompleted(Me, New DeleteCustomerLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteCustomerWallItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteCustomerWallItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteCustomerWallItemRequest As DeleteCustomerWallItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteCustomerWallItemResponse
        ' Sends DeleteCustomerWallItemRequest as the bare body, with the authentication header
        ' attached by the base class.
        Dim results() As Object = Me.Invoke("DeleteCustomerWallItem", New Object() {DeleteCustomerWallItemRequest})
        ' Casts element 0 of the reply to DeleteCustomerWallItemResponse.
        Return CType(results(0),DeleteCustomerWallItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerWallItemAsync(ByVal DeleteCustomerWallItemRequest As DeleteCustomerWallItemRequest)
        Me.DeleteCustomerWallItemAsync(DeleteCustomerWallItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerWallItemAsync(ByVal DeleteCustomerWallItemRequest As DeleteCustomerWallItemRequest, ByVal userState As Object)
        ' Lazily caches the DeleteCustomerWallItem callback delegate.
        If (Me.DeleteCustomerWallItemOperationCompleted Is Nothing) Then
            Me.DeleteCustomerWallItemOperationCompleted = AddressOf Me.OnDeleteCustomerWallItemOperationCompleted
        End If
        ' Queues the request and returns. Failures arrive later in the event's Error.
        Me.InvokeAsync("DeleteCustomerWallItem", New Object() {DeleteCustomerWallItemRequest}, Me.DeleteCustomerWallItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomerWallItemOperationCompleted(ByVal arg As Object)
        ' When no one listens to DeleteCustomerWallItemCompleted, no argument object is built.
        If (Not (Me.DeleteCustomerWallItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base class's results, error, cancellation flag and user state
            ' unchanged.
            RaiseEvent DeleteCustomerWallItemCompleted(Me, New DeleteCustomerWallItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteEmailRequest As DeleteEmailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteEmailResponse
        ' Blocking DeleteEmail. A timeout or fault is thrown here rather than reported in the
        ' response object.
        Dim results() As Object = Me.Invoke("DeleteEmail", New Object() {DeleteEmailRequest})
        ' Returns the single reply part as DeleteEmailResponse.
        Return CType(results(0),DeleteEmailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteEmailAsync(ByVal DeleteEmailRequest As DeleteEmailRequest)
        Me.DeleteEmailAsync(DeleteEmailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteEmailAsync(ByVal DeleteEmailRequest As DeleteEmailRequest, ByVal userState As Object)
        ' Lazily caches the DeleteEmail callback delegate.
        If (Me.DeleteEmailOperationCompleted Is Nothing) Then
            Me.DeleteEmailOperationCompleted = AddressOf Me.OnDeleteEmailOperationCompleted
        End If
        ' Uses the same operation name as the blocking DeleteEmail, so both share metadata and the
        ' SOAP action.
        Me.InvokeAsync("DeleteEmail", New Object() {DeleteEmailRequest}, Me.DeleteEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteEmailOperationCompleted(ByVal arg As Object)
        ' Skips the work when DeleteEmailCompleted has no subscribers.
        If (Not (Me.DeleteEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises DeleteEmailCompleted on the context captured when the call was queued.
            RaiseEvent DeleteEmailCompleted(Me, New DeleteEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteEmailTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteEmailTemplate(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteEmailTemplateRequest As DeleteEmailTemplateRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteEmailTemplateResponse
        ' Sends DeleteEmailTemplateRequest as the bare body and waits for the reply.
        Dim results() As Object = Me.Invoke("DeleteEmailTemplate", New Object() {DeleteEmailTemplateRequest})
        ' Casts element 0 of the reply to DeleteEmailTemplateResponse.
        Return CType(results(0),DeleteEmailTemplateResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteEmailTemplateAsync(ByVal DeleteEmailTemplateRequest As DeleteEmailTemplateRequest)
        Me.DeleteEmailTemplateAsync(DeleteEmailTemplateRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteEmailTemplateAsync(ByVal DeleteEmailTemplateRequest As DeleteEmailTemplateRequest, ByVal userState As Object)
        ' Lazily caches the DeleteEmailTemplate callback delegate.
        If (Me.DeleteEmailTemplateOperationCompleted Is Nothing) Then
            Me.DeleteEmailTemplateOperationCompleted = AddressOf Me.OnDeleteEmailTemplateOperationCompleted
        End If
        ' Queues DeleteEmailTemplate without blocking.
        Me.InvokeAsync("DeleteEmailTemplate", New Object() {DeleteEmailTemplateRequest}, Me.DeleteEmailTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteEmailTemplateOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteEmailTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the completion values to DeleteEmailTemplateCompleted subscribers.
            RaiseEvent DeleteEmailTemplateCompleted(Me, New DeleteEmailTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteExtendedDbEntity", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteExtendedDbEntity(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteEntityRequest As DeleteEntityRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteEntityResponse
        ' The operation name is DeleteExtendedDbEntity, while the request and response types are
        ' named DeleteEntity. The string must follow the method name, not the type names, for the
        ' base class lookup to succeed. The body element is named after the parameter,
        ' DeleteEntityRequest.
        Dim results() As Object = Me.Invoke("DeleteExtendedDbEntity", New Object() {DeleteEntityRequest})
        ' The reply is deserialized as DeleteEntityResponse, the type declared on this method,
        ' even though the method is named differently.
        Return CType(results(0),DeleteEntityResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteExtendedDbEntityAsync(ByVal DeleteEntityRequest As DeleteEntityRequest)
        ' Forwards with no user state.
        Me.DeleteExtendedDbEntityAsync(DeleteEntityRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteExtendedDbEntityAsync(ByVal DeleteEntityRequest As DeleteEntityRequest, ByVal userState As Object)
        ' Lazily caches the DeleteExtendedDbEntity callback delegate.
        If (Me.DeleteExtendedDbEntityOperationCompleted Is Nothing) Then
            Me.DeleteExtendedDbEntityOperationCompleted = AddressOf Me.OnDeleteExtendedDbEntityOperationCompleted
        End If
        ' Queues under the DeleteExtendedDbEntity name, matching the blocking method above.
        Me.InvokeAsync("DeleteExtendedDbEntity", New Object() {DeleteEntityRequest}, Me.DeleteExtendedDbEntityOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteExtendedDbEntityOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteExtendedDbEntityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments carry the DeleteEntityResponse inside Results for subscribers of
            ' DeleteExtendedDbEntityCompleted.
            RaiseEvent DeleteExtendedDbEntityCompleted(Me, New DeleteExtendedDbEntityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteExtendedDbSchema", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteExtendedDbSchema(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteSchemaRequest As DeleteSchemaRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteSchemaResponse
        ' As with the entity operation, the DeleteExtendedDbSchema name string must follow the
        ' method name rather than the DeleteSchemaRequest and DeleteSchemaResponse type names.
        Dim results() As Object = Me.Invoke("DeleteExtendedDbSchema", New Object() {DeleteSchemaRequest})
        ' Casts element 0 to DeleteSchemaResponse.
        Return CType(results(0),DeleteSchemaResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteExtendedDbSchemaAsync(ByVal DeleteSchemaRequest As DeleteSchemaRequest)
        Me.DeleteExtendedDbSchemaAsync(DeleteSchemaRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteExtendedDbSchemaAsync(ByVal DeleteSchemaRequest As DeleteSchemaRequest, ByVal userState As Object)
        ' Lazily caches the DeleteExtendedDbSchema callback delegate.
        If (Me.DeleteExtendedDbSchemaOperationCompleted Is Nothing) Then
            Me.DeleteExtendedDbSchemaOperationCompleted = AddressOf Me.OnDeleteExtendedDbSchemaOperationCompleted
        End If
        ' Queues the schema deletion and returns. The outcome arrives through
        ' DeleteExtendedDbSchemaCompleted.
        Me.InvokeAsync("DeleteExtendedDbSchema", New Object() {DeleteSchemaRequest}, Me.DeleteExtendedDbSchemaOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteExtendedDbSchemaOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteExtendedDbSchemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion values unchanged.
            RaiseEvent DeleteExtendedDbSchemaCompleted(Me, New DeleteExtendedDbSchemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteMailFolderRequest As DeleteMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteMailFolderResponse
        ' Sends DeleteMailFolderRequest as the bare body and blocks until it completes or throws.
        Dim results() As Object = Me.Invoke("DeleteMailFolder", New Object() {DeleteMailFolderRequest})
        ' Returns the single reply part as DeleteMailFolderResponse.
        Return CType(results(0),DeleteMailFolderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMailFolderAsync(ByVal DeleteMailFolderRequest As DeleteMailFolderRequest)
        Me.DeleteMailFolderAsync(DeleteMailFolderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMailFolderAsync(ByVal DeleteMailFolderRequest As DeleteMailFolderRequest, ByVal userState As Object)
        ' Lazily caches the DeleteMailFolder callback delegate.
        If (Me.DeleteMailFolderOperationCompleted Is Nothing) Then
            Me.DeleteMailFolderOperationCompleted = AddressOf Me.OnDeleteMailFolderOperationCompleted
        End If
        ' Queues DeleteMailFolder with the caller's userState.
        Me.InvokeAsync("DeleteMailFolder", New Object() {DeleteMailFolderRequest}, Me.DeleteMailFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMailFolderOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMailFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises DeleteMailFolderCompleted with the base class's results and status.
            RaiseEvent DeleteMailFolderCompleted(Me, New DeleteMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteOrderDetail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteOrderDetail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteOrderDetailRequest As DeleteOrderDetailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteOrderDetailResponse
        ' Blocking DeleteOrderDetail. The body element takes its name from the parameter
        ' DeleteOrderDetailRequest, so renaming the parameter alters the message.
        Dim results() As Object = Me.Invoke("DeleteOrderDetail", New Object() {DeleteOrderDetailRequest})
        ' Casts the only reply part to DeleteOrderDetailResponse.
        Return CType(results(0),DeleteOrderDetailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteOrderDetailAsync(ByVal DeleteOrderDetailRequest As DeleteOrderDetailRequest)
        ' Forwards with no user state.
        Me.DeleteOrderDetailAsync(DeleteOrderDetailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteOrderDetailAsync(ByVal DeleteOrderDetailRequest As DeleteOrderDetailRequest, ByVal userState As Object)
        ' Lazily caches the DeleteOrderDetail callback delegate.
        If (Me.DeleteOrderDetailOperationCompleted Is Nothing) Then
            Me.DeleteOrderDetailOperationCompleted = AddressOf Me.OnDeleteOrderDetailOperationCompleted
        End If
        ' Queues the request and returns. Transport errors and faults appear later in the event's
        ' Error.
        Me.InvokeAsync("DeleteOrderDetail", New Object() {DeleteOrderDetailRequest}, Me.DeleteOrderDetailOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteOrderDetailOperationCompleted(ByVal arg As Object)
        ' Skips the work when DeleteOrderDetailCompleted has no subscribers.
        If (Not (Me.DeleteOrderDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Example: DeleteOrderDetailAsync(req, "line-2") raises DeleteOrderDetailCompleted
            ' with UserState "line-2", and with Error set if the service faulted.
            RaiseEvent DeleteOrderDetailCompleted(Me, New DeleteOrderDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
