' Exposes a set of remote SOAP operations on resource sets as methods of the ExigoApi client:
' updating text, decimal, boolean, date, image, int, drop-down, data-set, banner, widget and
' carousel items, reading resource set groups, and creating a group. Each operation has a blocking
' method that passes the request to the base Invoke and casts the first result. Each also has
' Async overloads that start the call with InvokeAsync and report back through a private
' completion callback, which raises that operation's public Completed event. The callback delegate
' for each operation is stored in a field on first async use and reused afterwards. Every
' operation declares the ApiAuthenticationValue member as a SOAP header, so whatever that member
' holds at call time travels with each request.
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
    Private Sub OnDeleteResourceSetItemOperationCompleted(ByVal arg As Object)
        ' Runs when the base class finishes an asynchronous DeleteResourceSetItem call.
        ' DeleteResourceSetItemCompletedEvent is the backing field VB creates for the
        ' DeleteResourceSetItemCompleted event, and it stays Nothing while no handler is attached.
        ' The check therefore skips building event args nobody would receive, and the outcome is
        ' silently discarded.
        If (Not (Me.DeleteResourceSetItemCompletedEvent) Is Nothing) Then
            ' The base class passes the outcome as a plain Object so that one delegate signature
            ' serves every operation. For callbacks registered through InvokeAsync it is an
            ' InvokeCompletedEventArgs, which is why the direct cast is used without a type test.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed to the typed args unchanged. When
            ' the call faulted or was cancelled, Results need not hold a reply, so handlers should
            ' look at Error and Cancelled before reading the result.
            RaiseEvent DeleteResourceSetItemCompleted(Me, New DeleteResourceSetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetTextItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetTextItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetTextItemRequest As UpdateResourceSetTextItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' Blocks the calling thread until the reply arrives. Invoke serializes the request as the
        ' SOAP body, posts it to the client's Url and returns the deserialized reply parts. A SOAP
        ' fault from the server surfaces as a SoapException and a transport failure as a
        ' WebException, never as a return value.
        Dim results() As Object = Me.Invoke("UpdateResourceSetTextItem", New Object() {UpdateResourceSetTextItemRequest})
        ' Element 0 is the deserialized reply body. Every Update...Item operation in this class
        ' returns this same UpdateResourceSetItemResponse type, so the type alone does not show
        ' which kind of item was updated. If results(0) is Nothing, CType yields Nothing rather
        ' than throwing.
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetTextItemAsync(ByVal UpdateResourceSetTextItemRequest As UpdateResourceSetTextItemRequest)
        ' Convenience overload that passes Nothing as userState. The Completed event then reports
        ' Nothing as e.UserState, so overlapping UpdateResourceSetTextItem calls started this way
        ' cannot be told apart by their state.
        Me.UpdateResourceSetTextItemAsync(UpdateResourceSetTextItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetTextItemAsync(ByVal UpdateResourceSetTextItemRequest As UpdateResourceSetTextItemRequest, ByVal userState As Object)
        ' The delegate is created lazily, once per client instance, and then reused. Every later
        ' async call of this operation shares the same callback object, and no new delegate is
        ' allocated per call.
        If (Me.UpdateResourceSetTextItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetTextItemOperationCompleted = AddressOf Me.OnUpdateResourceSetTextItemOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, the base class runs the cached delegate
        ' through the synchronization context captured here, so in a UI application the Completed
        ' event fires on the thread that started the call. userState travels through untouched and
        ' is also the token the base class's CancelAsync uses to identify this call.
        Me.InvokeAsync("UpdateResourceSetTextItem", New Object() {UpdateResourceSetTextItemRequest}, Me.UpdateResourceSetTextItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetTextItemOperationCompleted(ByVal arg As Object)
        ' Only when a handler is attached to UpdateResourceSetTextItemCompleted is the outcome
        ' wrapped and the event raised. A handler attached after the call started but before it
        ' ended still receives it, because the field is read only at completion time.
        If (Not (Me.UpdateResourceSetTextItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' For example, UpdateResourceSetTextItemAsync(req, 7) ends here with
            ' invokeArgs.UserState equal to the boxed 7. The handler receives that as e.UserState,
            ' together with the Error and Cancelled flags from the same call.
            RaiseEvent UpdateResourceSetTextItemCompleted(Me, New UpdateResourceSetTextItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetDecimalItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetDecimalItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetDecimalItemRequest As UpdateResourceSetDecimalItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The string passed to Invoke must equal this method's name. The base class uses it to
        ' find the SoapDocumentMethod attribute that supplies the action, binding use and
        ' parameter style, so renaming the method without changing the string breaks the call.
        Dim results() As Object = Me.Invoke("UpdateResourceSetDecimalItem", New Object() {UpdateResourceSetDecimalItemRequest})
        ' Element 0 holds the single reply part. Because the parameter style is Bare, the reply
        ' body element maps directly onto the response object rather than onto a wrapper named
        ' after the operation.
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDecimalItemAsync(ByVal UpdateResourceSetDecimalItemRequest As UpdateResourceSetDecimalItemRequest)
        ' Forwards to the two-argument overload with Nothing as state. Completion is reported only
        ' through the UpdateResourceSetDecimalItemCompleted event.
        Me.UpdateResourceSetDecimalItemAsync(UpdateResourceSetDecimalItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDecimalItemAsync(ByVal UpdateResourceSetDecimalItemRequest As UpdateResourceSetDecimalItemRequest, ByVal userState As Object)
        ' This field is separate from the ones used by the other operations, so each operation
        ' keeps its own cached callback and raises only its own event.
        If (Me.UpdateResourceSetDecimalItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetDecimalItemOperationCompleted = AddressOf Me.OnUpdateResourceSetDecimalItemOperationCompleted
        End If
        ' The operation name here must match the synchronous UpdateResourceSetDecimalItem, since
        ' InvokeAsync resolves the same SOAP metadata by that name. A different name would send
        ' the request with another operation's action.
        Me.InvokeAsync("UpdateResourceSetDecimalItem", New Object() {UpdateResourceSetDecimalItemRequest}, Me.UpdateResourceSetDecimalItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetDecimalItemOperationCompleted(ByVal arg As Object)
        ' Each operation has its own completion handler and event args class. A handler attached
        ' to UpdateResourceSetDecimalItemCompleted therefore never sees outcomes of other
        ' Update...Item calls, even though they all share one response type.
        If (Not (Me.UpdateResourceSetDecimalItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetDecimalItemCompleted(Me, New UpdateResourceSetDecimalItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetBooleanItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetBooleanItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetBooleanItemRequest As UpdateResourceSetBooleanItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' No check of the request happens on this side before it is sent. Whatever the
        ' UpdateResourceSetBooleanItemRequest holds, including unset members, is serialized as-is,
        ' and any rejection comes back from the server as a fault.
        Dim results() As Object = Me.Invoke("UpdateResourceSetBooleanItem", New Object() {UpdateResourceSetBooleanItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetBooleanItemAsync(ByVal UpdateResourceSetBooleanItemRequest As UpdateResourceSetBooleanItemRequest)
        ' Starts the call without a state token. Use the two-argument overload when several
        ' boolean updates may be outstanding at once and the handler must match each reply to its
        ' request.
        Me.UpdateResourceSetBooleanItemAsync(UpdateResourceSetBooleanItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetBooleanItemAsync(ByVal UpdateResourceSetBooleanItemRequest As UpdateResourceSetBooleanItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetBooleanItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetBooleanItemOperationCompleted = AddressOf Me.OnUpdateResourceSetBooleanItemOperationCompleted
        End If
        ' Calling this twice before the first call completes starts two independent requests. Both
        ' completions run through the same cached delegate and raise the same event, and they can
        ' be distinguished only by their UserState.
        Me.InvokeAsync("UpdateResourceSetBooleanItem", New Object() {UpdateResourceSetBooleanItemRequest}, Me.UpdateResourceSetBooleanItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetBooleanItemOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, the finished call leaves no trace on the client. Errors
        ' from an async call that nobody listens to are lost rather than thrown.
        If (Not (Me.UpdateResourceSetBooleanItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetBooleanItemCompleted(Me, New UpdateResourceSetBooleanItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetDateItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetDateItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetDateItemRequest As UpdateResourceSetDateItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' Same request-reply shape as the other item updates. The request object is the only
        ' element of the SOAP body, with the api namespace applied through the XmlElement
        ' attribute on the parameter.
        Dim results() As Object = Me.Invoke("UpdateResourceSetDateItem", New Object() {UpdateResourceSetDateItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDateItemAsync(ByVal UpdateResourceSetDateItemRequest As UpdateResourceSetDateItemRequest)
        Me.UpdateResourceSetDateItemAsync(UpdateResourceSetDateItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDateItemAsync(ByVal UpdateResourceSetDateItemRequest As UpdateResourceSetDateItemRequest, ByVal userState As Object)
        ' Checking for Nothing before assigning keeps the first delegate for the lifetime of the
        ' client. Calls started later reuse it.
        If (Me.UpdateResourceSetDateItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetDateItemOperationCompleted = AddressOf Me.OnUpdateResourceSetDateItemOperationCompleted
        End If
        Me.InvokeAsync("UpdateResourceSetDateItem", New Object() {UpdateResourceSetDateItemRequest}, Me.UpdateResourceSetDateItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetDateItemOperationCompleted(ByVal arg As Object)
        ' Raised on the context captured when UpdateResourceSetDateItemAsync was called, not
        ' necessarily on a thread-pool thread.
        If (Not (Me.UpdateResourceSetDateItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetDateItemCompleted(Me, New UpdateResourceSetDateItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetImageItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetImageItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetImageItemRequest As UpdateResourceSetImageItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The image item is updated through the same blocking path. The call holds the thread for
        ' the whole round trip, so large request payloads make the wait longer.
        Dim results() As Object = Me.Invoke("UpdateResourceSetImageItem", New Object() {UpdateResourceSetImageItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetImageItemAsync(ByVal UpdateResourceSetImageItemRequest As UpdateResourceSetImageItemRequest)
        Me.UpdateResourceSetImageItemAsync(UpdateResourceSetImageItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetImageItemAsync(ByVal UpdateResourceSetImageItemRequest As UpdateResourceSetImageItemRequest, ByVal userState As Object)
        ' The same lazy, one-time callback setup as the other operations. The method name passed
        ' to InvokeAsync below must stay paired with
        ' OnUpdateResourceSetImageItemOperationCompleted.
        If (Me.UpdateResourceSetImageItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetImageItemOperationCompleted = AddressOf Me.OnUpdateResourceSetImageItemOperationCompleted
        End If
        Me.InvokeAsync("UpdateResourceSetImageItem", New Object() {UpdateResourceSetImageItemRequest}, Me.UpdateResourceSetImageItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetImageItemOperationCompleted(ByVal arg As Object)
        ' Wraps the finished image update into UpdateResourceSetImageItemCompletedEventArgs only
        ' when someone is listening.
        If (Not (Me.UpdateResourceSetImageItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetImageItemCompleted(Me, New UpdateResourceSetImageItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetIntItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetIntItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetIntItemRequest As UpdateResourceSetIntItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The int item update follows the same pattern. The header named by the SoapHeader
        ' attribute is read from ApiAuthenticationValue at the moment Invoke runs, so changing
        ' that member between calls affects only later requests.
        Dim results() As Object = Me.Invoke("UpdateResourceSetIntItem", New Object() {UpdateResourceSetIntItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetIntItemAsync(ByVal UpdateResourceSetIntItemRequest As UpdateResourceSetIntItemRequest)
        Me.UpdateResourceSetIntItemAsync(UpdateResourceSetIntItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetIntItemAsync(ByVal UpdateResourceSetIntItemRequest As UpdateResourceSetIntItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetIntItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetIntItemOperationCompleted = AddressOf Me.OnUpdateResourceSetIntItemOperationCompleted
        End If
        ' Starts the int update asynchronously. Any exception raised while the request is in
        ' flight arrives in e.Error of UpdateResourceSetIntItemCompleted, not at this call site.
        Me.InvokeAsync("UpdateResourceSetIntItem", New Object() {UpdateResourceSetIntItemRequest}, Me.UpdateResourceSetIntItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetIntItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetIntItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event sender is this client instance, so one handler shared by several clients
            ' can tell them apart through its sender argument.
            RaiseEvent UpdateResourceSetIntItemCompleted(Me, New UpdateResourceSetIntItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetDropDownItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetDropDownItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetDropDownItemRequest As UpdateResourceSetDropDownItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The drop-down item update uses the shared UpdateResourceSetItemResponse. Any per-type
        ' detail has to come from the request that was sent, not from the reply type.
        Dim results() As Object = Me.Invoke("UpdateResourceSetDropDownItem", New Object() {UpdateResourceSetDropDownItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDropDownItemAsync(ByVal UpdateResourceSetDropDownItemRequest As UpdateResourceSetDropDownItemRequest)
        Me.UpdateResourceSetDropDownItemAsync(UpdateResourceSetDropDownItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDropDownItemAsync(ByVal UpdateResourceSetDropDownItemRequest As UpdateResourceSetDropDownItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetDropDownItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetDropDownItemOperationCompleted = AddressOf Me.OnUpdateResourceSetDropDownItemOperationCompleted
        End If
        ' Passes the request wrapped in a one-element array, matching the single parameter of the
        ' synchronous UpdateResourceSetDropDownItem. The base class serializes the parameters in
        ' the order declared on that method.
        Me.InvokeAsync("UpdateResourceSetDropDownItem", New Object() {UpdateResourceSetDropDownItemRequest}, Me.UpdateResourceSetDropDownItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetDropDownItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetDropDownItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetDropDownItemCompleted(Me, New UpdateResourceSetDropDownItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetDataSetItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetDataSetItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetDataSetItemRequest As UpdateResourceSetDataSetItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The data-set item update blocks until the server answers or the base class's Timeout
        ' elapses, in which case a WebException is thrown.
        Dim results() As Object = Me.Invoke("UpdateResourceSetDataSetItem", New Object() {UpdateResourceSetDataSetItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDataSetItemAsync(ByVal UpdateResourceSetDataSetItemRequest As UpdateResourceSetDataSetItemRequest)
        Me.UpdateResourceSetDataSetItemAsync(UpdateResourceSetDataSetItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetDataSetItemAsync(ByVal UpdateResourceSetDataSetItemRequest As UpdateResourceSetDataSetItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetDataSetItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetDataSetItemOperationCompleted = AddressOf Me.OnUpdateResourceSetDataSetItemOperationCompleted
        End If
        ' Asynchronous counterpart of UpdateResourceSetDataSetItem. The request object is captured
        ' now and serialized by the base class, so changing it after this returns may or may not
        ' affect what is sent.
        Me.InvokeAsync("UpdateResourceSetDataSetItem", New Object() {UpdateResourceSetDataSetItemRequest}, Me.UpdateResourceSetDataSetItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetDataSetItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetDataSetItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the untyped outcome; the Results array is passed as a
            ' whole.
            RaiseEvent UpdateResourceSetDataSetItemCompleted(Me, New UpdateResourceSetDataSetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetBannerItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetBannerItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetBannerItemRequest As UpdateResourceSetBannerItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The banner item update, sent with the same header and the same Literal, Bare binding as
        ' every other operation in this class.
        Dim results() As Object = Me.Invoke("UpdateResourceSetBannerItem", New Object() {UpdateResourceSetBannerItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetBannerItemAsync(ByVal UpdateResourceSetBannerItemRequest As UpdateResourceSetBannerItemRequest)
        Me.UpdateResourceSetBannerItemAsync(UpdateResourceSetBannerItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetBannerItemAsync(ByVal UpdateResourceSetBannerItemRequest As UpdateResourceSetBannerItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetBannerItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetBannerItemOperationCompleted = AddressOf Me.OnUpdateResourceSetBannerItemOperationCompleted
        End If
        ' The completion for this banner update comes back through
        ' OnUpdateResourceSetBannerItemOperationCompleted and is reported only via
        ' UpdateResourceSetBannerItemCompleted.
        Me.InvokeAsync("UpdateResourceSetBannerItem", New Object() {UpdateResourceSetBannerItemRequest}, Me.UpdateResourceSetBannerItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetBannerItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetBannerItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetBannerItemCompleted(Me, New UpdateResourceSetBannerItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetWidgetItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetWidgetItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetWidgetItemRequest As UpdateResourceSetWidgetItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The widget item update. As with its siblings, the reply is cast to
        ' UpdateResourceSetItemResponse and returned without inspection.
        Dim results() As Object = Me.Invoke("UpdateResourceSetWidgetItem", New Object() {UpdateResourceSetWidgetItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetWidgetItemAsync(ByVal UpdateResourceSetWidgetItemRequest As UpdateResourceSetWidgetItemRequest)
        Me.UpdateResourceSetWidgetItemAsync(UpdateResourceSetWidgetItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetWidgetItemAsync(ByVal UpdateResourceSetWidgetItemRequest As UpdateResourceSetWidgetItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetWidgetItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetWidgetItemOperationCompleted = AddressOf Me.OnUpdateResourceSetWidgetItemOperationCompleted
        End If
        ' Each async widget update reuses the delegate stored in
        ' UpdateResourceSetWidgetItemOperationCompleted on first use.
        Me.InvokeAsync("UpdateResourceSetWidgetItem", New Object() {UpdateResourceSetWidgetItemRequest}, Me.UpdateResourceSetWidgetItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetWidgetItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetWidgetItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetWidgetItemCompleted(Me, New UpdateResourceSetWidgetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateResourceSetCarouselItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateResourceSetCarouselItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal UpdateResourceSetCarouselItemRequest As UpdateResourceSetCarouselItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> UpdateResourceSetItemResponse
        ' The carousel item update, the last of the item update operations. The request and reply
        ' handling is the same as the text update above.
        Dim results() As Object = Me.Invoke("UpdateResourceSetCarouselItem", New Object() {UpdateResourceSetCarouselItemRequest})
        Return CType(results(0),UpdateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetCarouselItemAsync(ByVal UpdateResourceSetCarouselItemRequest As UpdateResourceSetCarouselItemRequest)
        Me.UpdateResourceSetCarouselItemAsync(UpdateResourceSetCarouselItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateResourceSetCarouselItemAsync(ByVal UpdateResourceSetCarouselItemRequest As UpdateResourceSetCarouselItemRequest, ByVal userState As Object)
        If (Me.UpdateResourceSetCarouselItemOperationCompleted Is Nothing) Then
            Me.UpdateResourceSetCarouselItemOperationCompleted = AddressOf Me.OnUpdateResourceSetCarouselItemOperationCompleted
        End If
        ' The callback and the event are specific to carousel updates. Handlers for the other item
        ' kinds are not triggered by this call.
        Me.InvokeAsync("UpdateResourceSetCarouselItem", New Object() {UpdateResourceSetCarouselItemRequest}, Me.UpdateResourceSetCarouselItemOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateResourceSetCarouselItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateResourceSetCarouselItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateResourceSetCarouselItemCompleted(Me, New UpdateResourceSetCarouselItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/GetResourceSetGroups", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function GetResourceSetGroups(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal GetResourceSetGroupsRequest As GetResourceSetGroupsRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> GetResourceSetGroupsResponse
        ' This is a read operation with its own reply type, GetResourceSetGroupsResponse, unlike
        ' the shared update response. It is still sent with the authentication header.
        Dim results() As Object = Me.Invoke("GetResourceSetGroups", New Object() {GetResourceSetGroupsRequest})
        ' Casts the reply to GetResourceSetGroupsResponse. A Nothing reply stays Nothing, so
        ' callers should check it before reading groups from it.
        Return CType(results(0),GetResourceSetGroupsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetResourceSetGroupsAsync(ByVal GetResourceSetGroupsRequest As GetResourceSetGroupsRequest)
        ' Overload without state. The groups arrive through GetResourceSetGroupsCompleted, where
        ' e.UserState will be Nothing.
        Me.GetResourceSetGroupsAsync(GetResourceSetGroupsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetResourceSetGroupsAsync(ByVal GetResourceSetGroupsRequest As GetResourceSetGroupsRequest, ByVal userState As Object)
        ' Uses its own lazily created callback field, independent of the update operations'
        ' fields.
        If (Me.GetResourceSetGroupsOperationCompleted Is Nothing) Then
            Me.GetResourceSetGroupsOperationCompleted = AddressOf Me.OnGetResourceSetGroupsOperationCompleted
        End If
        ' Starts the groups query. When it completes, the base class routes the outcome through
        ' OnGetResourceSetGroupsOperationCompleted with the given userState.
        Me.InvokeAsync("GetResourceSetGroups", New Object() {GetResourceSetGroupsRequest}, Me.GetResourceSetGroupsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetResourceSetGroupsOperationCompleted(ByVal arg As Object)
        ' The event is raised only while GetResourceSetGroupsCompleted has a subscriber.
        If (Not (Me.GetResourceSetGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetResourceSetGroupsCompletedEventArgs receives the full Results array, so the
            ' handler gets the deserialized GetResourceSetGroupsResponse from it.
            RaiseEvent GetResourceSetGroupsCompleted(Me, New GetResourceSetGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetGroup(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetGroupRequest As CreateResourceSetGroupRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetGroupResponse
        ' Creates a group through the CreateResourceSetGroup operation. The reply type,
        ' CreateResourceSetGroupResponse, is specific to this operation, and server-side rejection
        ' surfaces as a SoapException.
        Dim results() As Object = Me.Invoke("CreateResourceSetGroup", New Object() {CreateResourceSetGroupRequest})
        ' Element 0 is the create reply. The cast returns Nothing if the reply part was empty.
        Return CType(results(0),CreateResourceSetGroupResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetGroupAsync(ByVal CreateResourceSetGroupRequest As CreateResourceSetGroupRequest)
        ' Starts the create call with Nothing as state by forwarding to the overload that also
        ' takes a userState; the outcome is reported through that overload's completion path.
        Me.CreateResourceSetGroupAsync(CreateResourceSetGroupRequest, Nothing)
    End Sub
    
End Class
