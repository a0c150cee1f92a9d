' Wraps the outcome of each asynchronous service call in a typed completion object, one class per
' operation, all built the same way on AsyncCompletedEventArgs. Code in this assembly passes the
' Friend constructor the raw results array, the exception (or Nothing), the cancellation flag and
' the caller's state object. A handler then reads Result, which first rethrows any failure or
' cancellation through the base class and only then casts element 0 of the stored array to that
' operation's response type. Instances share no state, and nothing can change after construction
' except through the array reference each one holds.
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
Partial Public Class GetCustomerNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array exactly as the constructor received it; it is not copied, so a later write
    ''' to the caller's array shows through Result. Only element 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code inside this assembly can build one. A successful call is signalled by
    ''' exception = Nothing and cancelled = False; any other combination makes Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires MyBase.New to be the first statement; the base class stores these three
        ' values and exposes them as Error, Cancelled and UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerNotesResponse
        Get
            ' Throws TargetInvocationException with the stored exception as InnerException when
            ' Error is set, and otherwise InvalidOperationException when Cancelled is True. This
            ' ordering is why the cast below only runs for a completed call.
            Me.RaiseExceptionIfNecessary
            ' The cast does not throw for a Nothing element, but throws InvalidCastException for
            ' an object of another type. A Nothing array raises NullReferenceException, and an
            ' empty one raises IndexOutOfRangeException.
            Return CType(Me.results(0),GetCustomerNotesResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomerSiteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array is assigned once here and never reassigned, so the value Result returns is fixed
    ''' by whatever element 0 holds at the moment Result is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Worked case: results = {r}, exception = Nothing, cancelled = False gives Result = r cast to
    ''' GetCustomerSiteResponse.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerSiteResponse
        Get
            ' For a handler that only wants data, reading Result is enough, because this call
            ' turns a stored error or cancellation into an exception before any data is returned.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerSiteResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomerSocialNetworksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This field is Private, so derived classes and callers reach the payload only through Result
    ''' and its error check.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The cancelled flag takes precedence over data. If cancelled is True, Result throws
        ' InvalidOperationException even when results(0) holds a complete
        ' GetCustomerSocialNetworksResponse.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerSocialNetworksResponse
        Get
            ' Handlers that must not throw should test Error and Cancelled first and read Result
            ' only when both show success.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerSocialNetworksResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomerWallCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The field is typed as an Object array, so the type check happens only at read time. A wrong
    ''' object stored here fails in Result, not in the constructor.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor stores the array without checking its length or contents, so a malformed
        ' array is only noticed when Result is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomerWallResponse
        Get
            ' When the call failed, the original exception arrives wrapped. Callers after the
            ' service's own error should use Error or the thrown exception's InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomerWallResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Each Result read indexes this array again; the class keeps no separately cached response.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is passed straight through to UserState. It lets one handler tell apart several
    ''' GetCustomReport calls that were started with different state objects.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCustomReportResponse
        Get
            ' The check and the cast are both repeated on every read of Result. Two reads on a
            ' failed call therefore throw twice, and on success they return the same element 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCustomReportResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDownlineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Extra elements beyond index 0 are ignored. For example, a three-element array yields Result
    ''' from results(0) alone.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Base construction must finish before the field is set. That order is what makes Error,
        ' Cancelled and UserState valid for anything reading this object.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetDownlineResponse
        Get
            ' The base class decides the outcome from the stored values only; this class adds no
            ' checks of its own beyond the cast on the next line.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetDownlineResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetEmailAttachmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a GetEmailAttachmentResponse; no other element or type is read
    ''' here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passing exception = Nothing together with cancelled = True still marks the call as
    ''' cancelled, so Result will throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetEmailAttachmentResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast targets GetEmailAttachmentResponse. An element of any unrelated type causes
            ' InvalidCastException at this point rather than earlier.
            Return CType(Me.results(0),GetEmailAttachmentResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetExtendedDbEntityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The payload stored here is read back as GetEntityResponse, even though the class is named
    ''' for GetExtendedDbEntity.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Whatever fills element 0 for this operation must be a GetEntityResponse for Result to
    ''' succeed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetEntityResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The target type is GetEntityResponse, not a type named after this operation.
            ' Changing either side means keeping the object in element 0 and this cast in step.
            Return CType(Me.results(0),GetEntityResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetExtendedDbSchemaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Read back as GetSchemaResponse, not a type carrying the GetExtendedDbSchema name.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference; mutating that array before a handler reads Result
        ' changes what Result returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSchemaResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast target is GetSchemaResponse, so any object placed in element 0 must be of
            ' that type or a type convertible to it.
            Return CType(Me.results(0),GetSchemaResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetFileContentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw reply for the GetFileContents operation until Result converts it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument may be Nothing on success; the base class keeps it as Error, and
    ''' Result reports it only when it is non-Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetFileContentsResponse
        Get
            ' A cancelled GetFileContents call throws here, so no partial GetFileContentsResponse
            ' is returned.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetFileContentsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetFilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The payload for GetFiles sits untyped in this array until Result casts it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No validation happens at construction; an empty array is accepted here and fails only
        ' when Result indexes it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetFilesResponse
        Get
            ' Rethrows a failed GetFiles call wrapped in TargetInvocationException before the cast
            ' is attempted.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetFilesResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetGuestsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 matters here; the constructor does not care how long the array is.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the failure, cancellation and state in the base class, where handlers read them
        ' without going through Result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetGuestsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element returns without an exception, so callers still need their own
            ' Nothing check on the GetGuestsResponse.
            Return CType(Me.results(0),GetGuestsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetGuestSocialNetworksCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The stored reference is shared with whoever built this object and is never cloned.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigning after the base call keeps every base property set before the payload becomes
        ' readable.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetGuestSocialNetworksResponse
        Get
            ' Reading Result on a failed GetGuestSocialNetworks call throws; Error exposes the
            ' same failure without throwing.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetGuestSocialNetworksResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetItemCountryRegionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The field is untyped so one constructor shape serves every operation; the typing lives
    ''' entirely in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Any array is accepted as-is. Its element 0 decides what Result later returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemCountryRegionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to GetItemCountryRegionResponse only after the outcome check has
            ' passed.
            Return CType(Me.results(0),GetItemCountryRegionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The GetItems reply is held here unchanged between construction and the first read of Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' As a Friend member, this constructor is not reachable from other assemblies, so outside code
    ''' receives these objects rather than creating them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetItemsResponse
        Get
            ' Worked case: exception = e, cancelled = False gives TargetInvocationException with
            ' InnerException e, and the cast below is skipped.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetItemsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLoginSessionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to carry a GetLoginSessionResponse; the rest of the array is unused.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' After this assignment the object never changes its own fields again.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetLoginSessionResponse
        Get
            ' A cancelled login-session call surfaces as InvalidOperationException here, not as a
            ' Nothing result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetLoginSessionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetOrderTotalsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result pulls the GetOrderTotals reply from index 0 of this array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' When exception is non-Nothing, Result throws whatever the cancelled flag says, because the
    ''' error check comes first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetOrderTotalsResponse
        Get
            ' Worked case: results = {x} with exception = Nothing and cancelled = False returns x
            ' as a GetOrderTotalsResponse.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetOrderTotalsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetPartiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw GetParties reply, untyped until Result casts it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Takes the reference only; an array later cleared by its owner would make Result return
        ' the cleared value.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPartiesResponse
        Get
            ' Handlers that bind GetPartiesResponse data should read Result only after this check
            ' can pass, or catch what it throws.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetPartiesResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetPartyGuestsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The GetPartyGuests reply is expected at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' cancelled = True with a Nothing exception is the only way Result ends in
    ''' InvalidOperationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPartyGuestsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast to GetPartyGuestsResponse fails with InvalidCastException if element 0
            ' holds another response type.
            Return CType(Me.results(0),GetPartyGuestsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetPaymentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The payload array for GetPayments is kept without being copied or checked.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is stored after base construction, so Result can run the base check on fully
        ' set state.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPaymentsResponse
        Get
            ' Error takes precedence: a failed GetPayments call throws even when element 0 also
            ' holds a value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetPaymentsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetPointAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads the GetPointAccount reply from index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is opaque here; it is handed back unchanged through UserState for the caller's own
    ''' matching.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetPointAccountResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Conversion is attempted only after success is confirmed, so a failed call never
            ' raises a cast error here.
            Return CType(Me.results(0),GetPointAccountResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetQualificationOverridesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The value at index 0 is read back as GetQualitificationOverridesResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor shape is identical across these classes, so the same completion code pattern
    ''' can create any of them with a different response object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetQualitificationOverridesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The target type is GetQualitificationOverridesResponse, spelled differently from
            ' this class's own name. Both must stay matched to the object stored in element 0.
            Return CType(Me.results(0),GetQualitificationOverridesResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetRandomMessageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the GetRandomMessage reply until Result is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is accepted here; the failure appears only in Result as
        ' NullReferenceException.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetRandomMessageResponse
        Get
            ' Cancellation is checked only when Error is Nothing, so a failed and cancelled call
            ' reports the failure.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetRandomMessageResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetRankQualificationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 of this array is used for GetRankQualifications.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field is never reassigned after this line.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetRankQualificationsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' An element of the wrong type stops here with InvalidCastException, not further along
            ' in the handler.
            Return CType(Me.results(0),GetRankQualificationsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetRealTimeCommissionDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to hold a GetRealTimeCommissionDetailResponse.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' exception and cancelled together decide whether Result returns data or throws; the array
    ''' itself does not affect that choice.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetRealTimeCommissionDetailResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the reply cast to GetRealTimeCommissionDetailResponse; the array is indexed
            ' again on every read.
            Return CType(Me.results(0),GetRealTimeCommissionDetailResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetRealTimeCommissionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The GetRealTimeCommissions reply is stored untyped.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The stored reference stays tied to the caller's array for the lifetime of this object.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetRealTimeCommissionsResponse
        Get
            ' Success requires both Error = Nothing and Cancelled = False; either condition alone
            ' makes this line throw.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetRealTimeCommissionsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result takes the GetReport reply from index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can supply the arguments, so the consistency of results and
    ''' exception rests with that code.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetReportResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields a Nothing or default GetReportResponse without raising an
            ' error.
            Return CType(Me.results(0),GetReportResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCommissionReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the GetCommissionReport reply at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array last, after the base class has captured the outcome flags.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetCommissionReportResponse
        Get
            ' Reading Error before Result lets a handler avoid the wrapping
            ' TargetInvocationException on failure.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetCommissionReportResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSandboxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The GetSandbox reply is held here unconverted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' cancelled = False together with exception = Nothing is the only case in which Result returns
    ''' a value.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSandboxResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a GetSandboxResponse; surplus elements are never checked.
            Return CType(Me.results(0),GetSandboxResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSessionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 carries the GetSession reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so this object and its creator see the same array.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSessionResponse
        Get
            ' The check runs on every read, so catching it once does not make a later read
            ' succeed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetSessionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetShipMethodsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result pulls the GetShipMethods reply from this array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The state object passed here comes back through UserState; this class neither reads nor
    ''' changes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetShipMethodsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast to GetShipMethodsResponse; the cast fails only when element 0 holds an object
            ' of an incompatible type.
            Return CType(Me.results(0),GetShipMethodsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetShoppingCartCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the GetShoppingCart reply as an untyped element.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Like every class here, this constructor does no work beyond storing the array.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetShoppingCartResponse
        Get
            ' A cancelled cart request throws InvalidOperationException here instead of returning
            ' a partial GetShoppingCartResponse.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetShoppingCartResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSubscriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The GetSubscription payload is read from index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passing both an exception and cancelled = True makes Result report the exception, because
    ''' Error is checked first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSubscriptionResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the reply as GetSubscriptionResponse only after the base check has passed.
            Return CType(Me.results(0),GetSubscriptionResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSubscriptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the GetSubscriptions reply, which is distinct from the single-subscription class
    ''' above.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The assignment keeps the caller's reference; later edits to that array change Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSubscriptionsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast targets GetSubscriptionsResponse, so swapping this class with the
            ' GetSubscription one would fail here.
            Return CType(Me.results(0),GetSubscriptionsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetUplineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 carries the GetUpline reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored after MyBase.New so that Error, Cancelled and UserState are ready before the
        ' payload is.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetUplineResponse
        Get
            ' A failed upline call throws here; Error keeps the unwrapped exception for handlers
            ' that prefer not to catch.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetUplineResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetUserPermissionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The GetUserPermissions reply is held unconverted until Result is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' A results array of length zero is accepted here and fails only at the index in Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetUserPermissionsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element does not throw, so a permissions handler must treat a Nothing
            ' reply itself.
            Return CType(Me.results(0),GetUserPermissionsResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetVolumesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads the GetVolumes reply from index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' exception = Nothing with cancelled = False marks success; Result then returns element 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetVolumesResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Conversion to GetVolumesResponse happens on every read; the class keeps no typed
            ' copy.
            Return CType(Me.results(0),GetVolumesResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetWarehousesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the GetWarehouses reply untyped.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Extra array elements are kept along with the array but are never read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetWarehousesResponse
        Get
            ' Any failure or cancellation of the warehouse call is turned into an exception here
            ' before the data is touched.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),GetWarehousesResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class LoginCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the LoginCustomer reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only in-assembly code creates these, passing the caller's state through unchanged for
    ''' matching.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LoginCustomerResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast to LoginCustomerResponse; a Nothing element comes back without an error.
            Return CType(Me.results(0),LoginCustomerResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MergeCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the MergeCustomer reply at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept, not cloned, for the life of this object.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MergeCustomerResponse
        Get
            ' A cancelled merge throws InvalidOperationException here rather than returning a
            ' Nothing MergeCustomerResponse.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MergeCustomerResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MoveCustomerFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The MoveCustomerFile reply sits untyped in element 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is stored last, so the base outcome values are already set before anything can
        ' read the payload.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MoveCustomerFileResponse
        Get
            ' Error is checked before Cancelled, so a failed move is reported as
            ' TargetInvocationException even when the cancellation flag is also set.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MoveCustomerFileResponse)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MoveEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads the MoveEmail reply from index 0 of this array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Arguments are taken as given; the outcome Result reports depends only on exception and
    ''' cancelled.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MoveEmailResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as MoveEmailResponse. An element of another type raises
            ' InvalidCastException, while a Nothing element passes through without an error.
            Return CType(Me.results(0),MoveEmailResponse)
        End Get
    End Property
End Class
