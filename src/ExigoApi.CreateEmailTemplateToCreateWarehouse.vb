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
    ''' Completion callback for the CreateEmail asynchronous call. The base class posts it after
    ''' InvokeAsync finishes, on the synchronization context captured when the call started. It does
    ''' nothing when no CreateEmailCompleted handler is attached, so the response and any error are
    ''' then dropped.
    ''' </summary>
    Private Sub OnCreateEmailOperationCompleted(ByVal arg As Object)
        ' CreateEmailCompletedEvent is the hidden backing field Visual Basic creates for the
        ' CreateEmailCompleted event. Testing it for Nothing skips building the event arguments
        ' when there are no subscribers.
        If (Not (Me.CreateEmailCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, so this
            ' direct cast matches what the base class supplies. On success its Results array holds
            ' the deserialized response at index 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Failures do not throw here: a SOAP fault or network error travels in Error, and
            ' Cancelled is set when CancelAsync stopped the call. Subscribers should check both
            ' before reading the result.
            RaiseEvent CreateEmailCompleted(Me, New CreateEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SoapHeader attribute makes the base class serialize the ApiAuthenticationValue member as
    ''' a SOAP header on this call. The SoapDocumentMethod attribute fixes the SOAPAction URI,
    ''' literal encoding and Bare style, so the request object itself becomes the body element
    ''' instead of being wrapped in an operation element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateEmailTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateEmailTemplate(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateEmailTemplateRequest As CreateEmailTemplateRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateEmailTemplateResponse
        ' Invoke blocks until the reply arrives and finds this method's SOAP metadata by the name
        ' string, so the string must match the method name exactly. A SOAP fault surfaces as a
        ' SoapException and an HTTP or network failure as a WebException.
        Dim results() As Object = Me.Invoke("CreateEmailTemplate", New Object() {CreateEmailTemplateRequest})
        ' Results holds one entry per return value, and this operation has exactly one, so
        ' CreateEmailTemplate(req) gets results = {response} and returns element 0. With Option
        ' Strict Off, CType is checked only at run time.
        Return CType(results(0),CreateEmailTemplateResponse)
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state, so the only way to see the outcome is the
    ''' CreateEmailTemplateCompleted event.
    ''' </summary>
    Public Overloads Sub CreateEmailTemplateAsync(ByVal CreateEmailTemplateRequest As CreateEmailTemplateRequest)
        Me.CreateEmailTemplateAsync(CreateEmailTemplateRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back unchanged in the completed event so callers can tell concurrent calls
    ''' apart. The base class also keys CancelAsync on it, so a non-Nothing state still in use by a
    ''' running call cannot be reused for another.
    ''' </summary>
    Public Overloads Sub CreateEmailTemplateAsync(ByVal CreateEmailTemplateRequest As CreateEmailTemplateRequest, ByVal userState As Object)
        ' The delegate is created on the first async call and reused afterwards. For example, the
        ' first CreateEmailTemplateAsync sets the field, and a second call finds it set and skips
        ' the assignment.
        If (Me.CreateEmailTemplateOperationCompleted Is Nothing) Then
            Me.CreateEmailTemplateOperationCompleted = AddressOf Me.OnCreateEmailTemplateOperationCompleted
        End If
        ' InvokeAsync returns at once; serialization, sending and reading the reply happen off the
        ' calling thread, and the stored delegate receives the outcome.
        Me.InvokeAsync("CreateEmailTemplate", New Object() {CreateEmailTemplateRequest}, Me.CreateEmailTemplateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per CreateEmailTemplateAsync call when the request ends, whether it succeeded,
    ''' failed or was cancelled; arg carries whichever outcome occurred.
    ''' </summary>
    Private Sub OnCreateEmailTemplateOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateEmailTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed to the event arguments; the response, when there
            ' is one, sits at index 0 of it.
            RaiseEvent CreateEmailTemplateCompleted(Me, New CreateEmailTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateExpectedBankWire", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateExpectedBankWire(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateExpectedBankWireRequest As CreateExpectedBankWireRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateExpectedBankWireResponse
        ' The "CreateExpectedBankWire" string must stay identical to the method name, because
        ' Invoke locates the attributes above by it.
        Dim results() As Object = Me.Invoke("CreateExpectedBankWire", New Object() {CreateExpectedBankWireRequest})
        ' Only a CreateExpectedBankWireResponse is valid at index 0; any other type would make
        ' this cast throw InvalidCastException at run time.
        Return CType(results(0),CreateExpectedBankWireResponse)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state, so completions from several of
    ''' these calls cannot be told apart by state.
    ''' </summary>
    Public Overloads Sub CreateExpectedBankWireAsync(ByVal CreateExpectedBankWireRequest As CreateExpectedBankWireRequest)
        Me.CreateExpectedBankWireAsync(CreateExpectedBankWireRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy setup as the other async starters. The CreateExpectedBankWireOperationCompleted
    ''' field is shared by every call on this instance.
    ''' </summary>
    Public Overloads Sub CreateExpectedBankWireAsync(ByVal CreateExpectedBankWireRequest As CreateExpectedBankWireRequest, ByVal userState As Object)
        If (Me.CreateExpectedBankWireOperationCompleted Is Nothing) Then
            Me.CreateExpectedBankWireOperationCompleted = AddressOf Me.OnCreateExpectedBankWireOperationCompleted
        End If
        ' The request array has one element, matching the single Bare parameter of the synchronous
        ' function, so both paths put the same body on the wire.
        Me.InvokeAsync("CreateExpectedBankWire", New Object() {CreateExpectedBankWireRequest}, Me.CreateExpectedBankWireOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class callback to the public CreateExpectedBankWireCompleted event.
    ''' </summary>
    Private Sub OnCreateExpectedBankWireOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateExpectedBankWireCompletedEvent) Is Nothing) Then
            ' The cast cannot be skipped, because the callback parameter is typed Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateExpectedBankWireCompleted(Me, New CreateExpectedBankWireCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateExpectedPayment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateExpectedPayment(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateExpectedPaymentRequest As CreateExpectedPaymentRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateExpectedPaymentResponse
        ' The call honors the base class Timeout property; with its default of 100000 ms, a server
        ' that never answers makes this line throw a WebException after 100 seconds.
        Dim results() As Object = Me.Invoke("CreateExpectedPayment", New Object() {CreateExpectedPaymentRequest})
        ' Returns whatever the server deserialized into element 0. A reply whose body is empty can
        ' leave Nothing there, and CType then simply returns Nothing.
        Return CType(results(0),CreateExpectedPaymentResponse)
    End Function
    
    ''' <summary>
    ''' Forwards with no user state and returns before the server has answered.
    ''' </summary>
    Public Overloads Sub CreateExpectedPaymentAsync(ByVal CreateExpectedPaymentRequest As CreateExpectedPaymentRequest)
        Me.CreateExpectedPaymentAsync(CreateExpectedPaymentRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Because the callback field is checked before use, the first call pays for creating it and
    ''' later ones reuse it.
    ''' </summary>
    Public Overloads Sub CreateExpectedPaymentAsync(ByVal CreateExpectedPaymentRequest As CreateExpectedPaymentRequest, ByVal userState As Object)
        If (Me.CreateExpectedPaymentOperationCompleted Is Nothing) Then
            Me.CreateExpectedPaymentOperationCompleted = AddressOf Me.OnCreateExpectedPaymentOperationCompleted
        End If
        ' The operation name string here must match the synchronous method's name, since
        ' InvokeAsync looks up the same SOAP metadata by it.
        Me.InvokeAsync("CreateExpectedPayment", New Object() {CreateExpectedPaymentRequest}, Me.CreateExpectedPaymentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateExpectedPaymentCompleted only if a handler is attached, after copying the four
    ''' outcome values into the typed event arguments.
    ''' </summary>
    Private Sub OnCreateExpectedPaymentOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateExpectedPaymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateExpectedPaymentCompleted(Me, New CreateExpectedPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation is CreateExtendedDbEntity, but its request and response types are
    ''' CreateEntityRequest and CreateEntityResponse. The action URI and the Invoke string select
    ''' the server operation, not the type names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateExtendedDbEntity", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateExtendedDbEntity(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateEntityRequest As CreateEntityRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateEntityResponse
        ' The array passed to Invoke becomes the SOAP body in order; one element means one body
        ' element named CreateEntityRequest.
        Dim results() As Object = Me.Invoke("CreateExtendedDbEntity", New Object() {CreateEntityRequest})
        ' Casts the first and only result to CreateEntityResponse.
        Return CType(results(0),CreateEntityResponse)
    End Function
    
    ''' <summary>
    ''' Starts CreateExtendedDbEntity asynchronously with Nothing as state.
    ''' </summary>
    Public Overloads Sub CreateExtendedDbEntityAsync(ByVal CreateEntityRequest As CreateEntityRequest)
        Me.CreateExtendedDbEntityAsync(CreateEntityRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Stores OnCreateExtendedDbEntityOperationCompleted once, then hands it to InvokeAsync along
    ''' with the caller's state.
    ''' </summary>
    Public Overloads Sub CreateExtendedDbEntityAsync(ByVal CreateEntityRequest As CreateEntityRequest, ByVal userState As Object)
        If (Me.CreateExtendedDbEntityOperationCompleted Is Nothing) Then
            Me.CreateExtendedDbEntityOperationCompleted = AddressOf Me.OnCreateExtendedDbEntityOperationCompleted
        End If
        ' The callback is invoked once, when the request completes, fails or is cancelled.
        Me.InvokeAsync("CreateExtendedDbEntity", New Object() {CreateEntityRequest}, Me.CreateExtendedDbEntityOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the generic completion into CreateExtendedDbEntityCompleted.
    ''' </summary>
    Private Sub OnCreateExtendedDbEntityOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateExtendedDbEntityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateExtendedDbEntityCompleted(Me, New CreateExtendedDbEntityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The parameter and its type are spelled CreateExtendedDbSchemeRequest, while the method and
    ''' response use Schema. Because Bare style names the body element after the parameter, that
    ''' spelling is part of the wire format and must be kept as it stands.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateExtendedDbSchema", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateExtendedDbSchema(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateExtendedDbSchemeRequest As CreateExtendedDbSchemeRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateExtendedDbSchemaResponse
        ' Sends the scheme request under the CreateExtendedDbSchema action and blocks for the
        ' reply.
        Dim results() As Object = Me.Invoke("CreateExtendedDbSchema", New Object() {CreateExtendedDbSchemeRequest})
        ' The reply is read as CreateExtendedDbSchemaResponse, the Schema spelling, unlike the
        ' request.
        Return CType(results(0),CreateExtendedDbSchemaResponse)
    End Function
    
    Public Overloads Sub CreateExtendedDbSchemaAsync(ByVal CreateExtendedDbSchemeRequest As CreateExtendedDbSchemeRequest)
        Me.CreateExtendedDbSchemaAsync(CreateExtendedDbSchemeRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is echoed in CreateExtendedDbSchemaCompleted; pass a distinct object per call when
    ''' several may run at once.
    ''' </summary>
    Public Overloads Sub CreateExtendedDbSchemaAsync(ByVal CreateExtendedDbSchemeRequest As CreateExtendedDbSchemeRequest, ByVal userState As Object)
        If (Me.CreateExtendedDbSchemaOperationCompleted Is Nothing) Then
            Me.CreateExtendedDbSchemaOperationCompleted = AddressOf Me.OnCreateExtendedDbSchemaOperationCompleted
        End If
        ' Returns immediately; the result arrives only through
        ' OnCreateExtendedDbSchemaOperationCompleted.
        Me.InvokeAsync("CreateExtendedDbSchema", New Object() {CreateExtendedDbSchemeRequest}, Me.CreateExtendedDbSchemaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' If nothing is subscribed to CreateExtendedDbSchemaCompleted, the outcome of the call is
    ''' discarded here.
    ''' </summary>
    Private Sub OnCreateExtendedDbSchemaOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateExtendedDbSchemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateExtendedDbSchemaCompleted(Me, New CreateExtendedDbSchemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateGuest", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateGuest(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateGuestRequest As CreateGuestRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateGuestResponse
        ' Blocking round trip; the calling thread waits for the whole request and response.
        Dim results() As Object = Me.Invoke("CreateGuest", New Object() {CreateGuestRequest})
        ' Element 0 is the deserialized CreateGuestResponse.
        Return CType(results(0),CreateGuestResponse)
    End Function
    
    Public Overloads Sub CreateGuestAsync(ByVal CreateGuestRequest As CreateGuestRequest)
        Me.CreateGuestAsync(CreateGuestRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The first call assigns CreateGuestOperationCompleted and later calls reuse it.
    ''' </summary>
    Public Overloads Sub CreateGuestAsync(ByVal CreateGuestRequest As CreateGuestRequest, ByVal userState As Object)
        If (Me.CreateGuestOperationCompleted Is Nothing) Then
            Me.CreateGuestOperationCompleted = AddressOf Me.OnCreateGuestOperationCompleted
        End If
        ' The caller's userState is the fourth argument, so it appears again as UserState in the
        ' completion.
        Me.InvokeAsync("CreateGuest", New Object() {CreateGuestRequest}, Me.CreateGuestOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Copies Results, Error, Cancelled and UserState into CreateGuestCompletedEventArgs for
    ''' subscribers.
    ''' </summary>
    Private Sub OnCreateGuestOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateGuestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateGuestCompleted(Me, New CreateGuestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateItem", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateItem(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateItemRequest As CreateItemRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateItemResponse
        ' Trace: CreateItem(req) calls Invoke("CreateItem", {req}), which gets back a one-element
        ' array holding the response.
        Dim results() As Object = Me.Invoke("CreateItem", New Object() {CreateItemRequest})
        ' That single element is cast and returned to the caller.
        Return CType(results(0),CreateItemResponse)
    End Function
    
    Public Overloads Sub CreateItemAsync(ByVal CreateItemRequest As CreateItemRequest)
        Me.CreateItemAsync(CreateItemRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily wires OnCreateItemOperationCompleted before the first asynchronous CreateItem.
    ''' </summary>
    Public Overloads Sub CreateItemAsync(ByVal CreateItemRequest As CreateItemRequest, ByVal userState As Object)
        If (Me.CreateItemOperationCompleted Is Nothing) Then
            Me.CreateItemOperationCompleted = AddressOf Me.OnCreateItemOperationCompleted
        End If
        Me.InvokeAsync("CreateItem", New Object() {CreateItemRequest}, Me.CreateItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for every finished CreateItemAsync call; a failed call still arrives here, with Error
    ''' set.
    ''' </summary>
    Private Sub OnCreateItemOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateItemCompleted(Me, New CreateItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateMailFolder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateMailFolder(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateMailFolderRequest As CreateMailFolderRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateMailFolderResponse
        ' Exceptions from the server or network propagate from here to the caller unchanged.
        Dim results() As Object = Me.Invoke("CreateMailFolder", New Object() {CreateMailFolderRequest})
        ' Converts the first result to CreateMailFolderResponse.
        Return CType(results(0),CreateMailFolderResponse)
    End Function
    
    Public Overloads Sub CreateMailFolderAsync(ByVal CreateMailFolderRequest As CreateMailFolderRequest)
        Me.CreateMailFolderAsync(CreateMailFolderRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is assigned only while it is Nothing, so one callback instance serves
    ''' every CreateMailFolderAsync call.
    ''' </summary>
    Public Overloads Sub CreateMailFolderAsync(ByVal CreateMailFolderRequest As CreateMailFolderRequest, ByVal userState As Object)
        If (Me.CreateMailFolderOperationCompleted Is Nothing) Then
            Me.CreateMailFolderOperationCompleted = AddressOf Me.OnCreateMailFolderOperationCompleted
        End If
        Me.InvokeAsync("CreateMailFolder", New Object() {CreateMailFolderRequest}, Me.CreateMailFolderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateMailFolderCompleted when at least one handler is attached.
    ''' </summary>
    Private Sub OnCreateMailFolderOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateMailFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateMailFolderCompleted(Me, New CreateMailFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateOrderDetail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateOrderDetail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateOrderDetailRequest As CreateOrderDetailRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateOrderDetailResponse
        ' Sends CreateOrderDetailRequest as the only body element and waits.
        Dim results() As Object = Me.Invoke("CreateOrderDetail", New Object() {CreateOrderDetailRequest})
        ' Returns the typed CreateOrderDetailResponse from the first result slot.
        Return CType(results(0),CreateOrderDetailResponse)
    End Function
    
    Public Overloads Sub CreateOrderDetailAsync(ByVal CreateOrderDetailRequest As CreateOrderDetailRequest)
        Me.CreateOrderDetailAsync(CreateOrderDetailRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate pattern, using the CreateOrderDetailOperationCompleted field.
    ''' </summary>
    Public Overloads Sub CreateOrderDetailAsync(ByVal CreateOrderDetailRequest As CreateOrderDetailRequest, ByVal userState As Object)
        If (Me.CreateOrderDetailOperationCompleted Is Nothing) Then
            Me.CreateOrderDetailOperationCompleted = AddressOf Me.OnCreateOrderDetailOperationCompleted
        End If
        Me.InvokeAsync("CreateOrderDetail", New Object() {CreateOrderDetailRequest}, Me.CreateOrderDetailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the outcome of CreateOrderDetailAsync to CreateOrderDetailCompleted subscribers.
    ''' </summary>
    Private Sub OnCreateOrderDetailOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateOrderDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateOrderDetailCompleted(Me, New CreateOrderDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateOrderImport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateOrderImport(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateOrderImportRequest As CreateOrderImportRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateOrderImportResponse
        ' A synchronous import request; nothing else happens on this instance's thread until it
        ' returns or throws.
        Dim results() As Object = Me.Invoke("CreateOrderImport", New Object() {CreateOrderImportRequest})
        Return CType(results(0),CreateOrderImportResponse)
    End Function
    
    Public Overloads Sub CreateOrderImportAsync(ByVal CreateOrderImportRequest As CreateOrderImportRequest)
        Me.CreateOrderImportAsync(CreateOrderImportRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state passed here is the object to give CancelAsync to stop this particular import
    ''' request.
    ''' </summary>
    Public Overloads Sub CreateOrderImportAsync(ByVal CreateOrderImportRequest As CreateOrderImportRequest, ByVal userState As Object)
        If (Me.CreateOrderImportOperationCompleted Is Nothing) Then
            Me.CreateOrderImportOperationCompleted = AddressOf Me.OnCreateOrderImportOperationCompleted
        End If
        Me.InvokeAsync("CreateOrderImport", New Object() {CreateOrderImportRequest}, Me.CreateOrderImportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' On cancellation, Cancelled is true in the arguments raised to CreateOrderImportCompleted.
    ''' </summary>
    Private Sub OnCreateOrderImportOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateOrderImportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateOrderImportCompleted(Me, New CreateOrderImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateParty", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateParty(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePartyRequest As CreatePartyRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePartyResponse
        ' The name string "CreateParty" ties this call to the attributes above.
        Dim results() As Object = Me.Invoke("CreateParty", New Object() {CreatePartyRequest})
        Return CType(results(0),CreatePartyResponse)
    End Function
    
    Public Overloads Sub CreatePartyAsync(ByVal CreatePartyRequest As CreatePartyRequest)
        Me.CreatePartyAsync(CreatePartyRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates OnCreatePartyOperationCompleted once, then starts the request.
    ''' </summary>
    Public Overloads Sub CreatePartyAsync(ByVal CreatePartyRequest As CreatePartyRequest, ByVal userState As Object)
        If (Me.CreatePartyOperationCompleted Is Nothing) Then
            Me.CreatePartyOperationCompleted = AddressOf Me.OnCreatePartyOperationCompleted
        End If
        Me.InvokeAsync("CreateParty", New Object() {CreatePartyRequest}, Me.CreatePartyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the finished CreateParty call into CreatePartyCompletedEventArgs.
    ''' </summary>
    Private Sub OnCreatePartyOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreatePartyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreatePartyCompleted(Me, New CreatePartyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePayout", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePayout(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePayoutRequest As CreatePayoutRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePayoutResponse
        ' Blocks until the payout request is answered or an exception is thrown.
        Dim results() As Object = Me.Invoke("CreatePayout", New Object() {CreatePayoutRequest})
        Return CType(results(0),CreatePayoutResponse)
    End Function
    
    Public Overloads Sub CreatePayoutAsync(ByVal CreatePayoutRequest As CreatePayoutRequest)
        Me.CreatePayoutAsync(CreatePayoutRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses CreatePayoutOperationCompleted after the first call has set it.
    ''' </summary>
    Public Overloads Sub CreatePayoutAsync(ByVal CreatePayoutRequest As CreatePayoutRequest, ByVal userState As Object)
        If (Me.CreatePayoutOperationCompleted Is Nothing) Then
            Me.CreatePayoutOperationCompleted = AddressOf Me.OnCreatePayoutOperationCompleted
        End If
        Me.InvokeAsync("CreatePayout", New Object() {CreatePayoutRequest}, Me.CreatePayoutOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreatePayoutCompleted; errors reach the handler through the Error property rather
    ''' than as exceptions.
    ''' </summary>
    Private Sub OnCreatePayoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreatePayoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreatePayoutCompleted(Me, New CreatePayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreatePointTransaction", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreatePointTransaction(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreatePointTransactionRequest As CreatePointTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreatePointTransactionResponse
        ' The request goes out as the only body element, named CreatePointTransactionRequest.
        Dim results() As Object = Me.Invoke("CreatePointTransaction", New Object() {CreatePointTransactionRequest})
        Return CType(results(0),CreatePointTransactionResponse)
    End Function
    
    Public Overloads Sub CreatePointTransactionAsync(ByVal CreatePointTransactionRequest As CreatePointTransactionRequest)
        Me.CreatePointTransactionAsync(CreatePointTransactionRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Echoes userState back through CreatePointTransactionCompleted.
    ''' </summary>
    Public Overloads Sub CreatePointTransactionAsync(ByVal CreatePointTransactionRequest As CreatePointTransactionRequest, ByVal userState As Object)
        If (Me.CreatePointTransactionOperationCompleted Is Nothing) Then
            Me.CreatePointTransactionOperationCompleted = AddressOf Me.OnCreatePointTransactionOperationCompleted
        End If
        Me.InvokeAsync("CreatePointTransaction", New Object() {CreatePointTransactionRequest}, Me.CreatePointTransactionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the point-transaction outcome to subscribers, if any.
    ''' </summary>
    Private Sub OnCreatePointTransactionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreatePointTransactionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreatePointTransactionCompleted(Me, New CreatePointTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateVendorBill", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateVendorBill(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateVendorBillRequest As CreateVendorBillRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateVendorBillResponse
        ' Blocks for the vendor bill reply.
        Dim results() As Object = Me.Invoke("CreateVendorBill", New Object() {CreateVendorBillRequest})
        Return CType(results(0),CreateVendorBillResponse)
    End Function
    
    Public Overloads Sub CreateVendorBillAsync(ByVal CreateVendorBillRequest As CreateVendorBillRequest)
        Me.CreateVendorBillAsync(CreateVendorBillRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily sets CreateVendorBillOperationCompleted, then starts the request.
    ''' </summary>
    Public Overloads Sub CreateVendorBillAsync(ByVal CreateVendorBillRequest As CreateVendorBillRequest, ByVal userState As Object)
        If (Me.CreateVendorBillOperationCompleted Is Nothing) Then
            Me.CreateVendorBillOperationCompleted = AddressOf Me.OnCreateVendorBillOperationCompleted
        End If
        Me.InvokeAsync("CreateVendorBill", New Object() {CreateVendorBillRequest}, Me.CreateVendorBillOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the completion to CreateVendorBillCompleted with the four outcome values.
    ''' </summary>
    Private Sub OnCreateVendorBillOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateVendorBillCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateVendorBillCompleted(Me, New CreateVendorBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("ApiAuthenticationValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.exigo.com/CreateWarehouse", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function CreateWarehouse(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> ByVal CreateWarehouseRequest As CreateWarehouseRequest) As <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://api.exigo.com/")> CreateWarehouseResponse
        ' Sends CreateWarehouseRequest and waits; a SOAP fault surfaces here as a SoapException.
        Dim results() As Object = Me.Invoke("CreateWarehouse", New Object() {CreateWarehouseRequest})
        ' Returns the CreateWarehouseResponse found at index 0 of the results.
        Return CType(results(0),CreateWarehouseResponse)
    End Function
    
End Class
