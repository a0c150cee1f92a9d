' Partial SOAP client class that exposes a set of remote API operations. Each operation comes as a
' blocking call plus event-based asynchronous calls, except the last one, which has only its
' blocking call and async overloads here. A blocking call hands its single request object to the
' inherited Invoke, which serializes it as the bare SOAP body, attaches the authentication header,
' waits for the reply and returns the first result cast to the matching response type. An async
' call lazily creates one callback delegate per operation and passes it to InvokeAsync with the
' caller's userState. The private On...Completed handler later turns the base class's
' InvokeCompletedEventArgs into an operation-specific Completed event, so a handler must be
' attached before the call finishes for its outcome to be seen.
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
    Public Overloads Sub UpdateItemAsync(ByVal UpdateItemRequest As UpdateItemRequest, ByVal userState As Object)
        ' The callback delegate is built once and then reused for every UpdateItem call on this
        ' instance. Concurrent calls are told apart only by their userState, not by separate
        ' delegates.
        If (Me.UpdateItemOperationCompleted Is Nothing) Then
            ' AddressOf wraps the private handler below. InvokeAsync later calls it through this
            ' delegate on the synchronization context that was current when the call started.
            Me.UpdateItemOperationCompleted = AddressOf Me.OnUpdateItemOperationCompleted
        End If
        ' InvokeAsync returns at once. The string must match, exactly, the name of the proxy
        ' method whose SOAP attributes describe the message, because the base class looks the
        ' method up by that name at run time. A non-null userState also keys the pending call for
        ' CancelAsync, so it should not be reused while an earlier call with the same value is
        ' still in flight.
        Me.InvokeAsync("UpdateItem", New Object() {UpdateItemRequest}, Me.UpdateItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed, failed or cancelled UpdateItem call and converts the generic
    ''' completion data into the typed UpdateItemCompleted event.
    ''' </summary>
    Private Sub OnUpdateItemOperationCompleted(ByVal arg As Object)
        ' UpdateItemCompletedEvent is the backing field Visual Basic creates for the
        ' UpdateItemCompleted event. Is binds tighter than Not, so the test reads "has at least
        ' one handler". With no handlers the outcome, including any error, is silently dropped.
        If (Not (Me.UpdateItemCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs here, so this cast is only
            ' needed to reach its typed members from the Object parameter.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are forwarded unchanged: Results is the raw object array from the
            ' reply, Error holds any fault or transport exception instead of it being thrown, and
            ' Cancelled and UserState let the handler match the event to its call.
            RaiseEvent UpdateItemCompleted(Me, New UpdateItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateMailFolder(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal UpdateMailFolderRequest As UpdateMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> UpdateMailFolderResponse
        ' Invoke blocks until the reply arrives. A SOAP fault surfaces as a SoapException and a
        ' network failure as a WebException, both thrown from here before any cast. The
        ' one-element array carries the request as the only message part.
        Dim results() As Object = Me.Invoke("UpdateMailFolder", New Object() {UpdateMailFolderRequest})
        ' With the Bare parameter style the reply body holds one element, so results(0) is the
        ' whole deserialized UpdateMailFolderResponse. A reply of another type would fail this
        ' cast with an InvalidCastException.
        Return CType(results(0),UpdateMailFolderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMailFolderAsync(ByVal UpdateMailFolderRequest As UpdateMailFolderRequest)
        ' Forwards with Nothing as userState. The completion event then carries no caller token,
        ' so overlapping UpdateMailFolder calls started through this overload cannot be told apart
        ' in the handler.
        Me.UpdateMailFolderAsync(UpdateMailFolderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMailFolderAsync(ByVal UpdateMailFolderRequest As UpdateMailFolderRequest, ByVal userState As Object)
        ' If two threads pass this check at the same moment, each assigns an equivalent delegate
        ' to the same handler. The race only costs an extra allocation.
        If (Me.UpdateMailFolderOperationCompleted Is Nothing) Then
            Me.UpdateMailFolderOperationCompleted = AddressOf Me.OnUpdateMailFolderOperationCompleted
        End If
        ' The delegate field set just above is passed in, so the completion always routes to
        ' OnUpdateMailFolderOperationCompleted, whichever overload started the call.
        Me.InvokeAsync("UpdateMailFolder", New Object() {UpdateMailFolderRequest}, Me.UpdateMailFolderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked on the captured synchronization context, so in a UI application the
    ''' UpdateMailFolderCompleted handlers run on the thread that started the call.
    ''' </summary>
    Private Sub OnUpdateMailFolderOperationCompleted(ByVal arg As Object)
        ' Checking the backing field first avoids allocating event arguments when no one is
        ' listening.
        If (Not (Me.UpdateMailFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was stopped through CancelAsync with the same
            ' userState before a reply was processed. In that case Results should not be relied
            ' on.
            RaiseEvent UpdateMailFolderCompleted(Me, New UpdateMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateOrder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateOrder(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal UpdateOrderRequest As UpdateOrderRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> UpdateOrderResponse
        ' For example, UpdateOrder(req) sends the argument array {req}. The response is read back
        ' as a one-element object array whose element 0 is the UpdateOrderResponse.
        Dim results() As Object = Me.Invoke("UpdateOrder", New Object() {UpdateOrderRequest})
        ' Option Strict Off in this file does not weaken this cast: CType still checks the
        ' run-time type and throws if the deserialized object is not an UpdateOrderResponse.
        Return CType(results(0),UpdateOrderResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateOrderAsync(ByVal UpdateOrderRequest As UpdateOrderRequest)
        ' Convenience overload for callers that need no token back in UpdateOrderCompleted.
        Me.UpdateOrderAsync(UpdateOrderRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateOrderAsync(ByVal UpdateOrderRequest As UpdateOrderRequest, ByVal userState As Object)
        ' Lazy creation means nothing is allocated for operations this instance never calls
        ' asynchronously.
        If (Me.UpdateOrderOperationCompleted Is Nothing) Then
            Me.UpdateOrderOperationCompleted = AddressOf Me.OnUpdateOrderOperationCompleted
        End If
        ' Any number of UpdateOrder requests may be outstanding at once. Each later raises its own
        ' UpdateOrderCompleted event carrying the userState it was started with.
        Me.InvokeAsync("UpdateOrder", New Object() {UpdateOrderRequest}, Me.UpdateOrderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion for every async UpdateOrder call, because all of them share the
    ''' single delegate field.
    ''' </summary>
    Private Sub OnUpdateOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error and Cancelled before reading the typed result, since
            ' this code wraps whatever the base class reported without inspecting it.
            RaiseEvent UpdateOrderCompleted(Me, New UpdateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateOrderDetail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateOrderDetail(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal UpdateOrderDetailRequest As UpdateOrderDetailRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> UpdateOrderDetailResponse
        ' The SoapHeader attribute makes Invoke read the member named ApiAuthenticationValue at
        ' call time and send it as a SOAP header. That value must therefore be set before this
        ' line runs; later changes affect only later calls.
        Dim results() As Object = Me.Invoke("UpdateOrderDetail", New Object() {UpdateOrderDetailRequest})
        ' The response type is fixed by the return-value XmlElement attribute, whose namespace
        ' must match the element in the reply for deserialization to produce an object here.
        Return CType(results(0),UpdateOrderDetailResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateOrderDetailAsync(ByVal UpdateOrderDetailRequest As UpdateOrderDetailRequest)
        ' Passing Nothing keeps the async path identical to the two-argument overload apart from
        ' the missing token.
        Me.UpdateOrderDetailAsync(UpdateOrderDetailRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateOrderDetailAsync(ByVal UpdateOrderDetailRequest As UpdateOrderDetailRequest, ByVal userState As Object)
        ' Checks the shared delegate field, so the first async UpdateOrderDetail call on an
        ' instance pays for creating the delegate and later ones reuse it.
        If (Me.UpdateOrderDetailOperationCompleted Is Nothing) Then
            Me.UpdateOrderDetailOperationCompleted = AddressOf Me.OnUpdateOrderDetailOperationCompleted
        End If
        ' The operation name here and the method name given to Invoke in UpdateOrderDetail must
        ' stay identical, since both resolve the same attribute-described method.
        Me.InvokeAsync("UpdateOrderDetail", New Object() {UpdateOrderDetailRequest}, Me.UpdateOrderDetailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives an Object typed as SendOrPostCallback state, which is why the arguments are cast
    ''' before use.
    ''' </summary>
    Private Sub OnUpdateOrderDetailOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateOrderDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new UpdateOrderDetailCompletedEventArgs is built per completion, so handlers may
            ' keep it without it being overwritten by later calls.
            RaiseEvent UpdateOrderDetailCompleted(Me, New UpdateOrderDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateParty", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateParty(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal UpdatePartyRequest As UpdatePartyRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> UpdatePartyResponse
        ' The request object is sent as-is; this method does no validation, so any checks on its
        ' fields happen on the server side, whose errors arrive as exceptions from Invoke.
        Dim results() As Object = Me.Invoke("UpdateParty", New Object() {UpdatePartyRequest})
        ' Returns the deserialized UpdatePartyResponse directly, so a caller of the blocking form
        ' sees either a response object or an exception.
        Return CType(results(0),UpdatePartyResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdatePartyAsync(ByVal UpdatePartyRequest As UpdatePartyRequest)
        ' Starts UpdateParty without blocking; the result is delivered only through the
        ' UpdatePartyCompleted event.
        Me.UpdatePartyAsync(UpdatePartyRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdatePartyAsync(ByVal UpdatePartyRequest As UpdatePartyRequest, ByVal userState As Object)
        ' The delegate field is an instance member, so separate ExigoApi instances each build
        ' their own.
        If (Me.UpdatePartyOperationCompleted Is Nothing) Then
            Me.UpdatePartyOperationCompleted = AddressOf Me.OnUpdatePartyOperationCompleted
        End If
        ' The userState given here comes back in UpdatePartyCompletedEventArgs.UserState. That
        ' returned value is the only link between this call and its completion.
        Me.InvokeAsync("UpdateParty", New Object() {UpdatePartyRequest}, Me.UpdatePartyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the HTTP exchange has finished or failed; it does no network work itself.
    ''' </summary>
    Private Sub OnUpdatePartyOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdatePartyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed as the whole array so the typed event-argument class can pick out
            ' its element.
            RaiseEvent UpdatePartyCompleted(Me, New UpdatePartyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/UpdateWebCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function UpdateWebCategory(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal UpdateWebCategoryRequest As UpdateWebCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> UpdateWebCategoryResponse
        ' Because of the Bare style, the UpdateWebCategoryRequest object itself becomes the root
        ' element of the SOAP body, in the namespace named by its XmlElement attribute.
        Dim results() As Object = Me.Invoke("UpdateWebCategory", New Object() {UpdateWebCategoryRequest})
        ' The cast relies on the serializer having mapped the reply element to
        ' UpdateWebCategoryResponse; a mismatched namespace would leave nothing usable here.
        Return CType(results(0),UpdateWebCategoryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateWebCategoryAsync(ByVal UpdateWebCategoryRequest As UpdateWebCategoryRequest)
        ' Delegates so the callback setup lives in one place.
        Me.UpdateWebCategoryAsync(UpdateWebCategoryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateWebCategoryAsync(ByVal UpdateWebCategoryRequest As UpdateWebCategoryRequest, ByVal userState As Object)
        ' Creating the delegate lazily keeps the async members from depending on constructor
        ' order.
        If (Me.UpdateWebCategoryOperationCompleted Is Nothing) Then
            Me.UpdateWebCategoryOperationCompleted = AddressOf Me.OnUpdateWebCategoryOperationCompleted
        End If
        ' Returns before any network traffic completes, so exceptions from the exchange appear
        ' later in the event's Error, not here.
        Me.InvokeAsync("UpdateWebCategory", New Object() {UpdateWebCategoryRequest}, Me.UpdateWebCategoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Shared by all async AddPartyGuests calls.
    ''' </summary>
    Private Sub OnUpdateWebCategoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateWebCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results for UpdateWebCategoryCompleted without touching their contents.
            RaiseEvent UpdateWebCategoryCompleted(Me, New UpdateWebCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AddPartyGuests", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddPartyGuests(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal AddPartyGuestsRequest As AddPartyGuestsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> AddPartyGuestsResponse
        ' AddPartyGuests follows the same single-part pattern. Its whole guest payload travels
        ' inside one AddPartyGuestsRequest rather than as separate parameters.
        Dim results() As Object = Me.Invoke("AddPartyGuests", New Object() {AddPartyGuestsRequest})
        ' Element 0 is the only result the Bare style yields for this operation.
        Return CType(results(0),AddPartyGuestsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddPartyGuestsAsync(ByVal AddPartyGuestsRequest As AddPartyGuestsRequest)
        ' Forwards to the overload that takes userState, with Nothing for the token.
        Me.AddPartyGuestsAsync(AddPartyGuestsRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddPartyGuestsAsync(ByVal AddPartyGuestsRequest As AddPartyGuestsRequest, ByVal userState As Object)
        ' A non-null delegate means an earlier async AddPartyGuests call already set it up.
        If (Me.AddPartyGuestsOperationCompleted Is Nothing) Then
            Me.AddPartyGuestsOperationCompleted = AddressOf Me.OnAddPartyGuestsOperationCompleted
        End If
        ' The base class records the call under its userState until the completion callback fires.
        Me.InvokeAsync("AddPartyGuests", New Object() {AddPartyGuestsRequest}, Me.AddPartyGuestsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked once per async AddPartyGuests call, whatever its outcome.
    ''' </summary>
    Private Sub OnAddPartyGuestsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddPartyGuestsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the synchronization context captured when AddPartyGuestsAsync was called.
            RaiseEvent AddPartyGuestsCompleted(Me, New AddPartyGuestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AddProductsToCategory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AddProductsToCategory(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal AddProductsToCategoryRequest As AddProductsToCategoryRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> AddProductsToCategoryResponse
        ' AddProductsToCategory sends its request through the synchronous Invoke path with the
        ' authentication header attached.
        Dim results() As Object = Me.Invoke("AddProductsToCategory", New Object() {AddProductsToCategoryRequest})
        ' Throws rather than returning Nothing when the reply cannot be read as
        ' AddProductsToCategoryResponse.
        Return CType(results(0),AddProductsToCategoryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddProductsToCategoryAsync(ByVal AddProductsToCategoryRequest As AddProductsToCategoryRequest)
        ' Suitable when only one AddProductsToCategory call is outstanding at a time, since
        ' completions carry no token.
        Me.AddProductsToCategoryAsync(AddProductsToCategoryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddProductsToCategoryAsync(ByVal AddProductsToCategoryRequest As AddProductsToCategoryRequest, ByVal userState As Object)
        ' Guarded so repeated calls do not replace an existing delegate.
        If (Me.AddProductsToCategoryOperationCompleted Is Nothing) Then
            Me.AddProductsToCategoryOperationCompleted = AddressOf Me.OnAddProductsToCategoryOperationCompleted
        End If
        ' Queues the call; the caller's thread is free immediately.
        Me.InvokeAsync("AddProductsToCategory", New Object() {AddProductsToCategoryRequest}, Me.AddProductsToCategoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Fires when the queued AddProductsToCategory call finishes.
    ''' </summary>
    Private Sub OnAddProductsToCategoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddProductsToCategoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState come straight from the base class.
            RaiseEvent AddProductsToCategoryCompleted(Me, New AddProductsToCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AdjustInventory", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AdjustInventory(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal AdjustInventoryRequest As AdjustInventoryRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> AdjustInventoryResponse
        ' AdjustInventory blocks the calling thread for the full round trip, so a UI thread should
        ' use AdjustInventoryAsync instead.
        Dim results() As Object = Me.Invoke("AdjustInventory", New Object() {AdjustInventoryRequest})
        ' The caller receives the typed AdjustInventoryResponse or an exception, never a partial
        ' result.
        Return CType(results(0),AdjustInventoryResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AdjustInventoryAsync(ByVal AdjustInventoryRequest As AdjustInventoryRequest)
        ' Starts AdjustInventory without a caller token.
        Me.AdjustInventoryAsync(AdjustInventoryRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AdjustInventoryAsync(ByVal AdjustInventoryRequest As AdjustInventoryRequest, ByVal userState As Object)
        ' Delegate creation is deferred to the first async AdjustInventory call.
        If (Me.AdjustInventoryOperationCompleted Is Nothing) Then
            Me.AdjustInventoryOperationCompleted = AddressOf Me.OnAdjustInventoryOperationCompleted
        End If
        ' Completion is routed through the cached delegate to OnAdjustInventoryOperationCompleted.
        Me.InvokeAsync("AdjustInventory", New Object() {AdjustInventoryRequest}, Me.AdjustInventoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base completion data for AdjustInventoryCompleted subscribers.
    ''' </summary>
    Private Sub OnAdjustInventoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.AdjustInventoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers attached after this point miss this completion.
            RaiseEvent AdjustInventoryCompleted(Me, New AdjustInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AppendCustomerNotes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AppendCustomerNotes(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal AppendCustomerNotesRequest As AppendCustomerNotesRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> AppendCustomerNotesResponse
        ' AppendCustomerNotes uses the same header and body layout as the other operations; only
        ' the element types differ.
        Dim results() As Object = Me.Invoke("AppendCustomerNotes", New Object() {AppendCustomerNotesRequest})
        ' Cast to AppendCustomerNotesResponse; a mismatch raises InvalidCastException.
        Return CType(results(0),AppendCustomerNotesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AppendCustomerNotesAsync(ByVal AppendCustomerNotesRequest As AppendCustomerNotesRequest)
        ' Passes Nothing so the completion carries no token.
        Me.AppendCustomerNotesAsync(AppendCustomerNotesRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AppendCustomerNotesAsync(ByVal AppendCustomerNotesRequest As AppendCustomerNotesRequest, ByVal userState As Object)
        ' Reuses the delegate across AppendCustomerNotes calls.
        If (Me.AppendCustomerNotesOperationCompleted Is Nothing) Then
            Me.AppendCustomerNotesOperationCompleted = AddressOf Me.OnAppendCustomerNotesOperationCompleted
        End If
        ' The userState passed here identifies this call in CancelAsync and in the completion
        ' event.
        Me.InvokeAsync("AppendCustomerNotes", New Object() {AppendCustomerNotesRequest}, Me.AppendCustomerNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the AppendCustomerNotes exchange ends.
    ''' </summary>
    Private Sub OnAppendCustomerNotesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AppendCustomerNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised only if some handler is attached, as checked just above.
            RaiseEvent AppendCustomerNotesCompleted(Me, New AppendCustomerNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AuthenticateCustomer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AuthenticateCustomer(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal AuthenticateCustomerRequest As AuthenticateCustomerRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> AuthenticateCustomerResponse
        ' The ApiAuthenticationValue header is sent here as on every other call; the
        ' AuthenticateCustomerRequest body is a separate part of the same message.
        Dim results() As Object = Me.Invoke("AuthenticateCustomer", New Object() {AuthenticateCustomerRequest})
        ' Returns the server's verdict as an AuthenticateCustomerResponse; what it contains is
        ' defined by that type, not by this method.
        Return CType(results(0),AuthenticateCustomerResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AuthenticateCustomerAsync(ByVal AuthenticateCustomerRequest As AuthenticateCustomerRequest)
        ' Forwards with no token.
        Me.AuthenticateCustomerAsync(AuthenticateCustomerRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AuthenticateCustomerAsync(ByVal AuthenticateCustomerRequest As AuthenticateCustomerRequest, ByVal userState As Object)
        ' Same lazy-initialisation guard for the AuthenticateCustomer delegate.
        If (Me.AuthenticateCustomerOperationCompleted Is Nothing) Then
            Me.AuthenticateCustomerOperationCompleted = AddressOf Me.OnAuthenticateCustomerOperationCompleted
        End If
        ' Nonblocking; the outcome arrives via AuthenticateCustomerCompleted.
        Me.InvokeAsync("AuthenticateCustomer", New Object() {AuthenticateCustomerRequest}, Me.AuthenticateCustomerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called on the captured synchronization context.
    ''' </summary>
    Private Sub OnAuthenticateCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed exchange still raises this event, with Error set.
            RaiseEvent AuthenticateCustomerCompleted(Me, New AuthenticateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/AuthenticateUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function AuthenticateUser(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal AuthenticateUserRequest As AuthenticateUserRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> AuthenticateUserResponse
        ' Synchronous AuthenticateUser round trip; it blocks until the reply or an exception.
        Dim results() As Object = Me.Invoke("AuthenticateUser", New Object() {AuthenticateUserRequest})
        ' The single result element is cast to AuthenticateUserResponse.
        Return CType(results(0),AuthenticateUserResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AuthenticateUserAsync(ByVal AuthenticateUserRequest As AuthenticateUserRequest)
        ' Convenience overload with no caller token.
        Me.AuthenticateUserAsync(AuthenticateUserRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AuthenticateUserAsync(ByVal AuthenticateUserRequest As AuthenticateUserRequest, ByVal userState As Object)
        ' Builds the AuthenticateUser callback only once per instance.
        If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
            Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
        End If
        ' Queues the request and returns immediately.
        Me.InvokeAsync("AuthenticateUser", New Object() {AuthenticateUserRequest}, Me.AuthenticateUserOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles every async AuthenticateUser completion.
    ''' </summary>
    Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the typed arguments built from the base class's completion data.
            RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChangeOrderStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChangeOrderStatus(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal ChangeOrderStatusRequest As ChangeOrderStatusRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ChangeOrderStatusResponse
        ' Changes one order's status per call; several orders are handled by
        ' ChangeOrderStatusBatch below.
        Dim results() As Object = Me.Invoke("ChangeOrderStatus", New Object() {ChangeOrderStatusRequest})
        ' Returns the ChangeOrderStatusResponse taken from element 0.
        Return CType(results(0),ChangeOrderStatusResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChangeOrderStatusAsync(ByVal ChangeOrderStatusRequest As ChangeOrderStatusRequest)
        ' Starts ChangeOrderStatus without a token.
        Me.ChangeOrderStatusAsync(ChangeOrderStatusRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeOrderStatusAsync(ByVal ChangeOrderStatusRequest As ChangeOrderStatusRequest, ByVal userState As Object)
        ' Lazy delegate guard for ChangeOrderStatus.
        If (Me.ChangeOrderStatusOperationCompleted Is Nothing) Then
            Me.ChangeOrderStatusOperationCompleted = AddressOf Me.OnChangeOrderStatusOperationCompleted
        End If
        ' Completion goes through OnChangeOrderStatusOperationCompleted.
        Me.InvokeAsync("ChangeOrderStatus", New Object() {ChangeOrderStatusRequest}, Me.ChangeOrderStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ChangeOrderStatusCompleted when subscribers exist.
    ''' </summary>
    Private Sub OnChangeOrderStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeOrderStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is set when CancelAsync was called with a matching userState.
            RaiseEvent ChangeOrderStatusCompleted(Me, New ChangeOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChangeOrderStatusBatch", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChangeOrderStatusBatch(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal ChangeOrderStatusBatchRequest As ChangeOrderStatusBatchRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ChangeOrderStatusBatchResponse
        ' The whole batch travels as one request in a single round trip, so a transport failure
        ' affects the entire batch at once.
        Dim results() As Object = Me.Invoke("ChangeOrderStatusBatch", New Object() {ChangeOrderStatusBatchRequest})
        ' One ChangeOrderStatusBatchResponse comes back for the whole batch.
        Return CType(results(0),ChangeOrderStatusBatchResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChangeOrderStatusBatchAsync(ByVal ChangeOrderStatusBatchRequest As ChangeOrderStatusBatchRequest)
        ' Forwards with Nothing as userState.
        Me.ChangeOrderStatusBatchAsync(ChangeOrderStatusBatchRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeOrderStatusBatchAsync(ByVal ChangeOrderStatusBatchRequest As ChangeOrderStatusBatchRequest, ByVal userState As Object)
        ' The batch operation keeps its own delegate field, separate from ChangeOrderStatus.
        If (Me.ChangeOrderStatusBatchOperationCompleted Is Nothing) Then
            Me.ChangeOrderStatusBatchOperationCompleted = AddressOf Me.OnChangeOrderStatusBatchOperationCompleted
        End If
        ' The batch is queued as a single asynchronous call.
        Me.InvokeAsync("ChangeOrderStatusBatch", New Object() {ChangeOrderStatusBatchRequest}, Me.ChangeOrderStatusBatchOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per async batch call, not once per order in it.
    ''' </summary>
    Private Sub OnChangeOrderStatusBatchOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeOrderStatusBatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The batch result reaches handlers only through Results, unchanged.
            RaiseEvent ChangeOrderStatusBatchCompleted(Me, New ChangeOrderStatusBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/ChargeGroupOrderCreditCardToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ChargeGroupOrderCreditCardToken(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ByVal ChargeGroupOrderCreditCardTokenRequest As ChargeGroupOrderCreditCardTokenRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://api.exigo.com/")> ChargeGroupOrderCreditCardTokenResponse
        ' Sends the ChargeGroupOrderCreditCardTokenRequest with the authentication header and
        ' blocks until the reply arrives.
        Dim results() As Object = Me.Invoke("ChargeGroupOrderCreditCardToken", New Object() {ChargeGroupOrderCreditCardTokenRequest})
        ' The reply's single element is cast to ChargeGroupOrderCreditCardTokenResponse.
        Return CType(results(0),ChargeGroupOrderCreditCardTokenResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChargeGroupOrderCreditCardTokenAsync(ByVal ChargeGroupOrderCreditCardTokenRequest As ChargeGroupOrderCreditCardTokenRequest)
        ' Starts the charge asynchronously without a caller token.
        Me.ChargeGroupOrderCreditCardTokenAsync(ChargeGroupOrderCreditCardTokenRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChargeGroupOrderCreditCardTokenAsync(ByVal ChargeGroupOrderCreditCardTokenRequest As ChargeGroupOrderCreditCardTokenRequest, ByVal userState As Object)
        ' The delegate points at OnChargeGroupOrderCreditCardTokenOperationCompleted, which is
        ' referenced here but defined outside the members shown.
        If (Me.ChargeGroupOrderCreditCardTokenOperationCompleted Is Nothing) Then
            Me.ChargeGroupOrderCreditCardTokenOperationCompleted = AddressOf Me.OnChargeGroupOrderCreditCardTokenOperationCompleted
        End If
        ' Queues the charge; its outcome and any error arrive later through the completion
        ' handler.
        Me.InvokeAsync("ChargeGroupOrderCreditCardToken", New Object() {ChargeGroupOrderCreditCardTokenRequest}, Me.ChargeGroupOrderCreditCardTokenOperationCompleted, userState)
    End Sub
    
End Class
