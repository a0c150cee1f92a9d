' Event-argument classes for the completion of asynchronous calls. Each class pairs the base
' class's outcome (Error, Cancelled, UserState) with a raw object array whose element 0 holds the
' call's response. Code in the same assembly builds an instance from the finished call, passing
' the results array, any exception, the cancel flag and the caller's state object. A handler then
' reads Result. Result first lets the base class throw if the call failed or was cancelled, and
' only then casts element 0 to the typed response. A handler that reads Result before checking
' Error or Cancelled must therefore be ready to catch.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Carries the outcome of an asynchronous payout creation. DebuggerStepThrough makes the debugger
''' step over these members. DesignerCategory "code" makes the designer open the class as code
''' rather than as a component surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePayoutCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values of the call, held exactly as the constructor received them. The array is
    ''' not copied, so later changes to the caller's array show through Result. Result reads only
    ''' index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to the same assembly, so handlers elsewhere only receive
    ''' instances. A null exception and cancelled = False mark a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, cancel flag and user state. Those three values decide
        ' whether RaiseExceptionIfNecessary throws later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The typed response, re-checked on every read and not cached. With a one-element array
    ''' holding a CreatePayoutResponse and no error, it returns that object. With Error set, it
    ''' throws before touching the array.
    ''' </summary>
    Public ReadOnly Property Result() As CreatePayoutResponse
        Get
            ' Throws a TargetInvocationException wrapping Error when the call failed, or an
            ' InvalidOperationException when it was cancelled. Either way the array below is never
            ' indexed.
            Me.RaiseExceptionIfNecessary
            ' CType on a reference type yields Nothing when element 0 is Nothing, and an
            ' InvalidCastException when it holds some other type. A null array fails here with a
            ' NullReferenceException, and an empty one with an IndexOutOfRangeException.
            Return CType(Me.results(0),CreatePayoutResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for an asynchronous point-transaction creation. It follows the same
''' check-then-cast pattern as the payout class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePointTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' UserState (passed on as userState) lets a handler tell apart several concurrent calls that
    ''' share one completion event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreatePointTransactionResponse
        Get
            ' Reading Result on a failed call rethrows, so a handler that only wants to log the
            ' failure should read Error instead.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreatePointTransactionResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for an asynchronous vendor-bill creation. Result yields a
''' CreateVendorBillResponse taken from element 0 of the results array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateVendorBillCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array is stored by reference here. The caller should not reuse or clear it after
    ''' raising the event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreateVendorBillResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the only slot read. Any further elements in the array stay unreachable
            ' through this class.
            Return CType(Me.results(0),CreateVendorBillResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for an asynchronous warehouse creation, exposing a CreateWarehouseResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateWarehouseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreateWarehouseResponse
        Get
            ' The guard runs before the cast, so a cancelled call surfaces as
            ' InvalidOperationException rather than as a null or cast failure.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateWarehouseResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for creating a web category. The typed response comes from element 0 of the
''' stored array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateWebCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing, without throwing, when the call succeeded but element 0 is Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As CreateWebCategoryResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateWebCategoryResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a calendar item. Result is typed as DeleteCalendarItemResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCalendarItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' exception and cancelled go to the base class, and only results stays in this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteCalendarItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteCalendarItemResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a customer contact. It uses the same guard-then-cast read as the
''' classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCustomerContactCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteCustomerContactResponse
        Get
            ' Base-class check. Error and Cancelled themselves can be read without triggering this
            ' throw.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteCustomerContactResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting extended customer data. Result casts element 0 to
''' DeleteCustomerExtendedResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCustomerExtendedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteCustomerExtendedResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A mismatched element type, for example a response object of another operation, fails
            ' here with InvalidCastException.
            Return CType(Me.results(0),DeleteCustomerExtendedResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a customer file folder. Result yields a
''' DeleteCustomerFileFolderResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCustomerFileFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteCustomerFileFolderResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteCustomerFileFolderResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a customer lead. The typed response sits at index 0 of the results
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCustomerLeadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteCustomerLeadResponse
        Get
            ' Runs on every read of Result, so repeated reads on a failed call throw each time.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteCustomerLeadResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a customer wall item. Result is DeleteCustomerWallItemResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCustomerWallItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteCustomerWallItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteCustomerWallItemResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting an email. Result is read through the same guarded cast of element
''' 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as DeleteEmailResponse. An element 0 of any other type fails the cast below.
    ''' </summary>
    Public ReadOnly Property Result() As DeleteEmailResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteEmailResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting an email template. Result is DeleteEmailTemplateResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteEmailTemplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteEmailTemplateResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteEmailTemplateResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting an extended-database entity. Unlike the class name, Result is typed
''' as DeleteEntityResponse, so callers cast and bind to that type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteExtendedDbEntityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteEntityResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a DeleteEntityResponse, not a type named after this class.
            Return CType(Me.results(0),DeleteEntityResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting an extended-database schema. Result is typed as
''' DeleteSchemaResponse, which differs from the class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteExtendedDbSchemaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteSchemaResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A DeleteSchemaResponse is expected at index 0. Other types throw
            ' InvalidCastException.
            Return CType(Me.results(0),DeleteSchemaResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a mail folder. Result yields a DeleteMailFolderResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMailFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteMailFolderResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteMailFolderResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting an order detail line. Result is DeleteOrderDetailResponse from
''' element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteOrderDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteOrderDetailResponse
        Get
            ' When both an error and the cancel flag are set, the base check's own ordering
            ' decides which exception a handler sees.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteOrderDetailResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for removing a product from a category. Result is
''' DeleteProductFromCategoryResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteProductFromCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteProductFromCategoryResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteProductFromCategoryResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a qualification override. Result is
''' DeleteQualificationOverrideResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteQualificationOverrideCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteQualificationOverrideResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteQualificationOverrideResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a web category, the counterpart of the creation class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteWebCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteWebCategoryResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteWebCategoryResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for dequeuing customer events. Result is a DequeueCustomerEventsResponse taken
''' from element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DequeueCustomerEventsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result hands back whatever response object the call produced, as stored, with no copying or
    ''' filtering.
    ''' </summary>
    Public ReadOnly Property Result() As DequeueCustomerEventsResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DequeueCustomerEventsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for emptying a mail folder. Result is EmptyMailFolderResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EmptyMailFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As EmptyMailFolderResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),EmptyMailFolderResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for ensuring mail folders exist. Result is EnsureMailFoldersResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EnsureMailFoldersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As EnsureMailFoldersResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),EnsureMailFoldersResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for firing a responder. Result is FireResponderResponse from element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FireResponderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As FireResponderResponse
        Get
            ' Throws instead of returning when the call did not complete normally.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),FireResponderResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a resource-set group. Result is DeleteResourceSetGroupResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteResourceSetGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteResourceSetGroupResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteResourceSetGroupResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a resource-set group. Result is UpdateResourceSetGroupResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateResourceSetGroupResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateResourceSetGroupResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for creating a resource-set environment. Result is
''' CreateResourceSetEnvironmentResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetEnvironmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreateResourceSetEnvironmentResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetEnvironmentResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for listing resource-set environments. The whole list response sits in element 0
''' as one GetResourceSetEnvironmentsResponse object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResourceSetEnvironmentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetResourceSetEnvironmentsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A single cast of element 0. Any items inside the response are reached through that
            ' object, not through further array slots.
            Return CType(Me.results(0),GetResourceSetEnvironmentsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a resource-set environment. Result is
''' DeleteResourceSetEnvironmentResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteResourceSetEnvironmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteResourceSetEnvironmentResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteResourceSetEnvironmentResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a resource-set environment. Result is
''' UpdateResourceSetEnvironmentResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetEnvironmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateResourceSetEnvironmentResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateResourceSetEnvironmentResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a bill. Result is UpdateBillResponse from element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateBillCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateBillResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateBillResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a resource-set check-in. Result is ResourceSetCheckInResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResourceSetCheckInCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ResourceSetCheckInResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ResourceSetCheckInResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fetching resource-set subscription updates. Result is
''' GetResourceSetSubscriptionUpdatesResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResourceSetSubscriptionUpdatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetResourceSetSubscriptionUpdatesResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetResourceSetSubscriptionUpdatesResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fetching resource-set cultures. Result is GetResourceSetCulturesResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResourceSetCulturesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetResourceSetCulturesResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetResourceSetCulturesResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fetching resource-set items. Result is GetResourceSetItemsResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResourceSetItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetResourceSetItemsResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetResourceSetItemsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for creating a resource set. Result is CreateResourceSetResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreateResourceSetResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for retiring a resource set. Result is RetireResourceSetResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RetireResourceSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RetireResourceSetResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RetireResourceSetResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a resource set. Result is UpdateResourceSetResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateResourceSetResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateResourceSetResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for listing resource sets. Result is GetResourceSetsResponse from element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResourceSetsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetResourceSetsResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetResourceSetsResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for creating a release. Result is CreateReleaseResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateReleaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CreateReleaseResponse
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateReleaseResponse)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a release. Result is DeleteReleaseResponse, read through the same
''' guard-then-cast as every class here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteReleaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeleteReleaseResponse
        Get
            ' After this check passes, the cast below fails only on a null or empty array or a
            ' mistyped element 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeleteReleaseResponse)
        End Get
    End Property
End Class
