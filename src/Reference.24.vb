' Carries the outcome of each asynchronous web service call to the handler that receives it, with
' one completion-argument class per operation. Each class keeps the raw result array given to its
' Friend constructor and passes the error, the cancellation flag and the caller's user state to
' AsyncCompletedEventArgs. Its typed Result property first calls RaiseExceptionIfNecessary, so a
' failed or cancelled call surfaces as an exception instead of a value. Only after that check does
' it cast element zero of the stored array to the matching response type. A handler must therefore
' check Error and Cancelled before reading Result, or be ready to catch what it throws.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateExtendedDbEntityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the result array exactly as handed to the constructor. Result reads only element zero,
    ''' so any further elements are carried but never used here.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to be the first statement. The base keeps the
        ' error, the cancellation flag and the user state, and exposes them as Error, Cancelled
        ' and UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateEntityResponse
        Get
            ' Throws before any cast. When the call failed it throws a TargetInvocationException
            ' wrapping Error, and when it was cancelled it throws an InvalidOperationException;
            ' Error is checked first.
            Me.RaiseExceptionIfNecessary
            ' The element is cast to UpdateEntityResponse, not to a type sharing this class's
            ' prefix, so handlers must work with that response type.
            Return CType(Me.results(0),UpdateEntityResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateGuestCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly. Outside code can read instances but
    ''' cannot create them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is stored, not copied, so later changes to its first element by
        ' whoever holds the array show up in Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateGuestResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' With results holding one UpdateGuestResponse and no error, Result returns that
            ' object. With Nothing in slot zero, Result returns Nothing rather than throwing.
            Return CType(Me.results(0),UpdateGuestResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception, cancelled and userState arguments pass straight to the base. This class adds
    ''' nothing but the stored results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateItemResponse
        Get
            ' A handler that wants to avoid exceptions should test Error and Cancelled before
            ' reading Result, since this call rethrows on either.
            Me.RaiseExceptionIfNecessary
            ' If element zero holds an object of another type, the cast raises
            ' InvalidCastException. Option Strict Off does not loosen this, because CType is an
            ' explicit conversion.
            Return CType(Me.results(0),UpdateItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMailFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' If this array is Nothing, a failed or cancelled call still throws its completion exception
    ''' before the index is reached. A successful call with a Nothing array instead raises
    ''' NullReferenceException in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateMailFolderResponse
        Get
            ' A call that failed with a SoapException makes this line throw a
            ' TargetInvocationException whose InnerException is that SoapException.
            Me.RaiseExceptionIfNecessary
            ' Nothing is cached, so every read of Result repeats the check and the cast and gives
            ' the same answer each time.
            Return CType(Me.results(0),UpdateMailFolderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception parameter is what the base later reports as Error. Passing Nothing with
    ''' cancelled set to False marks a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateOrderResponse
        Get
            ' Cancellation is reported from this call as InvalidOperationException, so reading
            ' Result after a cancel never yields a response.
            Me.RaiseExceptionIfNecessary
            ' An empty results array makes this index throw IndexOutOfRangeException, because only
            ' the error and cancellation cases are guarded.
            Return CType(Me.results(0),UpdateOrderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateOrderDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as Object so the same storage shape fits every response type. The typing happens only
    ''' in the Result getter.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' This runs after the base constructor has recorded the completion state, so both are set
        ' before the constructor returns.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateOrderDetailResponse
        Get
            ' The guard must stay before the cast. If it moved after, a failed call would throw a
            ' cast or index error instead of reporting the real cause.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateOrderDetailResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdatePartyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object the caller supplied and comes back untouched through UserState.
    ''' A handler can use it to tell concurrent calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdatePartyResponse
        Get
            ' Reading Result from a handler while Error is set throws inside that handler. The
            ' handler must either catch TargetInvocationException or check Error first.
            Me.RaiseExceptionIfNecessary
            ' A successful completion with Nothing in slot zero returns Nothing here, so callers
            ' should still test the returned UpdatePartyResponse before using it.
            Return CType(Me.results(0),UpdatePartyResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateWebCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Me. is required here. Without it, both sides would name the parameter and the field
        ' would stay Nothing.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateWebCategoryResponse
        Get
            ' Once Error or Cancelled is set, there is no way to read a partial result through
            ' this property.
            Me.RaiseExceptionIfNecessary
            ' The cast checks the runtime type of slot zero against UpdateWebCategoryResponse. A
            ' derived type passes, while an unrelated one throws InvalidCastException.
            Return CType(Me.results(0),UpdateWebCategoryResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddPartyGuestsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' All four arguments are required and there is no overload, so a completion without a user
    ''' state passes Nothing for userState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' If cancelled is True and the exception is not Nothing, Result still throws the wrapped
        ' exception, because the base checks Error before Cancelled.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddPartyGuestsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' If results holds r, an AddPartyGuestsResponse, Result returns r. If results holds r
            ' followed by another element x, Result still returns r and ignores x.
            Return CType(Me.results(0),AddPartyGuestsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddProductsToCategoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Because the array is Private, a handler cannot reach it; Result is the only way to read its
    ''' contents.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing is accepted here without complaint. It only fails later, when a successful
        ' Result read indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddProductsToCategoryResponse
        Get
            ' RaiseExceptionIfNecessary is Protected in the base, which is why this typed property
            ' can call it and handlers cannot.
            Me.RaiseExceptionIfNecessary
            ' Slot zero is read afresh from the same array on each access, so two reads return the
            ' same element unless the array's holder replaced it in between.
            Return CType(Me.results(0),AddProductsToCategoryResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AdjustInventoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Nothing in this class changes the stored array after construction, so the completion state
    ''' is fixed once this returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AdjustInventoryResponse
        Get
            ' When Error is Nothing and Cancelled is False, this does nothing and the getter falls
            ' through to the cast.
            Me.RaiseExceptionIfNecessary
            ' If slot zero is Nothing, the cast of Nothing yields Nothing, so Result returns
            ' Nothing without error.
            Return CType(Me.results(0),AdjustInventoryResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AppendCustomerNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept as a general Object array so the constructor signature matches every sibling class in
    ''' this file.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AppendCustomerNotesResponse
        Get
            ' The thrown exception wraps the original, so the service's own message is found on
            ' InnerException, not on the outer exception.
            Me.RaiseExceptionIfNecessary
            ' Reaching this line means Error is Nothing and Cancelled is False. Any check that
            ' should run only on success belongs here.
            Return CType(Me.results(0),AppendCustomerNotesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthenticateCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The class is Public but the constructor is Friend, so the type can be used anywhere while
    ''' instances are created only inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AuthenticateCustomerResponse
        Get
            ' The class carries DebuggerStepThrough, so a debugger steps over this getter rather
            ' than into it.
            Me.RaiseExceptionIfNecessary
            ' Result is read-only, so handlers cannot replace the AuthenticateCustomerResponse
            ' held in slot zero through this class.
            Return CType(Me.results(0),AuthenticateCustomerResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthenticateUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once in the constructor and read only by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled is taken exactly as passed. This class does not infer cancellation from an
        ' empty or missing result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AuthenticateUserResponse
        Get
            ' Exceptions raised here come from the base class, so their types are the same for
            ' every response class in this file.
            Me.RaiseExceptionIfNecessary
            ' Slot zero must hold an AuthenticateUserResponse or Nothing; anything else throws
            ' InvalidCastException.
            Return CType(Me.results(0),AuthenticateUserResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChangeOrderStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array is not validated here. A malformed array is only detected when Result is
    ''' read after a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChangeOrderStatusResponse
        Get
            ' With Error = Nothing and Cancelled = True, this throws InvalidOperationException.
            ' With Error set and Cancelled = True, it throws TargetInvocationException instead.
            Me.RaiseExceptionIfNecessary
            ' The getter builds nothing new; it hands back whatever object already sits in slot
            ' zero.
            Return CType(Me.results(0),ChangeOrderStatusResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChangeOrderStatusBatchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Even the batch response arrives as the single object in slot zero, not spread across the
    ''' array's elements.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChangeOrderStatusBatchResponse
        Get
            ' There is only one Error value per instance, so at most one exception is raised for
            ' the whole call.
            Me.RaiseExceptionIfNecessary
            ' A wrong element type fails here with InvalidCastException rather than returning a
            ' partly filled ChangeOrderStatusBatchResponse.
            Return CType(Me.results(0),ChangeOrderStatusBatchResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeGroupOrderCreditCardTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is not inspected, so any object, including Nothing, is valid.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeGroupOrderCreditCardTokenResponse
        Get
            ' A handler that ignores Error and reads Result directly turns a failed call into an
            ' unhandled exception inside the handler.
            Me.RaiseExceptionIfNecessary
            ' Renaming ChargeGroupOrderCreditCardTokenResponse means changing this cast and the
            ' property's declared type together, or the class will not compile.
            Return CType(Me.results(0),ChargeGroupOrderCreditCardTokenResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateApiWhitelistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Declared without a size, so its length is whatever the array passed to the constructor has.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateApiWhitelistResponse
        Get
            ' The completion is checked on every access, so a handler that reads Result twice
            ' after a failure gets two exceptions.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing only when slot zero is Nothing; there is no default
            ' CreateApiWhitelistResponse built in its place.
            Return CType(Me.results(0),CreateApiWhitelistResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateAutoOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Parameters come in the order results, exception, cancelled, userState; the last three follow
    ''' the base constructor's own order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateAutoOrderResponse
        Get
            ' Without this call, a cancelled completion would hand back whatever slot zero holds,
            ' possibly Nothing, with no sign that the call did not finish.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateAutoOrderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateAutoOrderDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the first element is ever read from this array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The stored reference keeps the caller's array reachable for as long as this instance is
        ' referenced.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateAutoOrderDetailResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' If results holds d, an UpdateAutoOrderDetailResponse, Result returns d. If slot zero
            ' holds a String, the cast throws InvalidCastException.
            Return CType(Me.results(0),UpdateAutoOrderDetailResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateBillCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Marked Friend rather than Public, so code outside the assembly, such as separate test
    ''' projects, cannot build one directly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateBillResponse
        Get
            ' This runs on every read, so reading Result in a loop on a failed completion throws
            ' on every pass.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateBillResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCalendarItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No other member assigns the Private field, so the stored array cannot be swapped after
        ' construction.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCalendarItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Result has no setter, so its value is fixed once the instance is built, apart from
            ' changes made through the shared array.
            Return CType(Me.results(0),CreateCalendarItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerBalanceAdjustmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' A handler receives the three completion values from the base and the typed response from
    ''' this class. The constructor joins the two sources.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerBalanceAdjustmentResponse
        Get
            ' The error check comes before the cancellation check in the base, so an errored call
            ' that was also flagged cancelled reports its error.
            Me.RaiseExceptionIfNecessary
            ' The result is a CreateCustomerBalanceAdjustmentResponse or Nothing; no other outcome
            ' returns normally.
            Return CType(Me.results(0),CreateCustomerBalanceAdjustmentResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerContactCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Accepts whatever array it is handed; its length is never compared to one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerContactResponse
        Get
            ' Throws InvalidOperationException for a cancelled call, so catching only
            ' TargetInvocationException misses that case.
            Me.RaiseExceptionIfNecessary
            ' On success, the caller receives the exact object held in slot zero, not a converted
            ' copy of some other type.
            Return CType(Me.results(0),CreateCustomerContactResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerExtendedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Construction does no work beyond storing; any decoding of the response has already happened
    ''' before this array is passed in.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerExtendedResponse
        Get
            ' Reading Error and Cancelled does not throw. Only this guarded path inside Result
            ' does.
            Me.RaiseExceptionIfNecessary
            ' The element type must match CreateCustomerExtendedResponse at run time; Option
            ' Strict Off does not defer or weaken this check.
            Return CType(Me.results(0),CreateCustomerExtendedResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The four values arrive together, so one instance always describes exactly one completed
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerFileResponse
        Get
            ' If the call failed, control never reaches the cast, so a Nothing or empty results
            ' array is harmless in that case.
            Me.RaiseExceptionIfNecessary
            ' For a successful call, results with one CreateCustomerFileResponse f returns f.
            Return CType(Me.results(0),CreateCustomerFileResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as an Object array, so a mismatch with the declared response type is caught only by
    ''' the cast in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerFolderResponse
        Get
            ' Handlers in a Try block around Result should expect TargetInvocationException for
            ' failures and InvalidOperationException for cancellation.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot zero passes the cast and comes back as Nothing.
            Return CType(Me.results(0),CreateCustomerFolderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerInquiryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No copy of results is made, so the caller's array and this field point at the same storage.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerInquiryResponse
        Get
            ' The exception raised here is new on each read, but its InnerException is the same
            ' Error object every time.
            Me.RaiseExceptionIfNecessary
            ' When slot zero holds a CreateCustomerInquiryResponse, Result returns it; a different
            ' type throws InvalidCastException.
            Return CType(Me.results(0),CreateCustomerInquiryResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerLeadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend visibility means only code compiled into this assembly can produce a completion with
    ''' a chosen error or state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerLeadResponse
        Get
            ' Moving this line below the cast would let a cast or index failure hide the call's
            ' real Error.
            Me.RaiseExceptionIfNecessary
            ' The response type named in the cast and in the property signature must agree, or the
            ' class will not compile.
            Return CType(Me.results(0),CreateCustomerLeadResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerWallItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' MyBase.New must run before the field assignment; VB rejects any statement placed ahead of
    ''' it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerWallItemResponse
        Get
            ' A successful call passes this check silently, leaving the cast as the only remaining
            ' point of failure.
            Me.RaiseExceptionIfNecessary
            ' If results holds Nothing in slot zero, Result yields Nothing and the caller must
            ' handle a missing CreateCustomerWallItemResponse.
            Return CType(Me.results(0),CreateCustomerWallItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is kept by the base and returned unchanged, even when the call failed or was
    ''' cancelled.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateEmailResponse
        Get
            ' When Error is set, its InnerException-wrapped form is thrown whatever the value of
            ' Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Only index zero is read, so extra array entries have no effect on the
            ' CreateEmailResponse returned.
            Return CType(Me.results(0),CreateEmailResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateEmailTemplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Storing happens after the base call, and nothing reads the field during construction, so the
    ''' order has no effect on Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateEmailTemplateResponse
        Get
            ' Without this guard, a cancelled call with an empty array would raise
            ' IndexOutOfRangeException instead of the cancellation error.
            Me.RaiseExceptionIfNecessary
            ' Each read returns the same element unless the array's holder replaces it.
            Return CType(Me.results(0),CreateEmailTemplateResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateExpectedBankWireCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag is not cross-checked against results; a cancelled completion may still
    ''' carry a filled array, which Result refuses to expose.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateExpectedBankWireResponse
        Get
            ' Checking Cancelled before Error in a handler does not change what this call throws;
            ' the base fixes that order itself.
            Me.RaiseExceptionIfNecessary
            ' The getter returns a CreateExpectedBankWireResponse or throws; it never returns an
            ' object of another type.
            Return CType(Me.results(0),CreateExpectedBankWireResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateExpectedPaymentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument is not inspected here, so any Exception type is accepted and later
    ''' wrapped by Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateExpectedPaymentResponse
        Get
            ' Reading Result for a completion built with exception set to Nothing and cancelled
            ' set to False never throws at this line.
            Me.RaiseExceptionIfNecessary
            ' If slot zero held an object of an unrelated type, the cast would throw
            ' InvalidCastException, even though the call itself succeeded.
            Return CType(Me.results(0),CreateExpectedPaymentResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateExtendedDbEntityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Constructed with the same four arguments as its siblings, so the result array's first slot
    ''' must hold a CreateEntityResponse.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateEntityResponse
        Get
            ' The base's check throws, so code after this line runs only for completed, error-free
            ' calls.
            Me.RaiseExceptionIfNecessary
            ' The cast target is CreateEntityResponse, not a type named after this class, so
            ' handlers must use that response type.
            Return CType(Me.results(0),CreateEntityResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateExtendedDbSchemaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The three base values are stored before this class's own field, so Error and Cancelled are
    ''' in place before Result can be read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateExtendedDbSchemaResponse
        Get
            ' Reading Result to learn whether a call failed is costly, since failure is reported
            ' only by throwing. Testing Error first avoids the exception.
            Me.RaiseExceptionIfNecessary
            ' Slot zero is read and cast afresh on every access; the value is not kept in a
            ' separate typed field.
            Return CType(Me.results(0),CreateExtendedDbSchemaResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateGuestCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array is kept as given, including any elements past the first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateGuestResponse
        Get
            ' The exception thrown for a failure is a TargetInvocationException, so matching on
            ' the service's own exception type requires unwrapping InnerException first.
            Me.RaiseExceptionIfNecessary
            ' With results holding g, a CreateGuestResponse, and no error, this returns g.
            Return CType(Me.results(0),CreateGuestResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor neither logs nor throws; all error reporting is deferred to the Result
    ''' getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateItemResponse
        Get
            ' If the caller cancelled the call, this throws even though results may hold a usable
            ' object.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot zero is Nothing; it never throws for a Nothing element.
            Return CType(Me.results(0),CreateItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateMailFolderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor is Friend while the Result property is Public, so outside code can read
    ''' results but not fabricate completions.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateMailFolderResponse
        Get
            ' Only the Error and Cancelled states are checked here; the shape of the results array
            ' is not.
            Me.RaiseExceptionIfNecessary
            ' A CreateMailFolderResponse in slot zero is returned as is; another type fails the
            ' cast.
            Return CType(Me.results(0),CreateMailFolderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateOrderDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The field and the base state are both set once here and never reassigned by this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateOrderDetailResponse
        Get
            ' Reading Result before checking Error inside a handler means a failed call throws
            ' from within the event handler itself.
            Me.RaiseExceptionIfNecessary
            ' Index zero is fixed, so a response placed at any other index is never returned.
            Return CType(Me.results(0),CreateOrderDetailResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateOrderImportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No argument is checked for Nothing, so every combination is stored and only judged when
    ''' Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateOrderImportResponse
        Get
            ' A TargetInvocationException from this line always carries the call's Error as its
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' A successful call with an empty array throws IndexOutOfRangeException here, not an
            ' error about the response.
            Return CType(Me.results(0),CreateOrderImportResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePartyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' After the base call, Error, Cancelled and UserState are fixed, and this class provides no
    ''' way to change them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreatePartyResponse
        Get
            ' When this returns normally, Error is Nothing and Cancelled is False, which is the
            ' only state in which the cast below is reached.
            Me.RaiseExceptionIfNecessary
            ' If results holds p, a CreatePartyResponse, Result returns p. If slot zero holds
            ' Nothing, Result returns Nothing.
            Return CType(Me.results(0),CreatePartyResponse)
        End Get
    End Property
End Class
