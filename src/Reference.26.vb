' Carries the outcome of asynchronous web-service calls to completion-event handlers, with one
' event-argument class per operation. Each class passes the exception, cancellation flag and user
' state to AsyncCompletedEventArgs, and keeps the reply as an Object array supplied by code in the
' same assembly, because every constructor is Friend. A handler reads Result, which calls
' RaiseExceptionIfNecessary first and only then casts element 0 to the operation's response type.
' Several operations share one response type, so the item-create, item-update and
' card-authorization classes differ only in their class names.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetReleasesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values in the order the service call supplied them. Result reads only index
    ''' 0, so any later elements are never used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Because the constructor is Friend, only code in this assembly can build these arguments. The
    ''' array reference is stored as passed, not copied, so later writes to that array show through
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing the three completion values to the base class fills Error, Cancelled and
        ' UserState, which RaiseExceptionIfNecessary uses to decide whether to throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetReleasesResponse
        Get
            ' Throws before the array is touched. If cancelled was True, it raises
            ' InvalidOperationException. If an exception was supplied, it raises
            ' TargetInvocationException wrapping it. Handlers should check Error or Cancelled
            ' first, or catch the exception here.
            Me.RaiseExceptionIfNecessary
            ' If element 0 is Nothing, CType returns Nothing. If element 0 is another type, it
            ' throws InvalidCastException. An empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),GetReleasesResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeployReleaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Uses the same single-slot rule as the other argument classes, so only element 0 matters to
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array by reference, so Result returns whatever element 0 holds when
        ' Result is read, not when the event was raised.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DeployReleaseResponse
        Get
            ' Example: exception Nothing, cancelled False and results {r} pass this check, and
            ' Result returns r. Any failure or cancellation surfaces as an exception here instead.
            Me.RaiseExceptionIfNecessary
            ' A wrong element type fails here with InvalidCastException, not as a service error,
            ' so Error stays Nothing in that case.
            Return CType(Me.results(0),DeployReleaseResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RevertToRecentReleaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The parameters are results, exception, cancelled, userState, while the base constructor
    ''' takes exception, cancelled, userState. The leading array is the only state this class adds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing checks the array here, so a Nothing or empty array is accepted and fails only
        ' when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RevertToRecentReleaseResponse
        Get
            ' Reading Result after a cancelled call throws even when results holds a value,
            ' because this check runs before any index is taken.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RevertToRecentReleaseResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetCultureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as an Object array so one storage shape fits every operation. The real type is
    ''' recovered only by the cast in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetCultureResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' If the base check passes but the results array is Nothing, indexing it here throws
            ' NullReferenceException.
            Return CType(Me.results(0),CreateResourceSetCultureResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteResourceSetCultureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' UserState returns the object the caller attached, which lets a handler tell apart
        ' several delete calls in flight at once.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DeleteResourceSetCultureResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result repeatedly repeats both the base check and the cast, and nothing is
            ' cached. The same element comes back each time unless the shared array was changed.
            Return CType(Me.results(0),DeleteResourceSetCultureResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetIntItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array goes in after the base constructor has set the completion state, and nothing
        ' else is done with it until Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The int item shares CreateResourceSetItemResponse with the ten item classes that
            ' follow, from text to widget, so a handler sees the same reply shape for every item
            ' kind.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetTextItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The stored array is private to this instance and has no setter, so only Result's read of
        ' index 0 exposes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the same cast as the int item class, so changing
            ' CreateResourceSetItemResponse affects all eleven create-item argument classes at
            ' once.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetDecimalItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reply array unchanged. Any conversion of the decimal value happened before
        ' the array reached this constructor.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            ' Example: cancelled False with an exception supplied makes this line throw
            ' TargetInvocationException, and the supplied exception is available through its
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetDateItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope keeps construction inside the assembly. Callers elsewhere only receive
    ''' instances through completion events.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a CreateResourceSetItemResponse or Nothing. Any other object fails
            ' the cast.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetBooleanItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the exception reference as given, so it is the same object that
    ''' RaiseExceptionIfNecessary later wraps.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            ' No check looks at the reply's contents. A reply that reports failure inside its own
            ' fields still passes this check and is returned normally.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetDropDownItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Like every class here, this keeps only the reference. The constructor never validates or
        ' inspects the array's length.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The drop-down variant returns the shared create-item response type, so code reading
            ' item-specific details must look inside the response fields.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetImageItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' When results holds more than one element, the extra elements are kept but never read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            ' This check makes the exception and cancellation state decisive. Result never returns
            ' a value from a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetDataSetItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored once at construction with no setter, so the reply a handler sees cannot be
        ' replaced through this class.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the shared create-item response for the data set variant. The cast fails
            ' only on a type mismatch, not on an empty reply.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetBannerItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The assignment completes construction. After this, the instance exposes state only
        ' through Result and the inherited members.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {Nothing} with no error or cancellation makes Result return
            ' Nothing, so handlers should test for it before using members.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetCarouselItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The argument order matches every other class in this set, so a caller that builds one of
        ' them can build any other the same way.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            ' Each read of Result may throw, so reading it once into a local avoids repeated
            ' exceptions in handler code.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetWidgetItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor takes no response type. Type safety comes only from the cast in Result,
        ' not from the constructor signature.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the last of the eleven create-item classes sharing
            ' CreateResourceSetItemResponse, and its cast is the same as the int item's.
            Return CType(Me.results(0),CreateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteResourceSetItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Delete replies come back the same way as creates: a single-element array whose first
        ' element is the reply.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DeleteResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to DeleteResourceSetItemResponse, which no other class here uses, so this
            ' delete has its own reply shape, unlike the create and update item families.
            Return CType(Me.results(0),DeleteResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetTextItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor stores the array by reference. A caller that reuses one array for
        ' several calls would make their Result values share storage.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The text update shares UpdateResourceSetItemResponse with the ten update classes
            ' that follow, so all eleven update item kinds return one reply shape.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetDecimalItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Like the create family, the update classes carry no item-specific state. The class name
        ' alone tells which operation finished.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            ' Example: with cancelled True and an exception supplied, RaiseExceptionIfNecessary
            ' reports the exception, because it checks Error before Cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetBooleanItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the array is stored here. Cancellation and error state live in the base class and
        ' cannot change after construction.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing, not an exception, so a successful call with an
            ' empty reply still reaches the handler.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetDateItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor's array parameter shadows the field, and the Me. prefix is what makes
        ' this assign the field rather than the parameter.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the shared update response. Casting a CreateResourceSetItemResponse here
            ' would throw InvalidCastException, so update replies must not go through create-item
            ' arguments.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetImageItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept for the life of the instance, so the reply object stays reachable
        ' as long as any handler holds these arguments.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            ' The check throws TargetInvocationException rather than the original exception, so
            ' catch blocks should inspect InnerException for the service fault.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetIntItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The int update class takes the same four arguments as the int create class. Only the
        ' target type of the cast in Result differs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast uses the same type as the other update classes, so code handling update
            ' replies can be shared across all eleven.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetDropDownItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No element count is enforced. Result requires at least one element, and anything beyond
        ' index 0 is ignored.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {u} holding an UpdateResourceSetItemResponse, with no error and
            ' cancelled False, makes Result return u unchanged.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetDataSetItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The stored array is the only per-operation data. Everything else comes from
        ' AsyncCompletedEventArgs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' An InvalidCastException from this line means the reply element does not match the
            ' update response type; it says nothing about whether the service call itself
            ' succeeded.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetBannerItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The assignment is last because the base constructor call must come first in a derived
        ' constructor.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Only reached when neither an error nor cancellation was recorded, so the cast is
            ' applied only to completed replies.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetWidgetItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor is the same as every other class in this set, so changes to how
        ' completion data is stored should be made consistently across all of them.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' The widget update reuses the shared update response. Handlers cannot tell widget
            ' replies from other update replies by type alone.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateResourceSetCarouselItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is not defensively copied, in line with every other class in this set.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateResourceSetItemResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the last of the eleven update-item classes, and its cast matches the text
            ' update's.
            Return CType(Me.results(0),UpdateResourceSetItemResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResourceSetGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Group listings are stored the same way as single-item replies, one response object in
        ' slot 0 that wraps whatever collection the service returned.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetResourceSetGroupsResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns GetResourceSetGroupsResponse, so a caller must unwrap the group list from
            ' that object rather than getting an array directly.
            Return CType(Me.results(0),GetResourceSetGroupsResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateResourceSetGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The group-creation reply arrives in the same single-slot array as the other create
        ' operations, but with its own response type.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CreateResourceSetGroupResponse
        Get
            ' Accessing Result from a cancelled group creation throws InvalidOperationException.
            ' Check Cancelled before reading it.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CreateResourceSetGroupResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The customer listing reply is kept as given, and no filtering or sorting happens here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetCustomersResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns GetCustomersResponse from slot 0. The list of customers, if any, is inside
            ' that response.
            Return CType(Me.results(0),GetCustomersResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOrdersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is stored for later reading. This class never changes the order data.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetOrdersResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: an exception supplied at construction makes this getter throw before
            ' GetOrdersResponse is cast, so no partial order data is returned.
            Return CType(Me.results(0),GetOrdersResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProcessTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The transaction reply is stored like any other reply. This class adds no handling
        ' specific to payments or transactions.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TransactionalResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to TransactionalResponse, a type name that does not follow the operation name,
            ' unlike most other classes here.
            Return CType(Me.results(0),TransactionalResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RefundPriorCreditCardChargeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Refund results go through the same error-first rule, so a refund that failed in
        ' transport never yields a response object.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RefundPriorCreditCardChargeResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns RefundPriorCreditCardChargeResponse. The wallet refund below uses a separate
            ' response type.
            Return CType(Me.results(0),RefundPriorCreditCardChargeResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RefundPriorWalletChargeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The wallet refund arguments keep their reply array the same way as the card refund
        ' arguments.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RefundPriorWalletChargeResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to RefundPriorWalletChargeResponse. Element 0 must be that type or Nothing.
            Return CType(Me.results(0),RefundPriorWalletChargeResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetCustomerSiteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The site assignment reply is stored unchanged for Result to read later.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SetCustomerSiteResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns SetCustomerSiteResponse after the shared error and cancellation check.
            Return CType(Me.results(0),SetCustomerSiteResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The user state given at construction is what the handler sees as UserState, which links
        ' this reply to the request that started it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UpdateCustomerResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {c} with no error and cancelled False gives c. The same arguments
            ' with cancelled True throw instead.
            Return CType(Me.results(0),UpdateCustomerResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthorizeOnlyCreditCardTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Token-based authorization replies are stored by reference like every other reply here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AuthorizeOnlyCreditCardResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Shares AuthorizeOnlyCreditCardResponse with the token-on-file variant below, so both
            ' authorization paths return the same reply shape.
            Return CType(Me.results(0),AuthorizeOnlyCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Apart from the class name, nothing distinguishes these arguments from the token
        ' authorization class above.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AuthorizeOnlyCreditCardResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to the same AuthorizeOnlyCreditCardResponse as the token variant, so handlers
            ' for both can share their reply-reading code.
            Return CType(Me.results(0),AuthorizeOnlyCreditCardResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CalculateOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The order calculation reply is kept unchanged and is read only through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CalculateOrderResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns CalculateOrderResponse from slot 0 once the base check has passed.
            Return CType(Me.results(0),CalculateOrderResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor matches every other class in this set and stores the ping reply array by
        ' reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CalculateOrderResponse
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to CalculateOrderResponse, the same type used by
            ' CalculateOrderCompletedEventArgs, so a reply of any other type throws
            ' InvalidCastException here.
            Return CType(Me.results(0),CalculateOrderResponse)
        End Get
    End Property
End Class
