' Client-side proxy for a SOAP web service that creates and deletes culture and item entries of
' resource sets. Each operation has one synchronous method, which sends the request through the
' base class's Invoke and casts the first result, and two Async overloads that funnel into
' InvokeAsync with a completion delegate. The delegate field is filled lazily on first use and
' reused after that. It routes completion to a private handler that raises the matching Completed
' event only when a subscriber is attached. Every operation shares the ApiAuthenticationValue
' header member, so set it before any call.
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
    ''' Completion callback for the asynchronous CreateResourceSetCulture call. InvokeAsync hands it
    ''' the finished operation's arguments on the context captured when the call began, which for a
    ''' UI thread is normally that thread. Handlers therefore run there too.
    ''' </summary>
    Private Sub OnCreateResourceSetCultureOperationCompleted(ByVal arg As Object)
        ' CreateResourceSetCultureCompletedEvent is the backing delegate that Visual Basic creates
        ' for the CreateResourceSetCultureCompleted event. It is Nothing while no handler is
        ' attached, and in that case the outcome is dropped, including any error, without being
        ' raised anywhere.
        If (Not (Me.CreateResourceSetCultureCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs to this callback, so the
            ' cast from Object cannot fail on that path.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, the Error, the Cancelled flag and the caller's UserState are
            ' all forwarded to the typed event args. If Error is set, Results should not be read.
            RaiseEvent CreateResourceSetCultureCompleted(Me, New CreateResourceSetCultureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteResourceSetCulture", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteResourceSetCulture(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteResourceSetCultureRequest As DeleteResourceSetCultureRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteResourceSetCultureResponse
        ' Invoke serializes the request as the bare body element, because ParameterStyle is Bare,
        ' and sends the ApiAuthenticationValue header. It then posts to the proxy's Url and blocks
        ' until the reply is deserialized. A SOAP fault from the service comes back as a
        ' SoapException thrown from here, and network failures throw WebException.
        Dim results() As Object = Me.Invoke("DeleteResourceSetCulture", New Object() {DeleteResourceSetCultureRequest})
        ' Because there is a single return value, results holds exactly one entry. For example, a
        ' reply body carrying one DeleteResourceSetCultureResponse element yields results =
        ' {thatResponse}. An empty reply element leaves results(0) as Nothing, and the cast then
        ' returns Nothing rather than failing.
        Return CType(results(0),DeleteResourceSetCultureResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetCultureAsync(ByVal DeleteResourceSetCultureRequest As DeleteResourceSetCultureRequest)
        ' Passing Nothing as userState lets several of these calls run at once. It also means the
        ' CompletedEventArgs carry no state to tell them apart, and CancelAsync cannot target one
        ' of them.
        Me.DeleteResourceSetCultureAsync(DeleteResourceSetCultureRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetCultureAsync(ByVal DeleteResourceSetCultureRequest As DeleteResourceSetCultureRequest, ByVal userState As Object)
        ' The delegate is created once per proxy instance and then reused for every later call of
        ' this operation, so repeated calls do not allocate a new callback each time.
        If (Me.DeleteResourceSetCultureOperationCompleted Is Nothing) Then
            ' Points the shared delegate at the private handler below, which turns the generic
            ' completion into the typed DeleteResourceSetCultureCompleted event.
            Me.DeleteResourceSetCultureOperationCompleted = AddressOf Me.OnDeleteResourceSetCultureOperationCompleted
        End If
        ' Returns at once; the request runs in the background. A non-Nothing userState must be
        ' unique among this proxy's pending asynchronous calls. Reusing one still in flight makes
        ' InvokeAsync throw an ArgumentException, because it keys cancellation and completion on
        ' that object.
        Me.InvokeAsync("DeleteResourceSetCulture", New Object() {DeleteResourceSetCultureRequest}, Me.DeleteResourceSetCultureOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous DeleteResourceSetCulture call finishes, succeeds, faults or is
    ''' cancelled. It is the single place where that outcome reaches subscribers.
    ''' </summary>
    Private Sub OnDeleteResourceSetCultureOperationCompleted(ByVal arg As Object)
        ' Without subscribers the handler does nothing, so a caller that starts
        ' DeleteResourceSetCultureAsync but never attaches to DeleteResourceSetCultureCompleted
        ' never sees the response or any failure.
        If (Not (Me.DeleteResourceSetCultureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised with this proxy as sender. Subscribers shared across several
            ' calls can compare UserState to match each event to the call that started it.
            RaiseEvent DeleteResourceSetCultureCompleted(Me, New DeleteResourceSetCultureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetIntItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetIntItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetIntItemRequest As CreateResourceSetIntItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' CreateResourceSetIntItem is one of several create calls that differ only in request type
        ' and SOAP action. All of them deserialize into the same CreateResourceSetItemResponse
        ' type.
        Dim results() As Object = Me.Invoke("CreateResourceSetIntItem", New Object() {CreateResourceSetIntItemRequest})
        ' The cast targets the shared response type, so code handling any create call's result can
        ' treat them alike. The Async events still use a separate args type per operation.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetIntItemAsync(ByVal CreateResourceSetIntItemRequest As CreateResourceSetIntItemRequest)
        ' Same pattern as the other single-argument Async overloads. It forwards with a Nothing
        ' userState so that both overloads go through the single code path that wires up the
        ' completion delegate.
        Me.CreateResourceSetIntItemAsync(CreateResourceSetIntItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetIntItemAsync(ByVal CreateResourceSetIntItemRequest As CreateResourceSetIntItemRequest, ByVal userState As Object)
        ' Lazy set-up of the completion delegate for this operation. The check and the assignment
        ' are not synchronized, but a second assignment from a racing call only stores an
        ' equivalent delegate.
        If (Me.CreateResourceSetIntItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetIntItemOperationCompleted = AddressOf Me.OnCreateResourceSetIntItemOperationCompleted
        End If
        ' The method name string has to match the SoapDocumentMethod entry on the synchronous
        ' CreateResourceSetIntItem function, because InvokeAsync looks up the serialization
        ' settings from that method.
        Me.InvokeAsync("CreateResourceSetIntItem", New Object() {CreateResourceSetIntItemRequest}, Me.CreateResourceSetIntItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the generic completion of CreateResourceSetIntItem into the
    ''' CreateResourceSetIntItemCompleted event.
    ''' </summary>
    Private Sub OnCreateResourceSetIntItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetIntItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed through unread. The typed event args cast its first entry only
            ' when a subscriber asks for the result.
            RaiseEvent CreateResourceSetIntItemCompleted(Me, New CreateResourceSetIntItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetTextItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetTextItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetTextItemRequest As CreateResourceSetTextItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Sends a CreateResourceSetTextItemRequest under the CreateResourceSetTextItem SOAP action
        ' with the same authentication header. It blocks until the reply arrives or the proxy's
        ' Timeout passes, in which case a WebException is thrown.
        Dim results() As Object = Me.Invoke("CreateResourceSetTextItem", New Object() {CreateResourceSetTextItemRequest})
        ' Yields the same CreateResourceSetItemResponse type as the Int, Decimal, Date and other
        ' create calls, so one handler can process every create result.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetTextItemAsync(ByVal CreateResourceSetTextItemRequest As CreateResourceSetTextItemRequest)
        ' Delegates to the two-argument overload with Nothing as state.
        Me.CreateResourceSetTextItemAsync(CreateResourceSetTextItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetTextItemAsync(ByVal CreateResourceSetTextItemRequest As CreateResourceSetTextItemRequest, ByVal userState As Object)
        ' The delegate field is filled on first use only, as for every other operation in this
        ' class.
        If (Me.CreateResourceSetTextItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetTextItemOperationCompleted = AddressOf Me.OnCreateResourceSetTextItemOperationCompleted
        End If
        ' Completion is routed through CreateResourceSetTextItemOperationCompleted to
        ' OnCreateResourceSetTextItemOperationCompleted below.
        Me.InvokeAsync("CreateResourceSetTextItem", New Object() {CreateResourceSetTextItemRequest}, Me.CreateResourceSetTextItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateResourceSetTextItemCompleted once per finished asynchronous text-item call.
    ''' </summary>
    Private Sub OnCreateResourceSetTextItemOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field before building event args, which avoids allocating
        ' args when nobody is listening.
        If (Not (Me.CreateResourceSetTextItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was cancelled through CancelAsync with this
            ' call's userState. In that case Results carries no usable response.
            RaiseEvent CreateResourceSetTextItemCompleted(Me, New CreateResourceSetTextItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetDecimalItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetDecimalItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetDecimalItemRequest As CreateResourceSetDecimalItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Sends the decimal-item create request with the authentication header. The decimal value
        ' travels in the XML serialized form of CreateResourceSetDecimalItemRequest.
        Dim results() As Object = Me.Invoke("CreateResourceSetDecimalItem", New Object() {CreateResourceSetDecimalItemRequest})
        ' Same cast to the shared create response as the other typed create calls.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDecimalItemAsync(ByVal CreateResourceSetDecimalItemRequest As CreateResourceSetDecimalItemRequest)
        ' Forwards to the state-taking overload with Nothing.
        Me.CreateResourceSetDecimalItemAsync(CreateResourceSetDecimalItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDecimalItemAsync(ByVal CreateResourceSetDecimalItemRequest As CreateResourceSetDecimalItemRequest, ByVal userState As Object)
        ' Created once, then reused by every later CreateResourceSetDecimalItemAsync call on this
        ' instance.
        If (Me.CreateResourceSetDecimalItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetDecimalItemOperationCompleted = AddressOf Me.OnCreateResourceSetDecimalItemOperationCompleted
        End If
        ' Starts the decimal-item create call in the background. Its completion goes to
        ' OnCreateResourceSetDecimalItemOperationCompleted.
        Me.InvokeAsync("CreateResourceSetDecimalItem", New Object() {CreateResourceSetDecimalItemRequest}, Me.CreateResourceSetDecimalItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the decimal-item create call. It repeats the guard, cast and raise
    ''' pattern used for every operation here.
    ''' </summary>
    Private Sub OnCreateResourceSetDecimalItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetDecimalItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values unchanged into
            ' CreateResourceSetDecimalItemCompletedEventArgs.
            RaiseEvent CreateResourceSetDecimalItemCompleted(Me, New CreateResourceSetDecimalItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetDateItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetDateItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetDateItemRequest As CreateResourceSetDateItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous date-item create call. Date values in the request are serialized as XML
        ' dates by XmlSerializer before sending.
        Dim results() As Object = Me.Invoke("CreateResourceSetDateItem", New Object() {CreateResourceSetDateItemRequest})
        ' A fault throws before this line is reached, so the cast runs only on a successful reply.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDateItemAsync(ByVal CreateResourceSetDateItemRequest As CreateResourceSetDateItemRequest)
        ' No-state overload; forwards Nothing.
        Me.CreateResourceSetDateItemAsync(CreateResourceSetDateItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDateItemAsync(ByVal CreateResourceSetDateItemRequest As CreateResourceSetDateItemRequest, ByVal userState As Object)
        ' Fills the date-item completion delegate on first use only.
        If (Me.CreateResourceSetDateItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetDateItemOperationCompleted = AddressOf Me.OnCreateResourceSetDateItemOperationCompleted
        End If
        ' The userState given here comes back unchanged as UserState in
        ' CreateResourceSetDateItemCompleted.
        Me.InvokeAsync("CreateResourceSetDateItem", New Object() {CreateResourceSetDateItemRequest}, Me.CreateResourceSetDateItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished date-item call into the typed CreateResourceSetDateItemCompleted event.
    ''' </summary>
    Private Sub OnCreateResourceSetDateItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetDateItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when CreateResourceSetDateItemAsync was called.
            RaiseEvent CreateResourceSetDateItemCompleted(Me, New CreateResourceSetDateItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetBooleanItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetBooleanItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetBooleanItemRequest As CreateResourceSetBooleanItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous boolean-item create call under the CreateResourceSetBooleanItem SOAP action.
        Dim results() As Object = Me.Invoke("CreateResourceSetBooleanItem", New Object() {CreateResourceSetBooleanItemRequest})
        ' Returns the shared create response.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetBooleanItemAsync(ByVal CreateResourceSetBooleanItemRequest As CreateResourceSetBooleanItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetBooleanItemAsync(CreateResourceSetBooleanItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetBooleanItemAsync(ByVal CreateResourceSetBooleanItemRequest As CreateResourceSetBooleanItemRequest, ByVal userState As Object)
        ' Lazy, one-time creation of the boolean-item completion delegate.
        If (Me.CreateResourceSetBooleanItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetBooleanItemOperationCompleted = AddressOf Me.OnCreateResourceSetBooleanItemOperationCompleted
        End If
        ' Starts the boolean-item create call without blocking.
        Me.InvokeAsync("CreateResourceSetBooleanItem", New Object() {CreateResourceSetBooleanItemRequest}, Me.CreateResourceSetBooleanItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the boolean-item create call.
    ''' </summary>
    Private Sub OnCreateResourceSetBooleanItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetBooleanItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires only if a handler was attached before the call finished. Attaching
            ' later misses this completion.
            RaiseEvent CreateResourceSetBooleanItemCompleted(Me, New CreateResourceSetBooleanItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetDropDownItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetDropDownItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetDropDownItemRequest As CreateResourceSetDropDownItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous drop-down item create call. Like the others, it blocks the calling thread
        ' for the full round trip.
        Dim results() As Object = Me.Invoke("CreateResourceSetDropDownItem", New Object() {CreateResourceSetDropDownItemRequest})
        ' Cast to the shared create response type.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDropDownItemAsync(ByVal CreateResourceSetDropDownItemRequest As CreateResourceSetDropDownItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetDropDownItemAsync(CreateResourceSetDropDownItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDropDownItemAsync(ByVal CreateResourceSetDropDownItemRequest As CreateResourceSetDropDownItemRequest, ByVal userState As Object)
        ' The drop-down completion delegate is built once per proxy.
        If (Me.CreateResourceSetDropDownItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetDropDownItemOperationCompleted = AddressOf Me.OnCreateResourceSetDropDownItemOperationCompleted
        End If
        ' Queues the drop-down item create call in the background.
        Me.InvokeAsync("CreateResourceSetDropDownItem", New Object() {CreateResourceSetDropDownItemRequest}, Me.CreateResourceSetDropDownItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes the drop-down completion to CreateResourceSetDropDownItemCompleted.
    ''' </summary>
    Private Sub OnCreateResourceSetDropDownItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetDropDownItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An Error here can be a SoapException from a server fault or a transport exception;
            ' both arrive through the same property.
            RaiseEvent CreateResourceSetDropDownItemCompleted(Me, New CreateResourceSetDropDownItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetImageItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetImageItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetImageItemRequest As CreateResourceSetImageItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous image-item create call. Whatever image data the request holds is serialized
        ' into the SOAP body, so large payloads lengthen the blocking time.
        Dim results() As Object = Me.Invoke("CreateResourceSetImageItem", New Object() {CreateResourceSetImageItemRequest})
        ' Cast to the shared create response type.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetImageItemAsync(ByVal CreateResourceSetImageItemRequest As CreateResourceSetImageItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetImageItemAsync(CreateResourceSetImageItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetImageItemAsync(ByVal CreateResourceSetImageItemRequest As CreateResourceSetImageItemRequest, ByVal userState As Object)
        ' One-time creation of the image-item completion delegate.
        If (Me.CreateResourceSetImageItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetImageItemOperationCompleted = AddressOf Me.OnCreateResourceSetImageItemOperationCompleted
        End If
        ' Starts the image-item upload without blocking. The proxy's Timeout still applies to the
        ' background request.
        Me.InvokeAsync("CreateResourceSetImageItem", New Object() {CreateResourceSetImageItemRequest}, Me.CreateResourceSetImageItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the image-item create call.
    ''' </summary>
    Private Sub OnCreateResourceSetImageItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetImageItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises CreateResourceSetImageItemCompleted with the raw completion values.
            RaiseEvent CreateResourceSetImageItemCompleted(Me, New CreateResourceSetImageItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetDataSetItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetDataSetItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetDataSetItemRequest As CreateResourceSetDataSetItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous data-set item create call under the CreateResourceSetDataSetItem SOAP
        ' action.
        Dim results() As Object = Me.Invoke("CreateResourceSetDataSetItem", New Object() {CreateResourceSetDataSetItemRequest})
        ' Cast to the shared create response type.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDataSetItemAsync(ByVal CreateResourceSetDataSetItemRequest As CreateResourceSetDataSetItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetDataSetItemAsync(CreateResourceSetDataSetItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetDataSetItemAsync(ByVal CreateResourceSetDataSetItemRequest As CreateResourceSetDataSetItemRequest, ByVal userState As Object)
        ' Lazy, one-time delegate set-up for the data-set item call.
        If (Me.CreateResourceSetDataSetItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetDataSetItemOperationCompleted = AddressOf Me.OnCreateResourceSetDataSetItemOperationCompleted
        End If
        ' Starts the data-set item create call in the background.
        Me.InvokeAsync("CreateResourceSetDataSetItem", New Object() {CreateResourceSetDataSetItemRequest}, Me.CreateResourceSetDataSetItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the data-set item create call.
    ''' </summary>
    Private Sub OnCreateResourceSetDataSetItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetDataSetItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion values in CreateResourceSetDataSetItemCompletedEventArgs.
            RaiseEvent CreateResourceSetDataSetItemCompleted(Me, New CreateResourceSetDataSetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetBannerItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetBannerItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetBannerItemRequest As CreateResourceSetBannerItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous banner-item create call. It shares the header, binding style and response
        ' type of the other create calls.
        Dim results() As Object = Me.Invoke("CreateResourceSetBannerItem", New Object() {CreateResourceSetBannerItemRequest})
        ' Cast to the shared create response type.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetBannerItemAsync(ByVal CreateResourceSetBannerItemRequest As CreateResourceSetBannerItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetBannerItemAsync(CreateResourceSetBannerItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetBannerItemAsync(ByVal CreateResourceSetBannerItemRequest As CreateResourceSetBannerItemRequest, ByVal userState As Object)
        ' Creates the banner-item completion delegate only on first use.
        If (Me.CreateResourceSetBannerItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetBannerItemOperationCompleted = AddressOf Me.OnCreateResourceSetBannerItemOperationCompleted
        End If
        ' Starts the banner-item create call in the background.
        Me.InvokeAsync("CreateResourceSetBannerItem", New Object() {CreateResourceSetBannerItemRequest}, Me.CreateResourceSetBannerItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the banner-item create call.
    ''' </summary>
    Private Sub OnCreateResourceSetBannerItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetBannerItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Fires CreateResourceSetBannerItemCompleted; if no handler is attached, the
            ' completion is discarded without notice.
            RaiseEvent CreateResourceSetBannerItemCompleted(Me, New CreateResourceSetBannerItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetCarouselItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetCarouselItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetCarouselItemRequest As CreateResourceSetCarouselItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous carousel-item create call under the CreateResourceSetCarouselItem SOAP
        ' action.
        Dim results() As Object = Me.Invoke("CreateResourceSetCarouselItem", New Object() {CreateResourceSetCarouselItemRequest})
        ' Cast to the shared create response type.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetCarouselItemAsync(ByVal CreateResourceSetCarouselItemRequest As CreateResourceSetCarouselItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetCarouselItemAsync(CreateResourceSetCarouselItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetCarouselItemAsync(ByVal CreateResourceSetCarouselItemRequest As CreateResourceSetCarouselItemRequest, ByVal userState As Object)
        ' One-time creation of the carousel-item completion delegate.
        If (Me.CreateResourceSetCarouselItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetCarouselItemOperationCompleted = AddressOf Me.OnCreateResourceSetCarouselItemOperationCompleted
        End If
        ' Starts the carousel-item create call in the background.
        Me.InvokeAsync("CreateResourceSetCarouselItem", New Object() {CreateResourceSetCarouselItemRequest}, Me.CreateResourceSetCarouselItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the carousel-item create call.
    ''' </summary>
    Private Sub OnCreateResourceSetCarouselItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetCarouselItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results, Error, Cancelled and UserState unchanged.
            RaiseEvent CreateResourceSetCarouselItemCompleted(Me, New CreateResourceSetCarouselItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateResourceSetWidgetItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateResourceSetWidgetItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateResourceSetWidgetItemRequest As CreateResourceSetWidgetItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateResourceSetItemResponse
        ' Synchronous widget-item create call. It is the last create operation here to reuse
        ' CreateResourceSetItemResponse.
        Dim results() As Object = Me.Invoke("CreateResourceSetWidgetItem", New Object() {CreateResourceSetWidgetItemRequest})
        ' Cast to the shared create response type.
        Return CType(results(0),CreateResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetWidgetItemAsync(ByVal CreateResourceSetWidgetItemRequest As CreateResourceSetWidgetItemRequest)
        ' Forwards with Nothing as state.
        Me.CreateResourceSetWidgetItemAsync(CreateResourceSetWidgetItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateResourceSetWidgetItemAsync(ByVal CreateResourceSetWidgetItemRequest As CreateResourceSetWidgetItemRequest, ByVal userState As Object)
        ' One-time creation of the widget-item completion delegate.
        If (Me.CreateResourceSetWidgetItemOperationCompleted Is Nothing) Then
            Me.CreateResourceSetWidgetItemOperationCompleted = AddressOf Me.OnCreateResourceSetWidgetItemOperationCompleted
        End If
        ' Starts the widget-item create call in the background.
        Me.InvokeAsync("CreateResourceSetWidgetItem", New Object() {CreateResourceSetWidgetItemRequest}, Me.CreateResourceSetWidgetItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the widget-item create call.
    ''' </summary>
    Private Sub OnCreateResourceSetWidgetItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateResourceSetWidgetItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises CreateResourceSetWidgetItemCompleted on the captured context.
            RaiseEvent CreateResourceSetWidgetItemCompleted(Me, New CreateResourceSetWidgetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/DeleteResourceSetItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function DeleteResourceSetItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal DeleteResourceSetItemRequest As DeleteResourceSetItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> DeleteResourceSetItemResponse
        ' Synchronous item delete call. Unlike the create calls, it has its own response type,
        ' DeleteResourceSetItemResponse.
        Dim results() As Object = Me.Invoke("DeleteResourceSetItem", New Object() {DeleteResourceSetItemRequest})
        ' The cast targets the delete-specific response, not the shared create response.
        Return CType(results(0),DeleteResourceSetItemResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetItemAsync(ByVal DeleteResourceSetItemRequest As DeleteResourceSetItemRequest)
        ' Forwards with Nothing as state, so concurrent deletes are allowed but cannot be told
        ' apart by UserState.
        Me.DeleteResourceSetItemAsync(DeleteResourceSetItemRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteResourceSetItemAsync(ByVal DeleteResourceSetItemRequest As DeleteResourceSetItemRequest, ByVal userState As Object)
        ' Lazy, one-time set-up of the delete-item completion delegate, pointing at
        ' OnDeleteResourceSetItemOperationCompleted.
        If (Me.DeleteResourceSetItemOperationCompleted Is Nothing) Then
            Me.DeleteResourceSetItemOperationCompleted = AddressOf Me.OnDeleteResourceSetItemOperationCompleted
        End If
        ' Starts the delete in the background. A non-Nothing userState must not match any call
        ' still pending on this proxy.
        Me.InvokeAsync("DeleteResourceSetItem", New Object() {DeleteResourceSetItemRequest}, Me.DeleteResourceSetItemOperationCompleted, userState)
    End Sub
    
End Class
