' Option Strict Off lets late-bound calls and implicit narrowing conversions compile. The class is
' a SOAP client for remote operations on product categories, qualification overrides, web
' categories, customer event queues, mail folders, responders, resource set groups and
' environments, and bills. Each operation has the same shape. A blocking function passes its
' request to the inherited Invoke and casts the first result. A one-argument Async overload
' forwards with no user state. A two-argument overload caches a completion delegate and starts
' InvokeAsync, and a private handler turns the framework's completion arguments into that
' operation's own Completed event.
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
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteProductFromCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteProductFromCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteProductFromCategoryRequest As DeleteProductFromCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteProductFromCategoryResponse
        ' Invoke finds this function's SOAP attributes by the name string and serializes the
        ' request with XmlSerializer as the whole Bare body in the api.exigo.com namespace. It
        ' adds the ApiAuthenticationValue member as a SOAP header, posts to the client's Url and
        ' blocks until the reply is read. A SOAP fault surfaces as a SoapException and a transport
        ' failure as a WebException, so nothing is returned in either case.
        Dim results() As Object = Me.Invoke("DeleteProductFromCategory", New Object() {DeleteProductFromCategoryRequest})
        ' With Bare style, one return value and no ByRef parameters, the deserialized response
        ' element sits at index 0 of the array. CType passes Nothing through unchanged and throws
        ' InvalidCastException for any other type.
        Return CType(results(0),DeleteProductFromCategoryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteProductFromCategoryAsync(ByVal DeleteProductFromCategoryRequest As DeleteProductFromCategoryRequest)
        ' A Nothing user state leaves the caller no token of its own to match the Completed event
        ' to this call. Use the two-argument overload when several calls of this operation may be
        ' pending at once.
        Me.DeleteProductFromCategoryAsync(DeleteProductFromCategoryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteProductFromCategoryAsync(ByVal DeleteProductFromCategoryRequest As DeleteProductFromCategoryRequest, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and kept in the field, so later
        ' calls reuse it instead of allocating a new one each time.
        If (Me.DeleteProductFromCategoryOperationCompleted Is Nothing) Then
            ' The delegate points at this operation's own handler, so results are routed to
            ' DeleteProductFromCategoryCompleted and to no other event.
            Me.DeleteProductFromCategoryOperationCompleted = AddressOf Me.OnDeleteProductFromCategoryOperationCompleted
        End If
        ' InvokeAsync returns at once and resolves the same SOAP metadata as the blocking call
        ' through this name string, so the string must stay identical to the function's name. The
        ' callback is posted through the synchronization context that is current at this call.
        Me.InvokeAsync("DeleteProductFromCategory", New Object() {DeleteProductFromCategoryRequest}, Me.DeleteProductFromCategoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished asynchronous call, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnDeleteProductFromCategoryOperationCompleted(ByVal arg As Object)
        ' DeleteProductFromCategoryCompletedEvent is the hidden delegate field Visual Basic
        ' creates for the event. When no handler is attached, the outcome, including any error, is
        ' not reported anywhere.
        If (Not (Me.DeleteProductFromCategoryCompletedEvent) Is Nothing) Then
            ' The framework hands the outcome over as a plain Object, so it is cast back to
            ' InvokeCompletedEventArgs before its parts can be read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into a typed args object so
            ' subscribers can tell success, failure and cancellation apart and recover the user
            ' state passed to InvokeAsync.
            RaiseEvent DeleteProductFromCategoryCompleted(Me, New DeleteProductFromCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteQualificationOverride", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteQualificationOverride(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteQualificationOverrideRequest As DeleteQualificationOverrideRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteQualificationOverrideResponse
        ' This follows the same blocking path as DeleteProductFromCategory. The URI in this
        ' function's SoapDocumentMethod attribute is the value sent as the SOAPAction HTTP header.
        Dim results() As Object = Me.Invoke("DeleteQualificationOverride", New Object() {DeleteQualificationOverrideRequest})
        ' A response element of any type other than DeleteQualificationOverrideResponse makes this
        ' cast throw instead of returning.
        Return CType(results(0),DeleteQualificationOverrideResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteQualificationOverrideAsync(ByVal DeleteQualificationOverrideRequest As DeleteQualificationOverrideRequest)
        ' This overload only supplies Nothing for the state and defers all work to the
        ' two-argument overload below.
        Me.DeleteQualificationOverrideAsync(DeleteQualificationOverrideRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteQualificationOverrideAsync(ByVal DeleteQualificationOverrideRequest As DeleteQualificationOverrideRequest, ByVal userState As Object)
        ' Each operation keeps its own completion field. Sharing one field would send this
        ' operation's results to another operation's event.
        If (Me.DeleteQualificationOverrideOperationCompleted Is Nothing) Then
            Me.DeleteQualificationOverrideOperationCompleted = AddressOf Me.OnDeleteQualificationOverrideOperationCompleted
        End If
        ' The request goes in a one-element array because the attribute metadata describes exactly
        ' one Bare parameter. An array of any other length would not match it.
        Me.InvokeAsync("DeleteQualificationOverride", New Object() {DeleteQualificationOverrideRequest}, Me.DeleteQualificationOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteQualificationOverrideOperationCompleted(ByVal arg As Object)
        ' The subscriber check comes before the cast, so nothing is allocated when no one is
        ' listening.
        If (Not (Me.DeleteQualificationOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on the context captured when the call started. A call begun on a UI
            ' thread therefore raises this event on that thread.
            RaiseEvent DeleteQualificationOverrideCompleted(Me, New DeleteQualificationOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteWebCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteWebCategory(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteWebCategoryRequest As DeleteWebCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteWebCategoryResponse
        ' The SoapHeader attribute on this function names ApiAuthenticationValue, so that member's
        ' current value is read and serialized at the moment of each call. Changing it between
        ' calls affects later requests only.
        Dim results() As Object = Me.Invoke("DeleteWebCategory", New Object() {DeleteWebCategoryRequest})
        ' Same single-slot result as the other blocking calls; a failed call never reaches this
        ' cast because Invoke throws first.
        Return CType(results(0),DeleteWebCategoryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteWebCategoryAsync(ByVal DeleteWebCategoryRequest As DeleteWebCategoryRequest)
        ' This is equivalent to calling the two-argument overload with Nothing.
        Me.DeleteWebCategoryAsync(DeleteWebCategoryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteWebCategoryAsync(ByVal DeleteWebCategoryRequest As DeleteWebCategoryRequest, ByVal userState As Object)
        ' The check and the assignment are not locked. Two threads starting this operation
        ' together may each build a delegate, and either one ends up stored.
        If (Me.DeleteWebCategoryOperationCompleted Is Nothing) Then
            Me.DeleteWebCategoryOperationCompleted = AddressOf Me.OnDeleteWebCategoryOperationCompleted
        End If
        ' Control returns before the request is sent or answered. The outcome arrives only through
        ' OnDeleteWebCategoryOperationCompleted.
        Me.InvokeAsync("DeleteWebCategory", New Object() {DeleteWebCategoryRequest}, Me.DeleteWebCategoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called back by the framework with the completion arguments for a DeleteWebCategory call.
    ''' </summary>
    Private Sub OnDeleteWebCategoryOperationCompleted(ByVal arg As Object)
        ' Raising the event without this check would fail when there are no subscribers, because
        ' the hidden field would be Nothing.
        If (Not (Me.DeleteWebCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any exception the call produced, in place of the SoapException or
            ' WebException the blocking function would have thrown.
            RaiseEvent DeleteWebCategoryCompleted(Me, New DeleteWebCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DequeueCustomerEvents", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DequeueCustomerEvents(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DequeuCustomerEventsRequest As DequeueCustomerEventsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DequeueCustomerEventsResponse
        ' The parameter's name is used as it stands because, under Bare style, the element written
        ' for it takes its name from the parameter unless the XmlElement attribute gives one.
        ' Renaming it therefore changes the XML sent to the service.
        Dim results() As Object = Me.Invoke("DequeueCustomerEvents", New Object() {DequeuCustomerEventsRequest})
        ' The reply is deserialized as DequeueCustomerEventsResponse and returned at index 0, the
        ' same as the other operations.
        Return CType(results(0),DequeueCustomerEventsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DequeueCustomerEventsAsync(ByVal DequeuCustomerEventsRequest As DequeueCustomerEventsRequest)
        ' Forwards with the same parameter name, which keeps the asynchronous path's element name
        ' identical to the blocking path's.
        Me.DequeueCustomerEventsAsync(DequeuCustomerEventsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DequeueCustomerEventsAsync(ByVal DequeuCustomerEventsRequest As DequeueCustomerEventsRequest, ByVal userState As Object)
        ' The cached delegate is specific to DequeueCustomerEvents and is kept for the lifetime of
        ' this client object.
        If (Me.DequeueCustomerEventsOperationCompleted Is Nothing) Then
            Me.DequeueCustomerEventsOperationCompleted = AddressOf Me.OnDequeueCustomerEventsOperationCompleted
        End If
        ' The method name string must match the function name, not the SOAPAction URI, because
        ' InvokeAsync looks the metadata up by method name.
        Me.InvokeAsync("DequeueCustomerEvents", New Object() {DequeuCustomerEventsRequest}, Me.DequeueCustomerEventsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDequeueCustomerEventsOperationCompleted(ByVal arg As Object)
        ' Only the presence of a subscriber is tested; the args object is built only when this
        ' test passes.
        If (Not (Me.DequeueCustomerEventsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is whatever object the caller passed to the two-argument overload, or
            ' Nothing when the one-argument overload was used.
            RaiseEvent DequeueCustomerEventsCompleted(Me, New DequeueCustomerEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/EmptyMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function EmptyMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal EmptyMailFolderRequest As EmptyMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> EmptyMailFolderResponse
        ' Same shape as the earlier operations. The request object is serialized as it stands,
        ' with no checks or defaults applied on this side.
        Dim results() As Object = Me.Invoke("EmptyMailFolder", New Object() {EmptyMailFolderRequest})
        ' The typed response is returned exactly as deserialized, without further inspection.
        Return CType(results(0),EmptyMailFolderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EmptyMailFolderAsync(ByVal EmptyMailFolderRequest As EmptyMailFolderRequest)
        ' This is a shortcut for callers that do not need to correlate results.
        Me.EmptyMailFolderAsync(EmptyMailFolderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmptyMailFolderAsync(ByVal EmptyMailFolderRequest As EmptyMailFolderRequest, ByVal userState As Object)
        ' Initialized only when still Nothing, so the first asynchronous EmptyMailFolder call
        ' fixes the delegate for the object's lifetime.
        If (Me.EmptyMailFolderOperationCompleted Is Nothing) Then
            Me.EmptyMailFolderOperationCompleted = AddressOf Me.OnEmptyMailFolderOperationCompleted
        End If
        ' userState travels with the call untouched and comes back in the Completed event, where
        ' it can identify which request finished.
        Me.InvokeAsync("EmptyMailFolder", New Object() {EmptyMailFolderRequest}, Me.EmptyMailFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnEmptyMailFolderOperationCompleted(ByVal arg As Object)
        ' When nobody has subscribed to EmptyMailFolderCompleted, a finished call leaves no trace.
        If (Not (Me.EmptyMailFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was cancelled before completing.
            RaiseEvent EmptyMailFolderCompleted(Me, New EmptyMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/EnsureMailFolders", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function EnsureMailFolders(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal EnsureMailFoldersRequest As EnsureMailFoldersRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> EnsureMailFoldersResponse
        ' The SOAPAction sent is the EnsureMailFolders URI from the attribute above. The name
        ' string passed here only selects which method's metadata Invoke uses.
        Dim results() As Object = Me.Invoke("EnsureMailFolders", New Object() {EnsureMailFoldersRequest})
        ' An empty or mismatched reply shows up here as Nothing or an InvalidCastException, not as
        ' a silent default object.
        Return CType(results(0),EnsureMailFoldersResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EnsureMailFoldersAsync(ByVal EnsureMailFoldersRequest As EnsureMailFoldersRequest)
        ' Delegates to the two-argument overload so that delegate caching happens in one place.
        Me.EnsureMailFoldersAsync(EnsureMailFoldersRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EnsureMailFoldersAsync(ByVal EnsureMailFoldersRequest As EnsureMailFoldersRequest, ByVal userState As Object)
        ' Creating the delegate lazily avoids building one for every operation when the object is
        ' constructed, even though most operations are never called asynchronously.
        If (Me.EnsureMailFoldersOperationCompleted Is Nothing) Then
            Me.EnsureMailFoldersOperationCompleted = AddressOf Me.OnEnsureMailFoldersOperationCompleted
        End If
        ' Because the call runs in the background, any failure is delivered later through the
        ' event and never thrown from here.
        Me.InvokeAsync("EnsureMailFolders", New Object() {EnsureMailFoldersRequest}, Me.EnsureMailFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnEnsureMailFoldersOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field directly, which is how Visual Basic exposes the handler
        ' list inside the class.
        If (Not (Me.EnsureMailFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each field of the framework args is passed by position into the operation-specific
            ' args, in the order Results, Error, Cancelled, UserState.
            RaiseEvent EnsureMailFoldersCompleted(Me, New EnsureMailFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/FireResponder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function FireResponder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal FireResponderRequest As FireResponderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> FireResponderResponse
        ' Blocks the calling thread for the whole round trip, so UI code should prefer
        ' FireResponderAsync.
        Dim results() As Object = Me.Invoke("FireResponder", New Object() {FireResponderRequest})
        ' results has one slot here. A second slot would only exist if the method declared ByRef
        ' parameters, and it declares none.
        Return CType(results(0),FireResponderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FireResponderAsync(ByVal FireResponderRequest As FireResponderRequest)
        ' Omits the user state; handlers then receive Nothing as UserState.
        Me.FireResponderAsync(FireResponderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FireResponderAsync(ByVal FireResponderRequest As FireResponderRequest, ByVal userState As Object)
        ' The field keeps one delegate per client instance. A new ExigoApi object starts with
        ' Nothing and builds its own delegate.
        If (Me.FireResponderOperationCompleted Is Nothing) Then
            Me.FireResponderOperationCompleted = AddressOf Me.OnFireResponderOperationCompleted
        End If
        ' Passes the cached delegate so the completion goes to OnFireResponderOperationCompleted.
        Me.InvokeAsync("FireResponder", New Object() {FireResponderRequest}, Me.FireResponderOperationCompleted, userState)
    End Sub
    
    Private Sub OnFireResponderOperationCompleted(ByVal arg As Object)
        ' Completion with no subscriber is ignored, so fire-and-forget callers lose any error.
        If (Not (Me.FireResponderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive this client as sender, which lets one handler serve several
            ' client objects.
            RaiseEvent FireResponderCompleted(Me, New FireResponderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteResourceSetGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteResourceSetGroup(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteResourceSetGroupRequest As DeleteResourceSetGroupRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteResourceSetGroupResponse
        ' Deletion of a resource set group goes through the same blocking pipeline. Any fault
        ' reported by the service is thrown from here to the caller.
        Dim results() As Object = Me.Invoke("DeleteResourceSetGroup", New Object() {DeleteResourceSetGroupRequest})
        ' The cast narrows the untyped result array entry to the declared response type.
        Return CType(results(0),DeleteResourceSetGroupResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetGroupAsync(ByVal DeleteResourceSetGroupRequest As DeleteResourceSetGroupRequest)
        ' The one-argument form exists for callers that never inspect UserState.
        Me.DeleteResourceSetGroupAsync(DeleteResourceSetGroupRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetGroupAsync(ByVal DeleteResourceSetGroupRequest As DeleteResourceSetGroupRequest, ByVal userState As Object)
        ' Same lazy caching as the other operations, keyed to this operation's own field.
        If (Me.DeleteResourceSetGroupOperationCompleted Is Nothing) Then
            Me.DeleteResourceSetGroupOperationCompleted = AddressOf Me.OnDeleteResourceSetGroupOperationCompleted
        End If
        ' The Object array and the name string are handed over as they are; the framework resolves
        ' this operation's metadata through the string.
        Me.InvokeAsync("DeleteResourceSetGroup", New Object() {DeleteResourceSetGroupRequest}, Me.DeleteResourceSetGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteResourceSetGroupOperationCompleted(ByVal arg As Object)
        ' Only raises the event when a handler is attached.
        If (Not (Me.DeleteResourceSetGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The framework's args are rewrapped so handlers receive the
            ' DeleteResourceSetGroup-specific type.
            RaiseEvent DeleteResourceSetGroupCompleted(Me, New DeleteResourceSetGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetGroup(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetGroupRequest As UpdateResourceSetGroupRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetGroupResponse
        ' Requests are sent under the UpdateResourceSetGroup SOAPAction. As with every operation
        ' here, a missing or wrong header value is not checked before sending.
        Dim results() As Object = Me.Invoke("UpdateResourceSetGroup", New Object() {UpdateResourceSetGroupRequest})
        ' Returns the single deserialized response element.
        Return CType(results(0),UpdateResourceSetGroupResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetGroupAsync(ByVal UpdateResourceSetGroupRequest As UpdateResourceSetGroupRequest)
        ' Equivalent to passing Nothing explicitly as userState.
        Me.UpdateResourceSetGroupAsync(UpdateResourceSetGroupRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetGroupAsync(ByVal UpdateResourceSetGroupRequest As UpdateResourceSetGroupRequest, ByVal userState As Object)
        ' Built once per client instance, then reused by every later call.
        If (Me.UpdateResourceSetGroupOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetGroupOperationCompleted = AddressOf Me.OnUpdateResourceSetGroupOperationCompleted
        End If
        ' Starts the call and returns at once.
        Me.InvokeAsync("UpdateResourceSetGroup", New Object() {UpdateResourceSetGroupRequest}, Me.UpdateResourceSetGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateResourceSetGroupOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the completed result is discarded.
        If (Not (Me.UpdateResourceSetGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry Error and Cancelled along with Results, so handlers must check
            ' them before using any result.
            RaiseEvent UpdateResourceSetGroupCompleted(Me, New UpdateResourceSetGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetEnvironment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetEnvironment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetEnvironmentRequest As CreateResourceSetEnvironmentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetEnvironmentResponse
        ' Creation of a resource set environment follows the same synchronous route as every other
        ' operation in the class.
        Dim results() As Object = Me.Invoke("CreateResourceSetEnvironment", New Object() {CreateResourceSetEnvironmentRequest})
        ' The reply is expected to deserialize as CreateResourceSetEnvironmentResponse.
        Return CType(results(0),CreateResourceSetEnvironmentResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetEnvironmentAsync(ByVal CreateResourceSetEnvironmentRequest As CreateResourceSetEnvironmentRequest)
        ' Forwards with no correlation state.
        Me.CreateResourceSetEnvironmentAsync(CreateResourceSetEnvironmentRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetEnvironmentAsync(ByVal CreateResourceSetEnvironmentRequest As CreateResourceSetEnvironmentRequest, ByVal userState As Object)
        ' The delegate field is Nothing until the first asynchronous call of this operation.
        If (Me.CreateResourceSetEnvironmentOperationCompleted Is Nothing) Then
            Me.CreateResourceSetEnvironmentOperationCompleted = AddressOf Me.OnCreateResourceSetEnvironmentOperationCompleted
        End If
        ' The string argument ties this asynchronous call to the CreateResourceSetEnvironment
        ' function's SOAP metadata.
        Me.InvokeAsync("CreateResourceSetEnvironment", New Object() {CreateResourceSetEnvironmentRequest}, Me.CreateResourceSetEnvironmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateResourceSetEnvironmentOperationCompleted(ByVal arg As Object)
        ' Guards the RaiseEvent so completions without listeners cost only this test.
        If (Not (Me.CreateResourceSetEnvironmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender is this client object, and UserState echoes the value the caller passed in.
            RaiseEvent CreateResourceSetEnvironmentCompleted(Me, New CreateResourceSetEnvironmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetResourceSetEnvironments", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetResourceSetEnvironments(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetResourceSetEnvironmentsRequest As GetResourceSetEnvironmentsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetResourceSetEnvironmentsResponse
        ' Even a read-only query is sent as a SOAP POST under its own SOAPAction; nothing is
        ' cached on the client.
        Dim results() As Object = Me.Invoke("GetResourceSetEnvironments", New Object() {GetResourceSetEnvironmentsRequest})
        ' The response object is returned directly, so repeated calls make repeated round trips.
        Return CType(results(0),GetResourceSetEnvironmentsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetResourceSetEnvironmentsAsync(ByVal GetResourceSetEnvironmentsRequest As GetResourceSetEnvironmentsRequest)
        ' The simpler overload for uncorrelated queries.
        Me.GetResourceSetEnvironmentsAsync(GetResourceSetEnvironmentsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetResourceSetEnvironmentsAsync(ByVal GetResourceSetEnvironmentsRequest As GetResourceSetEnvironmentsRequest, ByVal userState As Object)
        ' Each operation has its own lazily built delegate, so this field never affects the
        ' others.
        If (Me.GetResourceSetEnvironmentsOperationCompleted Is Nothing) Then
            Me.GetResourceSetEnvironmentsOperationCompleted = AddressOf Me.OnGetResourceSetEnvironmentsOperationCompleted
        End If
        ' The query runs in the background and its answer arrives through
        ' GetResourceSetEnvironmentsCompleted.
        Me.InvokeAsync("GetResourceSetEnvironments", New Object() {GetResourceSetEnvironmentsRequest}, Me.GetResourceSetEnvironmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetResourceSetEnvironmentsOperationCompleted(ByVal arg As Object)
        ' No subscriber means the fetched data is never surfaced.
        If (Not (Me.GetResourceSetEnvironmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized response at index 0 when the call succeeded.
            RaiseEvent GetResourceSetEnvironmentsCompleted(Me, New GetResourceSetEnvironmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteResourceSetEnvironment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteResourceSetEnvironment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteResourceSetEnvironmentRequest As DeleteResourceSetEnvironmentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteResourceSetEnvironmentResponse
        ' Blocking delete with the same header and serialization handling as the other operations.
        Dim results() As Object = Me.Invoke("DeleteResourceSetEnvironment", New Object() {DeleteResourceSetEnvironmentRequest})
        ' Returned only after a successful round trip; errors throw before this line is reached.
        Return CType(results(0),DeleteResourceSetEnvironmentResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetEnvironmentAsync(ByVal DeleteResourceSetEnvironmentRequest As DeleteResourceSetEnvironmentRequest)
        ' Uses Nothing for state, the same as every other single-argument Async overload here.
        Me.DeleteResourceSetEnvironmentAsync(DeleteResourceSetEnvironmentRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetEnvironmentAsync(ByVal DeleteResourceSetEnvironmentRequest As DeleteResourceSetEnvironmentRequest, ByVal userState As Object)
        ' Lazily assigns the delegate for this operation's completion handler.
        If (Me.DeleteResourceSetEnvironmentOperationCompleted Is Nothing) Then
            Me.DeleteResourceSetEnvironmentOperationCompleted = AddressOf Me.OnDeleteResourceSetEnvironmentOperationCompleted
        End If
        ' Starts the delete without waiting; the outcome arrives through the Completed event.
        Me.InvokeAsync("DeleteResourceSetEnvironment", New Object() {DeleteResourceSetEnvironmentRequest}, Me.DeleteResourceSetEnvironmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteResourceSetEnvironmentOperationCompleted(ByVal arg As Object)
        ' The event fires only when subscribers exist.
        If (Not (Me.DeleteResourceSetEnvironmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the framework outcome in the DeleteResourceSetEnvironment-specific args type.
            RaiseEvent DeleteResourceSetEnvironmentCompleted(Me, New DeleteResourceSetEnvironmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetEnvironment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetEnvironment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetEnvironmentRequest As UpdateResourceSetEnvironmentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetEnvironmentResponse
        ' Same synchronous path and authentication header as the other update operations.
        Dim results() As Object = Me.Invoke("UpdateResourceSetEnvironment", New Object() {UpdateResourceSetEnvironmentRequest})
        ' Casts result slot 0 to the update's response type.
        Return CType(results(0),UpdateResourceSetEnvironmentResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetEnvironmentAsync(ByVal UpdateResourceSetEnvironmentRequest As UpdateResourceSetEnvironmentRequest)
        ' Delegates to the stateful overload with Nothing as the state.
        Me.UpdateResourceSetEnvironmentAsync(UpdateResourceSetEnvironmentRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetEnvironmentAsync(ByVal UpdateResourceSetEnvironmentRequest As UpdateResourceSetEnvironmentRequest, ByVal userState As Object)
        ' The cached delegate keeps repeat asynchronous updates from allocating a new callback.
        If (Me.UpdateResourceSetEnvironmentOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetEnvironmentOperationCompleted = AddressOf Me.OnUpdateResourceSetEnvironmentOperationCompleted
        End If
        ' The name string must equal the function name so the right SOAP metadata is used.
        Me.InvokeAsync("UpdateResourceSetEnvironment", New Object() {UpdateResourceSetEnvironmentRequest}, Me.UpdateResourceSetEnvironmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateResourceSetEnvironmentOperationCompleted(ByVal arg As Object)
        ' Events without handlers are skipped.
        If (Not (Me.UpdateResourceSetEnvironmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the outcome together with the caller's state object.
            RaiseEvent UpdateResourceSetEnvironmentCompleted(Me, New UpdateResourceSetEnvironmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateBill", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateBill(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateBillRequest As UpdateBillRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateBillResponse
        ' Sends the bill update under the UpdateBill SOAPAction and waits for the reply, throwing
        ' on a fault or a transport error.
        Dim results() As Object = Me.Invoke("UpdateBill", New Object() {UpdateBillRequest})
        ' Index 0 holds the UpdateBillResponse element deserialized from the reply body.
        Return CType(results(0),UpdateBillResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateBillAsync(ByVal UpdateBillRequest As UpdateBillRequest)
        ' Forwards to the two-argument overload with Nothing as user state, leaving delegate setup
        ' and the InvokeAsync call to that overload.
        Me.UpdateBillAsync(UpdateBillRequest, Nothing)
    End Sub
    
End Class
