' Carries the outcome of asynchronous web service operations, one class per operation, so a
' completion handler can read a strongly typed response instead of a raw object array. Each
' class's constructor passes the error, the cancellation flag and the caller's state to
' AsyncCompletedEventArgs and keeps the results array for itself. Reading Result first lets the
' base class throw if the operation failed or was cancelled, and only then casts element 0 of the
' array to that operation's response type. The constructors are Friend, so only code in the same
' assembly can create these objects, and callers elsewhere can only read them. Option Strict Off
' relaxes compile-time conversion checks, but every Result uses an explicit CType, so an element
' of the wrong type still fails at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OptInEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array reference passed to the constructor; only element 0 is ever read, so any
    ''' further elements are carried along but ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to this assembly; results may be Nothing when exception is
    ''' set, because Result throws before it touches the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState, which RaiseExceptionIfNecessary consults; VB requires this
        ' MyBase.New call to be the constructor's first statement.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OptInEmailResponse
        Get
            ' Throws a TargetInvocationException with Error as its inner exception when Error is
            ' set, otherwise an InvalidOperationException when Cancelled is True, so a failed call
            ' never reaches the cast below.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {r} with r an OptInEmailResponse returns r; results = {Nothing}
            ' returns Nothing; an empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),OptInEmailResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OptInPushNotificationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Arrays are reference types, so this field shares the caller's array rather than a copy; a
    ''' later write to element 0 by whoever built it would show through Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Has no setter, and nothing after construction reassigns results, so repeated reads rerun the
    ''' check and cast and return the same element each time.
    ''' </summary>
    Public ReadOnly Property Result() As OptInPushNotificationResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to a class type is checked at run time: an element of another type raises
            ' InvalidCastException, while an instance of a derived type passes and is returned as
            ' the same object.
            Return CType(Me.results(0),OptInPushNotificationResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OptInSmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot contract as the classes above: the response is expected at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back unchanged through UserState, which lets one handler tell several
    ''' outstanding calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OptInSmsResponse
        Get
            ' When Error is set and Cancelled is also True, the error is checked first, so the
            ' handler sees the TargetInvocationException rather than the cancellation exception.
            Me.RaiseExceptionIfNecessary
            ' Under Option Strict Off the explicit CType still converts Object to the response
            ' type, so this line compiles either way and only the run-time type of element 0
            ' decides the outcome.
            Return CType(Me.results(0),OptInSmsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OptOutEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' No member of this class changes the array after construction; Result only reads it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor does not inspect results, so an empty or Nothing array is accepted here and
    ''' only fails later, when Result reads it with Error unset and Cancelled False.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler that checks Error and Cancelled before reading Result avoids the exceptions thrown
    ''' from here on a failed or cancelled call.
    ''' </summary>
    Public ReadOnly Property Result() As OptOutEmailResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' If results is Nothing and the call neither failed nor was cancelled, indexing it
            ' throws NullReferenceException rather than returning Nothing.
            Return CType(Me.results(0),OptOutEmailResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OptOutPushNotificationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 of this array is expected to hold an OptOutPushNotificationResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' All four arguments are stored as given; nothing is validated or copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OptOutPushNotificationResponse
        Get
            ' Errors surface wrapped, so the original exception from the failed operation is found
            ' in InnerException, not caught directly by type.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored element itself, so changes a handler makes to the returned
            ' response are visible to any other reader of the same event args.
            Return CType(Me.results(0),OptOutPushNotificationResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OptOutSmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the array reference without copying.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor shape as every completion class here: results first, then the three
    ''' base-class values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OptOutSmsResponse
        Get
            ' Must stay ahead of the cast; moving it after would let a failed call throw
            ' NullReferenceException or InvalidCastException and hide the real error.
            Me.RaiseExceptionIfNecessary
            ' Element 0 set to Nothing yields Nothing, so a successful call can still return no
            ' response object.
            Return CType(Me.results(0),OptOutSmsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PlaceBinaryNodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 matters to Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Because construction is Friend, code outside this assembly receives these args only when
    ''' something here raises them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PlaceBinaryNodeResponse
        Get
            ' Cancellation produces an InvalidOperationException from here, not a Nothing result.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {x} where x is a PlaceEnrollerNodeResponse throws
            ' InvalidCastException, even though both types live in the same reference set.
            Return CType(Me.results(0),PlaceBinaryNodeResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PlaceEnrollerNodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array reference shared with the caller, not duplicated.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only; the event args carry one response and cannot be repointed.
    ''' </summary>
    Public ReadOnly Property Result() As PlaceEnrollerNodeResponse
        Get
            ' Runs on every read, so the failure check cannot be skipped by caching a reference to
            ' these args.
            Me.RaiseExceptionIfNecessary
            ' Cast is checked at run time; a mismatched element type throws instead of returning
            ' Nothing.
            Return CType(Me.results(0),PlaceEnrollerNodeResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PlaceMatrixNodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Expected to contain a PlaceMatrixNodeResponse at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' exception is passed straight to the base class, where it becomes Error and drives the throw
    ''' in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PlaceMatrixNodeResponse
        Get
            ' Error takes precedence over Cancelled in this check.
            Me.RaiseExceptionIfNecessary
            ' An empty results array raises IndexOutOfRangeException here once the call has
            ' succeeded.
            Return CType(Me.results(0),PlaceMatrixNodeResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PlaceStackNodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the response; nothing else in the array is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A non-Nothing exception makes results irrelevant, since Result throws before indexing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PlaceStackNodeResponse
        Get
            ' Throws TargetInvocationException around Error, or InvalidOperationException if
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 cast to PlaceStackNodeResponse, or Nothing if that element is
            ' Nothing.
            Return CType(Me.results(0),PlaceStackNodeResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PlaceUniLevelNodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot results holder, as in the other classes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class, not this class, decides how Error, Cancelled and UserState are reported.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PlaceUniLevelNodeResponse
        Get
            ' Without this check a cancelled call would return whatever sits in element 0 as if it
            ' had succeeded.
            Me.RaiseExceptionIfNecessary
            ' Derived types of PlaceUniLevelNodeResponse pass the cast unchanged; unrelated types
            ' throw InvalidCastException.
            Return CType(Me.results(0),PlaceUniLevelNodeResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RefreshSandboxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array kept by reference for the life of these event args.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState can be any object, including Nothing; it is returned through UserState as-is.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RefreshSandboxResponse
        Get
            ' Failure and cancellation are reported by throwing here rather than by a flag on the
            ' response.
            Me.RaiseExceptionIfNecessary
            ' Result for the sandbox refresh comes only from element 0.
            Return CType(Me.results(0),RefreshSandboxResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RemoveApiWhitelistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results array given to the constructor.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here checks the array length, so it is up to the code that builds these args to put
    ''' the response at index 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RemoveApiWhitelistResponse
        Get
            ' Read Error first in a handler to get the unwrapped exception without the
            ' TargetInvocationException wrapper.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array with no error or cancellation throws NullReferenceException on this
            ' index.
            Return CType(Me.results(0),RemoveApiWhitelistResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RemovePartyGuestsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared reference to the results array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same arguments in the same order as every constructor here; swapping cancelled and
    ''' userState would fail to compile only if userState is not Boolean-convertible, since Option
    ''' Strict Off allows implicit conversions.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RemovePartyGuestsResponse
        Get
            ' Both failure paths throw before the array is touched.
            Me.RaiseExceptionIfNecessary
            ' Returns the same RemovePartyGuestsResponse instance on every read.
            Return CType(Me.results(0),RemovePartyGuestsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SendEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is read by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SendEmailResponse
        Get
            ' The cancellation check turns a cancelled send into an InvalidOperationException
            ' here.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing} on success returns Nothing, so a handler should
            ' null-check the response.
            Return CType(Me.results(0),SendEmailResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SendSmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array reference, not a copy.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SendSmsResponse
        Get
            ' Error, if set, is rethrown wrapped rather than returned.
            Me.RaiseExceptionIfNecessary
            ' Run-time checked conversion to SendSmsResponse.
            Return CType(Me.results(0),SendSmsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetAccountCheckingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array whose element 0 is read as a SetAccountResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' SetAccountResponse is also the result type of the credit card, credit card token, direct
    ''' deposit and wallet classes below, so the response type alone does not show which call
    ''' finished; the event args class does.
    ''' </summary>
    Public ReadOnly Property Result() As SetAccountResponse
        Get
            ' Throws on error or cancellation before the shared response type is cast.
            Me.RaiseExceptionIfNecessary
            ' An element that is not a SetAccountResponse or derived from it throws
            ' InvalidCastException.
            Return CType(Me.results(0),SetAccountResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetAccountCreditCardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a SetAccountResponse.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same response type as SetAccountCheckingCompletedEventArgs; only the event args class tells
    ''' the two completions apart.
    ''' </summary>
    Public ReadOnly Property Result() As SetAccountResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element 0 is Nothing.
            Return CType(Me.results(0),SetAccountResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetAccountCreditCardTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored as given.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Another of the classes sharing SetAccountResponse as their result type.
    ''' </summary>
    Public ReadOnly Property Result() As SetAccountResponse
        Get
            ' Wrapping means a handler catching the service's own exception type must inspect
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SetAccountResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetAccountDirectDepositCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Shares SetAccountResponse with the other account-setting classes.
    ''' </summary>
    Public ReadOnly Property Result() As SetAccountResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException here after a successful call.
            Return CType(Me.results(0),SetAccountResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetAccountWalletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Last of the classes whose Result is typed SetAccountResponse.
    ''' </summary>
    Public ReadOnly Property Result() As SetAccountResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast checks the run-time type of element 0, not the declared Object type.
            Return CType(Me.results(0),SetAccountResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetBinaryPreferenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array shared with the code that built these args.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetBinaryPreferenceResponse
        Get
            ' Cancelled is consulted only when Error is Nothing.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a SetBinaryPreferenceResponse.
            Return CType(Me.results(0),SetBinaryPreferenceResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetCustomerLeadSocialNetworksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetCustomerLeadSocialNetworksResponse
        Get
            ' Must run before the cast so a failed call reports its own error.
            Me.RaiseExceptionIfNecessary
            ' Mismatched element types throw InvalidCastException.
            Return CType(Me.results(0),SetCustomerLeadSocialNetworksResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetCustomerSiteImageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot results array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetCustomerSiteImageResponse
        Get
            ' Throws TargetInvocationException or InvalidOperationException on failure or
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns the same SetCustomerSiteImageResponse instance each read.
            Return CType(Me.results(0),SetCustomerSiteImageResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetCustomerSocialNetworksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetCustomerSocialNetworksResponse
        Get
            ' No result is returned on a cancelled call; this throws instead.
            Me.RaiseExceptionIfNecessary
            ' Element 0 set to Nothing gives a Nothing result.
            Return CType(Me.results(0),SetCustomerSocialNetworksResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetGuestSocialNetworksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 carries the response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetGuestSocialNetworksResponse
        Get
            ' Failure check runs on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Checked conversion to SetGuestSocialNetworksResponse.
            Return CType(Me.results(0),SetGuestSocialNetworksResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetImageFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array kept as passed in.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetImageFileResponse
        Get
            ' Error is wrapped as the InnerException of the thrown TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array with success throws NullReferenceException here.
            Return CType(Me.results(0),SetImageFileResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetItemCountryRegionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemCountryRegionResponse
        Get
            ' Skipped over by nothing: every path to the cast passes this check.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a SetItemCountryRegionResponse.
            Return CType(Me.results(0),SetItemCountryRegionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetItemImageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared array reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemImageResponse
        Get
            ' Cancellation surfaces as InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Empty array on success throws IndexOutOfRangeException.
            Return CType(Me.results(0),SetItemImageResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetItemKitMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response expected at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemKitMembersResponse
        Get
            ' Throws before indexing when the call failed.
            Me.RaiseExceptionIfNecessary
            ' Run-time checked cast; derived types pass unchanged.
            Return CType(Me.results(0),SetItemKitMembersResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetItemPriceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored without copying.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemPriceResponse
        Get
            ' Error takes precedence over Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the same SetItemPriceResponse instance every read.
            Return CType(Me.results(0),SetItemPriceResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetItemWarehouseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single response slot at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetItemWarehouseResponse
        Get
            ' Failure is reported by throwing, not through the returned response.
            Me.RaiseExceptionIfNecessary
            ' Mismatched element types raise InvalidCastException.
            Return CType(Me.results(0),SetItemWarehouseResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetQualificationOverrideCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array reference held for the life of the args.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetQualificationOverrideResponse
        Get
            ' Throws TargetInvocationException wrapping Error, or InvalidOperationException if
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' Element 0 set to Nothing yields Nothing.
            Return CType(Me.results(0),SetQualificationOverrideResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SetSessionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SetSessionResponse
        Get
            ' Must precede the cast so errors are not masked.
            Me.RaiseExceptionIfNecessary
            ' Checked conversion to SetSessionResponse.
            Return CType(Me.results(0),SetSessionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class StartSandboxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StartSandboxResponse
        Get
            ' A cancelled start throws here instead of returning a response.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a StartSandboxResponse.
            Return CType(Me.results(0),StartSandboxResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class StopSandboxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response expected at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StopSandboxResponse
        Get
            ' Error, when set, is rethrown wrapped.
            Me.RaiseExceptionIfNecessary
            ' Empty array on success throws IndexOutOfRangeException.
            Return CType(Me.results(0),StopSandboxResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateCalendarItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared array reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateCalendarItemResponse
        Get
            ' Cancelled is checked only when Error is Nothing.
            Me.RaiseExceptionIfNecessary
            ' Returns the same UpdateCalendarItemResponse instance each read.
            Return CType(Me.results(0),UpdateCalendarItemResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateCustomerContactCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot results array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateCustomerContactResponse
        Get
            ' Failure and cancellation both throw before the cast.
            Me.RaiseExceptionIfNecessary
            ' Mismatched element types raise InvalidCastException.
            Return CType(Me.results(0),UpdateCustomerContactResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateCustomerExtendedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored as passed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateCustomerExtendedResponse
        Get
            ' Wrapped error is found in InnerException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing array on success throws NullReferenceException.
            Return CType(Me.results(0),UpdateCustomerExtendedResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateCustomerLeadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateCustomerLeadResponse
        Get
            ' Runs on every read, before the array is touched.
            Me.RaiseExceptionIfNecessary
            ' Element 0 set to Nothing gives Nothing.
            Return CType(Me.results(0),UpdateCustomerLeadResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateEmailStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateEmailStatusResponse
        Get
            ' Cancellation surfaces as InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Checked conversion to UpdateEmailStatusResponse.
            Return CType(Me.results(0),UpdateEmailStatusResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateEmailTemplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response expected at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UpdateEmailTemplateResponse
        Get
            ' Last check before the cast: on error or cancellation this throws and the array is
            ' never read.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as an UpdateEmailTemplateResponse, or Nothing if that element is
            ' Nothing.
            Return CType(Me.results(0),UpdateEmailTemplateResponse)
        End Get
    End Property
End Class
