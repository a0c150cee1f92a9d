' Carries the outcomes of asynchronous web service calls back to their callers, and declares the
' enumerations and handler delegate signatures those calls use. Each completed-event-arguments
' class receives four things: the raw result array, any error, a cancellation flag and the
' caller's state object. It hands the last three to AsyncCompletedEventArgs and exposes the first
' array element as a typed Result, which rethrows any failure before returning. Several classes
' share one response type; ChargeCreditCardResponse, for example, comes back from five of the
' operations here. The enumerations are marked for XML serialization under one namespace, so their
' member names, not their integer positions, are what appear in the XML. Each delegate gives a
' completion event its handler signature of a sender plus typed arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChangeAutoOrderStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values of the finished call, kept untyped until Result casts them. Only element 0
    ''' is ever read, so any further elements are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code inside this assembly can build these arguments. Nothing here checks
    ''' that results is present or non-empty; that problem only shows up on the first read of
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the error, the cancellation flag and the caller's token to the base class. The
        ' base class exposes them as Error, Cancelled and UserState, and RaiseExceptionIfNecessary
        ' relies on them later.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference itself, not a copy, so later writes to that same array by its
        ' creator are visible through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChangeAutoOrderStatusResponse
        Get
            ' Throws before any cast when the call failed or was cancelled. A non-Nothing Error
            ' becomes a TargetInvocationException with the original as InnerException, and
            ' Cancelled True gives an InvalidOperationException. The check reruns on every read
            ' because nothing is cached.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {resp} with exception Nothing and cancelled False returns resp. A
            ' zero-length results throws IndexOutOfRangeException, and an element of another type
            ' throws InvalidCastException.
            Return CType(Me.results(0),ChangeAutoOrderStatusResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCreditCardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped holder so that one constructor shape fits every operation; the typed view exists
    ''' only through Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor keeps the three values unchanged; no validation happens at
        ' construction time.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeCreditCardResponse
        Get
            ' Error takes precedence over cancellation. If exception is set and cancelled is also
            ' True, the TargetInvocationException is thrown and the InvalidOperationException is
            ' never reached.
            Me.RaiseExceptionIfNecessary
            ' ChargeCreditCardResponse is also the Result type of the four classes that follow, so
            ' code handling the response can be shared. The argument type itself still tells which
            ' charge operation finished.
            Return CType(Me.results(0),ChargeCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCreditCardOnFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same untyped storage as the other classes here; the cast to the response type is deferred to
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' MyBase.New must come first in a VB constructor; the base state and results do not
        ' otherwise depend on each other.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeCreditCardResponse
        Get
            ' A handler that wants to avoid exceptions must test Error and Cancelled itself before
            ' touching Result, because Result throws rather than returning Nothing in those cases.
            Me.RaiseExceptionIfNecessary
            ' Cast target matches ChargeCreditCardCompletedEventArgs above, so both events deliver
            ' the identical response type.
            Return CType(Me.results(0),ChargeCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCreditCardTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Held by reference exactly as received; Result reads position 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' results may be Nothing here without error. A NullReferenceException surfaces only if Result
    ''' is read on a call with no error and no cancellation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeCreditCardResponse
        Get
            ' Example: a call that raised ex with cancelled False makes Result throw
            ' TargetInvocationException wrapping ex. Reading Error instead returns ex directly
            ' without throwing.
            Me.RaiseExceptionIfNecessary
            ' Same shared response type as the other charge classes, so the cast fails only if
            ' element 0 holds something else.
            Return CType(Me.results(0),ChargeCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCreditCardTokenOnFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped storage; the typed view is produced on demand by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assignment happens after the base class is set up; either order would give the same
        ' state.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeCreditCardResponse
        Get
            ' The guard runs even when results holds a valid object, so a call marked cancelled
            ' never exposes its data through Result.
            Me.RaiseExceptionIfNecessary
            ' Casts to the shared ChargeCreditCardResponse type used by the neighbouring charge
            ' classes.
            Return CType(Me.results(0),ChargeCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargePriorAuthorizationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped result array, as in the sibling classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is the caller-supplied token. When several calls are in flight, a handler can
        ' match this completion to the call that started it by comparing UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeCreditCardResponse
        Get
            ' Failure and cancellation are reported by exception before the array is indexed, so a
            ' failed call with an empty array still throws TargetInvocationException, not
            ' IndexOutOfRangeException.
            Me.RaiseExceptionIfNecessary
            ' Also typed as ChargeCreditCardResponse; putting a different element type into the
            ' array fails here, on read, not when the object is built.
            Return CType(Me.results(0),ChargeCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeWalletAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped result array read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend construction keeps creation inside the assembly; consumers only read these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeWalletAccountResponse
        Get
            ' Every read of Result repeats this check, so reading it twice on a failed call throws
            ' twice.
            Me.RaiseExceptionIfNecessary
            ' ChargeWalletAccountResponse is shared with the OnFile variant that follows.
            Return CType(Me.results(0),ChargeWalletAccountResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeWalletAccountOnFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values exactly as passed to the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState stay readable afterwards, even when Result would throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChargeWalletAccountResponse
        Get
            ' Guard first, cast second; without this line a failed call would reach the cast and
            ' report a misleading index or cast error.
            Me.RaiseExceptionIfNecessary
            ' Same cast target as ChargeWalletAccountCompletedEventArgs, so one handler body can
            ' serve both events.
            Return CType(Me.results(0),ChargeWalletAccountResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateAutoOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped storage; the cast happens in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState; this class adds only the result
        ' array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateAutoOrderResponse
        Get
            ' Cancelled True with no error gives InvalidOperationException here, even if results
            ' was filled in.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a CreateAutoOrderResponse, or the cast throws
            ' InvalidCastException.
            Return CType(Me.results(0),CreateAutoOrderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw values of the finished call; only index 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No argument checks here, so an empty or Nothing array is accepted and fails only when Result
    ''' is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateCustomerResponse
        Get
            ' Rethrows a stored failure wrapped in TargetInvocationException, keeping the original
            ' reachable through InnerException.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {customerResp} on a successful call returns customerResp
            ' unchanged.
            Return CType(Me.results(0),CreateCustomerResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped result array, as elsewhere here.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Same base setup as every sibling class, so Error, Cancelled and UserState behave
        ' identically across all of them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateOrderResponse
        Get
            ' Prevents returning data from a call that ended in an error or a cancellation.
            Me.RaiseExceptionIfNecessary
            ' Index 0 holds the CreateOrderResponse; any other type there throws
            ' InvalidCastException.
            Return CType(Me.results(0),CreateOrderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePaymentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept as received; Result casts element 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the completion status to the base class unchanged.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreatePaymentResponse
        Get
            ' Throws for failure or cancellation before the cast, with Error taking precedence
            ' over cancellation.
            Me.RaiseExceptionIfNecessary
            ' CreatePaymentResponse is also the Result type of
            ' CreatePaymentWalletCompletedEventArgs below.
            Return CType(Me.results(0),CreatePaymentResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePaymentCheckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped storage of the call's return values.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class owns the status fields; this class never changes them after construction.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreatePaymentCheckResponse
        Get
            ' Reading Result is the point where a stored failure turns into an exception for the
            ' caller.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a CreatePaymentCheckResponse.
            Return CType(Me.results(0),CreatePaymentCheckResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePaymentCreditCardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw result array; nothing beyond index 0 is consulted.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is passed through so handlers can tell concurrent calls apart.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreatePaymentCreditCardResponse
        Get
            ' A successful, uncancelled call passes this check silently and falls through to the
            ' cast.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {} on a successful call throws IndexOutOfRangeException here,
            ' after the guard has passed.
            Return CType(Me.results(0),CreatePaymentCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidateCreditCardTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped result array read lazily by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Status values go to the base class, which has no knowledge of the result array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ValidateCreditCardTokenResponse
        Get
            ' Both failure paths throw here, so a caller never receives a partial validation
            ' result.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a ValidateCreditCardTokenResponse.
            Return CType(Me.results(0),ValidateCreditCardTokenResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePaymentPointAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values exactly as the constructor received them.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Same base setup as all the other completion classes here.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreatePaymentPointAccountResponse
        Get
            ' The check is repeated on each read of Result rather than stored.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a CreatePaymentPointAccountResponse, or InvalidCastException
            ' follows.
            Return CType(Me.results(0),CreatePaymentPointAccountResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePaymentWalletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped result array, as in the other payment classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState remain readable even when Result throws.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreatePaymentResponse
        Get
            ' Failure or cancellation stops the read before the array is touched.
            Me.RaiseExceptionIfNecessary
            ' Returns CreatePaymentResponse, not a wallet-specific type, matching
            ' CreatePaymentCompletedEventArgs above.
            Return CType(Me.results(0),CreatePaymentResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DebitBankAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values; only index 0 matters.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Base class keeps the status triple unchanged.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DebitBankAccountResponse
        Get
            ' Error is checked before Cancelled, so a failed cancelled call reports the failure.
            Me.RaiseExceptionIfNecessary
            ' DebitBankAccountResponse is shared with the OnFile variant that follows.
            Return CType(Me.results(0),DebitBankAccountResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DebitBankAccountOnFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped storage read only by Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Friend construction, as in every class here, keeps creation inside the assembly.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DebitBankAccountResponse
        Get
            ' Without this guard, a failed call would surface as an index or cast error instead of
            ' its real cause.
            Me.RaiseExceptionIfNecessary
            ' Same cast target as DebitBankAccountCompletedEventArgs, so both completions deliver
            ' one response type.
            Return CType(Me.results(0),DebitBankAccountResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum AccountCreditCardType
    
    '''<remarks/>
    Primary
    
    '''<remarks/>
    Secondary
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum AccountWalletType
    
    '''<remarks/>
    Primary
    
    '''<remarks/>
    Secondary
    
    '''<remarks/>
    Third
    
    '''<remarks/>
    Fourth
    
    '''<remarks/>
    Fifth
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AddPartyGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As AddPartyGuestsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AddProductsToCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddProductsToCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AdjustInventoryCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustInventoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AppendCustomerNotesCompletedEventHandler(ByVal sender As Object, ByVal e As AppendCustomerNotesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AuthenticateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AuthorizeOnlyCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As AuthorizeOnlyCreditCardTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AuthorizeOnlyCreditCardTokenOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum AutoOrderPaymentType
    
    '''<remarks/>
    PrimaryCreditCard
    
    '''<remarks/>
    SecondaryCreditCard
    
    '''<remarks/>
    CheckingAccount
    
    '''<remarks/>
    WillSendPayment
    
    '''<remarks/>
    BankDraft
    
    '''<remarks/>
    PrimaryWalletAccount
    
    '''<remarks/>
    SecondaryWalletAccount
    
    '''<remarks/>
    ThirdWalletAccount
    
    '''<remarks/>
    FourthWalletAccount
    
    '''<remarks/>
    FifthWalletAccount
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum AutoOrderProcessType
    
    '''<remarks/>
    AlwaysProcess
    
    '''<remarks/>
    Conditional
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum AutoOrderStatusType
    
    '''<remarks/>
    Active
    
    '''<remarks/>
    Inactive
    
    '''<remarks/>
    Deleted
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum BankAccountType
    
    '''<remarks/>
    CheckingPersonal
    
    '''<remarks/>
    CheckingBusiness
    
    '''<remarks/>
    SavingsPersonal
    
    '''<remarks/>
    SavingsBusiness
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum BannerClickEvent
    
    '''<remarks/>
    OpenInNewTab
    
    '''<remarks/>
    OpenInCurrentWindow
    
    '''<remarks/>
    None
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum BannerType
    
    '''<remarks/>
    TextOnImage
    
    '''<remarks/>
    ImageTop
    
    '''<remarks/>
    InvalidType
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum BinaryPlacementType
    
    '''<remarks/>
    StrategicPlacement
    
    '''<remarks/>
    BuildLeft
    
    '''<remarks/>
    BuildRight
    
    '''<remarks/>
    BalancedBuild
    
    '''<remarks/>
    EvenFill
    
    '''<remarks/>
    WeakLeg
    
    '''<remarks/>
    EnrollerPreference
    
    '''<remarks/>
    LeftEvenFill
    
    '''<remarks/>
    RightEvenFill
    
    '''<remarks/>
    LesserVolumeLeg
    
    '''<remarks/>
    LesserVolumeLegOutside
    
    '''<remarks/>
    StrongLegOutside
    
    '''<remarks/>
    LesserVolumeLegEvenFill
    
    '''<remarks/>
    GreaterVolumeLegEvenFill
    
    '''<remarks/>
    InsertRightMoveDownline
    
    '''<remarks/>
    InsertLeftMoveDownline
    
    '''<remarks/>
    BuildTeamLeg
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CalculateOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum CalendarItemPriorityType
    
    '''<remarks/>
    None
    
    '''<remarks/>
    High
    
    '''<remarks/>
    Medium
    
    '''<remarks/>
    Low
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum CalendarItemStatusType
    
    '''<remarks/>
    Open
    
    '''<remarks/>
    Closed
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum CalendarItemType
    
    '''<remarks/>
    Appointment
    
    '''<remarks/>
    ToDo
    
    '''<remarks/>
    Anniversary
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum CarouselType
    
    '''<remarks/>
    Bootstrap3
    
    '''<remarks/>
    Bootstrap4
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChangeAutoOrderStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeAutoOrderStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChangeOrderStatusBatchCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeOrderStatusBatchCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChangeOrderStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeOrderStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeCreditCardOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardOnFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeCreditCardTokenOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardTokenOnFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeGroupOrderCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeGroupOrderCreditCardTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargePriorAuthorizationCompletedEventHandler(ByVal sender As Object, ByVal e As ChargePriorAuthorizationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeWalletAccountCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeWalletAccountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ChargeWalletAccountOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeWalletAccountOnFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Enum ContactPhoneType
    
    '''<remarks/>
    Office
    
    '''<remarks/>
    Mobile
    
    '''<remarks/>
    Home
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateAdminWhitelistCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAdminWhitelistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateApiWhitelistCompletedEventHandler(ByVal sender As Object, ByVal e As CreateApiWhitelistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateAutoOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAutoOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateBillCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBillCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCalendarItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerBalanceAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerBalanceAdjustmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerContactCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerExtendedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerFileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerFolderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerFolderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerInquiryCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerInquiryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerLeadCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerLeadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateCustomerWallItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerWallItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateEmailCompletedEventHandler(ByVal sender As Object, ByVal e As CreateEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateEmailTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateEmailTemplateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateExpectedBankWireCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExpectedBankWireCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateExpectedPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExpectedPaymentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateExtendedDbEntityCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExtendedDbEntityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateExtendedDbSchemaCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExtendedDbSchemaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateGuestCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGuestCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateMailFolderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateOrderDetailCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOrderDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateOrderImportCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOrderImportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePartyCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePartyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePaymentCheckCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentCheckCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePaymentCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePaymentCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentCreditCardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePaymentPointAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentPointAccountCompletedEventArgs)
