' Defines the XML request payloads for a group of web service calls, each one inheriting
' ApiRequest. The calls cover IP whitelist entries, customer file folders, push notification
' opt-in and opt-out, and resource sets with their items. Every class is a plain property bag:
' each accessor reads or writes its own private backing field, with no validation, no defaulting
' and no shared state between instances. A caller sets the properties and then lets XmlSerializer
' write them out as elements in the type namespace given by XmlTypeAttribute. The only type
' hierarchy is the abstract create-item request, which registers its eleven typed subclasses
' through XmlInclude so the serializer can round-trip them through the base type.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Describes a new IP range with three free-form strings. MinIP and MaxIP are stored exactly as
''' given: nothing here parses them, checks their format or checks that MinIP sorts before MaxIP.
''' Because none of the three is marked IsNullable, a property left as Nothing is left out of the
''' XML entirely, while an empty string is written as an empty element. The attributes mark the
''' class as generated, serializable, skipped by the debugger's step-into, and opened in code view
''' by designers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateApiWhitelistRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Backing store for Description, and it starts as Nothing until the setter runs.
    ''' </summary>
    Private descriptionField As String
    
    Private minIPField As String
    
    Private maxIPField As String
    
    ''' <summary>
    ''' Pass-through accessor: the value is not trimmed or length-checked, so whatever the caller
    ''' assigns is what the serializer writes.
    ''' </summary>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Lower bound of the range, kept as text; no conversion to an address type happens on either
    ''' the get or the set path.
    ''' </summary>
    Public Property MinIP() As String
        Get
            Return Me.minIPField
        End Get
        Set
            Me.minIPField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Upper bound of the range, likewise text only; the pairing with MinIP is a convention of the
    ''' request, not something this class enforces.
    ''' </summary>
    Public Property MaxIP() As String
        Get
            Return Me.maxIPField
        End Get
        Set
            Me.maxIPField = value
        End Set
    End Property
End Class

''' <summary>
''' Names an existing IP range by its integer key. The key is a non-nullable Integer, so it is
''' always serialized. A request built without setting it still sends IPRangeID with the value 0,
''' which is indistinguishable on the wire from a deliberate 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RemoveApiWhitelistRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Defaults to 0 because Integer fields are zero-initialized; there is no "unset" state for
    ''' this value.
    ''' </summary>
    Private iPRangeIDField As Integer
    
    Public Property IPRangeID() As Integer
        Get
            Return Me.iPRangeIDField
        End Get
        Set
            Me.iPRangeIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries both CustomerID and CustomerKey, and the class does not choose between them: both are
''' written whenever they have a value. CustomerID is a plain Integer, so it goes out as 0 if never
''' assigned, while CustomerKey is omitted when Nothing. FolderName is free text, and ParentFolderID
''' optionally places the new folder under another one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateCustomerFolderRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Zero-initialized like every Integer field in these classes, so the serialized request always
    ''' carries some customer number.
    ''' </summary>
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    Private folderNameField As String
    
    ''' <summary>
    ''' Nullable so that "no parent" can be expressed separately from any folder number, including
    ''' 0.
    ''' </summary>
    Private parentFolderIDField As System.Nullable(Of Integer)
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only when not Nothing, because the property carries no IsNullable marking.
    ''' </summary>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No character or length rules are applied here; the string is copied into the XML as element
    ''' text, with the serializer escaping reserved characters.
    ''' </summary>
    Public Property FolderName() As String
        Get
            Return Me.folderNameField
        End Get
        Set
            Me.folderNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes the serializer emit the element even when it holds no value. Nothing
    ''' is written as an empty ParentFolderID element carrying xsi:nil="true", and a value such as
    ''' 12 is written as ParentFolderID containing 12. Removing the attribute would change that: a
    ''' Nothing value would drop the element instead of sending an explicit nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentFolderID() As System.Nullable(Of Integer)
        Get
            Return Me.parentFolderIDField
        End Get
        Set
            Me.parentFolderIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Targets either a file or a folder of one customer through two independent nullable keys. The
''' class places no rule on them: both may be set, both may be Nothing, and in every case both
''' elements are written, as nil or as a number. Any exclusivity between FileID and FolderID has to
''' be kept by the code that builds the request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteCustomerFileFolderRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Nothing here means "no file given", which the serializer turns into an explicit nil element
    ''' rather than a missing one.
    ''' </summary>
    Private fileIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Independent of fileIDField: assigning one never clears or changes the other.
    ''' </summary>
    Private folderIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Zero-initialized; the request always carries a customer number alongside the optional key.
    ''' </summary>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable:=true, an unset FileID travels as FileID with xsi:nil="true", and FileID = 7
    ''' travels as FileID containing 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FileID() As System.Nullable(Of Integer)
        Get
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nil-or-number rule as FileID; the two are serialized in declaration order, FileID
    ''' first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FolderID() As System.Nullable(Of Integer)
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Lists folders for one customer, optionally narrowed to the children of one parent folder. The
''' shape matches CreateCustomerFolderRequest without FolderName. As there, CustomerID is always
''' sent, CustomerKey only when not Nothing, and ParentFolderID as a number or as an explicit nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerFoldersRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Nothing is a distinct state from any folder number and is serialized as nil, not omitted.
    ''' </summary>
    Private parentFolderIDField As System.Nullable(Of Integer)
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Explicit nil on the wire when unset, because of IsNullable:=true; a value of 3 is written as
    ''' ParentFolderID containing 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentFolderID() As System.Nullable(Of Integer)
        Get
            Return Me.parentFolderIDField
        End Get
        Set
            Me.parentFolderIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Same four members and serialization rules as DeleteCustomerFileFolderRequest. Only the type name
''' differs, and because XmlTypeAttribute sets no TypeName, the class name itself becomes the XML
''' type name that tells the two requests apart. Nothing here checks that FileID and FolderID are
''' both set, even though the move presumably involves both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class MoveCustomerFileRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Nullable file key; with no value it still produces an element, flagged nil.
    ''' </summary>
    Private fileIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable folder key, handled exactly like fileIDField and never derived from it.
    ''' </summary>
    Private folderIDField As System.Nullable(Of Integer)
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true is what keeps a missing FileID visible as xsi:nil instead of silently
    ''' dropping the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FileID() As System.Nullable(Of Integer)
        Get
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized right after FileID; an unset value is sent as nil and 0 is sent as an actual 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FolderID() As System.Nullable(Of Integer)
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies the customer with the same CustomerID and CustomerKey pair used by the folder
''' requests, and carries nothing else. The opt-in itself is expressed only by the type name that
''' reaches the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OptInPushNotificationRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Zero-initialized Integer, so an unassigned request still names customer 0.
    ''' </summary>
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Member-for-member identical to OptInPushNotificationRequest. Only the class name, and so the XML
''' type name, separates opting out from opting in, which means the right class has to be picked; no
''' flag can flip one into the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class OptOutPushNotificationRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, because no IsNullable marking applies.
    ''' </summary>
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Same three-string shape and rules as CreateApiWhitelistRequest, but under its own type name. As
''' there, MinIP and MaxIP are stored and sent as raw text, and a Nothing value drops its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateAdminWhitelistRequest
    Inherits ApiRequest
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Raw text lower bound; no parsing happens when it is assigned.
    ''' </summary>
    Private minIPField As String
    
    ''' <summary>
    ''' Raw text upper bound; its relation to minIPField is not checked here.
    ''' </summary>
    Private maxIPField As String
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property MinIP() As String
        Get
            Return Me.minIPField
        End Get
        Set
            Me.minIPField = value
        End Set
    End Property
    
    Public Property MaxIP() As String
        Get
            Return Me.maxIPField
        End Get
        Set
            Me.maxIPField = value
        End Set
    End Property
End Class

''' <summary>
''' Reads admin whitelist entries with one optional filter key. The only property is nullable and
''' marked IsNullable, so the request always carries an IpRangeID element: either a number or an
''' explicit nil when no specific range is asked for.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetAdminWhitelistRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Note the casing differs from the IPRangeID used by the remove requests; the property name
    ''' becomes the element name, so the two are not interchangeable.
    ''' </summary>
    Private ipRangeIDField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IpRangeID() As System.Nullable(Of Integer)
        Get
            Return Me.ipRangeIDField
        End Get
        Set
            Me.ipRangeIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Admin counterpart of RemoveApiWhitelistRequest. Its IPRangeID is a plain Integer, so it is
''' always serialized, and an unassigned request sends 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RemoveAdminWhitelistRequest
    Inherits ApiRequest
    
    Private iPRangeIDField As Integer
    
    Public Property IPRangeID() As Integer
        Get
            Return Me.iPRangeIDField
        End Get
        Set
            Me.iPRangeIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Reports an installation's state through seven fields: six strings and one nullable date. The
''' strings are omitted from the XML when Nothing. InstalledReleaseDate is always present, either as
''' a date-time value or as an explicit nil. No field is derived from another or filled in
''' automatically, so machine and assembly details must be set by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class ResourceSetCheckInRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Plain string key, sent only when assigned; its contents are not inspected here.
    ''' </summary>
    Private subscriptionKeyField As String
    
    Private environmentCodeField As String
    
    ''' <summary>
    ''' Version text is kept as a string, so no ordering or comparison of versions happens in this
    ''' class.
    ''' </summary>
    Private installedVersionField As String
    
    ''' <summary>
    ''' Nullable so an unknown release date can be sent as nil rather than as the default Date
    ''' value.
    ''' </summary>
    Private installedReleaseDateField As System.Nullable(Of Date)
    
    Private machineNameField As String
    
    Private hostAssemblyNameField As String
    
    Private componentVersionField As String
    
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
    
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
    
    Public Property InstalledVersion() As String
        Get
            Return Me.installedVersionField
        End Get
        Set
            Me.installedVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without IsNullable:=true a Nothing date would disappear from the XML; with it, the element
    ''' is written with xsi:nil="true".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InstalledReleaseDate() As System.Nullable(Of Date)
        Get
            Return Me.installedReleaseDateField
        End Get
        Set
            Me.installedReleaseDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not read from the environment here; the value is whatever the caller assigns.
    ''' </summary>
    Public Property MachineName() As String
        Get
            Return Me.machineNameField
        End Get
        Set
            Me.machineNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text, serialized only when not Nothing.
    ''' </summary>
    Public Property HostAssemblyName() As String
        Get
            Return Me.hostAssemblyNameField
        End Get
        Set
            Me.hostAssemblyNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept separate from InstalledVersion; the class draws no link between the two.
    ''' </summary>
    Public Property ComponentVersion() As String
        Get
            Return Me.componentVersionField
        End Get
        Set
            Me.componentVersionField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the four descriptive strings for a new resource set. Each is omitted from the XML when
''' Nothing, and no uniqueness or format rules are applied on this side.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetRequest
    Inherits ApiRequest
    
    Private classNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Backing store for the bracketed Namespace property.
    ''' </summary>
    Private namespaceField As String
    
    Private subscriptionKeyField As String
    
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the Visual Basic keyword Namespace. The serializer still uses the plain
    ''' property name, so the element is written as Namespace.
    ''' </summary>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
    
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Names the resource set to retire by an integer key that is always serialized, so an unassigned
''' request sends 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class RetireResourceSetRequest
    Inherits ApiRequest
    
    Private resourceSetIDField As Integer
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Optional filter: an unset ResourceSetID is sent as an explicit nil element, and a value such as
''' 5 is sent as the number. The request has no other members of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Nothing and 0 are different states here, unlike the non-nullable keys elsewhere in this
    ''' file.
    ''' </summary>
    Private resourceSetIDField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResourceSetID() As System.Nullable(Of Integer)
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines the key of an existing set with the same four strings used to create one. ResourceSetID
''' is always written, 0 when unassigned. Each string is left out of the XML when Nothing, so a
''' request that sets only Description sends just ResourceSetID and Description. How the service
''' treats the omitted ones is not decided here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateResourceSetRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Non-nullable key, always present in the serialized request.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private classNameField As String
    
    Private descriptionField As String
    
    Private namespaceField As String
    
    Private subscriptionKeyField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bracketed for the same keyword reason as in CreateResourceSetRequest; the element name stays
    ''' Namespace.
    ''' </summary>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
    
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Abstract base for the create-item requests. It holds the members every item shares, and each
''' subclass adds its typed payload. The XmlInclude list registers the eleven subclasses so
''' XmlSerializer recognizes them when they are handled through this base type. An instance is then
''' written with an xsi:type naming the concrete class, and a subclass left off that list could not
''' be serialized through the base. MustInherit blocks direct construction, so a caller always picks
''' one concrete subclass. Base members are written before the subclass's own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetIntItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetDecimalItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetTextItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetDateItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetBooleanItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetImageItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetDropDownItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetBannerItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetCarouselItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetWidgetItemRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateResourceSetDataSetItemRequest))>  _
Public MustInherit Class BaseCreateResourceSetItemRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Integer key of the owning set, always serialized and 0 if never assigned.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    Private resourceNameField As String
    
    ''' <summary>
    ''' Stored independently of the concrete subclass: nothing ties, say, the Int item class to a
    ''' matching ResourceType value, so the two must be kept consistent by the caller.
    ''' </summary>
    Private resourceTypeField As ResourceType
    
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Optional grouping key; Nothing is sent as an explicit nil.
    ''' </summary>
    Private resourceGroupIDField As System.Nullable(Of Integer)
    
    Private commentField As String
    
    ''' <summary>
    ''' Starts as False, so an item is sent as disabled unless the caller sets Enabled.
    ''' </summary>
    Private enabledField As [Boolean]
    
    ''' <summary>
    ''' Together with enabledEndDateField this forms an optional window; no check that the start
    ''' precedes the end happens here.
    ''' </summary>
    Private enabledStartDateField As System.Nullable(Of Date)
    
    Private enabledEndDateField As System.Nullable(Of Date)
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ResourceName() As String
        Get
            Return Me.resourceNameField
        End Get
        Set
            Me.resourceNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An enum property is written as the name of its member. A value with no matching member in
    ''' ResourceType cannot be serialized that way, and the serializer raises an error for it.
    ''' </summary>
    Public Property ResourceType() As ResourceType
        Get
            Return Me.resourceTypeField
        End Get
        Set
            Me.resourceTypeField = value
        End Set
    End Property
    
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Marked IsNullable, so an unset group travels as nil rather than being dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResourceGroupID() As System.Nullable(Of Integer)
        Get
            Return Me.resourceGroupIDField
        End Get
        Set
            Me.resourceGroupIDField = value
        End Set
    End Property
    
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because this is a non-nullable Boolean, the element is always sent, as true or false.
    ''' </summary>
    Public Property Enabled() As [Boolean]
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nil when unset, otherwise written as an XML date-time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EnabledStartDate() As System.Nullable(Of Date)
        Get
            Return Me.enabledStartDateField
        End Get
        Set
            Me.enabledStartDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nil-or-date rule as EnabledStartDate; both are written even when neither is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EnabledEndDate() As System.Nullable(Of Date)
        Get
            Return Me.enabledEndDateField
        End Get
        Set
            Me.enabledEndDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Integer-valued item; IntegerValue is always serialized, so an unassigned value is sent as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetIntItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private integerValueField As Integer
    
    Public Property IntegerValue() As Integer
        Get
            Return Me.integerValueField
        End Get
        Set
            Me.integerValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Decimal-valued item; like the Integer variant, an unassigned DecimalValue is sent as 0, and no
''' rounding or scale is applied here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetDecimalItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private decimalValueField As Decimal
    
    Public Property DecimalValue() As Decimal
        Get
            Return Me.decimalValueField
        End Get
        Set
            Me.decimalValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Text item; Text is omitted from the XML when Nothing and written as element text, with reserved
''' characters escaped, otherwise.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetTextItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private textField As String
    
    Public Property Text() As String
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
        End Set
    End Property
End Class

''' <summary>
''' Date item whose value is a non-nullable Date. It is always serialized, so an unassigned request
''' sends Date.MinValue rather than leaving the element out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetDateItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private dateField As Date
    
    ''' <summary>
    ''' Brackets escape the Date keyword; the element is still named Date.
    ''' </summary>
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
        End Set
    End Property
End Class

''' <summary>
''' Boolean item; BooleanValue defaults to False and is always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetBooleanItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private booleanValueField As [Boolean]
    
    Public Property BooleanValue() As [Boolean]
        Get
            Return Me.booleanValueField
        End Get
        Set
            Me.booleanValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Image item whose data is a String, not a byte array. The serializer therefore writes the text
''' unchanged and does no base64 encoding of its own: the caller must pass text that is already
''' base64.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetImageItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private base64ImageDataField As String
    
    Public Property Base64ImageData() As String
        Get
            Return Me.base64ImageDataField
        End Get
        Set
            Me.base64ImageDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Drop-down item whose choices arrive as one string, not an array; no splitting or parsing of it
''' happens here. DefaultSelectedValue is not checked against DropDownValues, so a default missing
''' from the list goes through unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetDropDownItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private dropDownValuesField As String
    
    Private defaultSelectedValueField As String
    
    Public Property DropDownValues() As String
        Get
            Return Me.dropDownValuesField
        End Get
        Set
            Me.dropDownValuesField = value
        End Set
    End Property
    
    Public Property DefaultSelectedValue() As String
        Get
            Return Me.defaultSelectedValueField
        End Get
        Set
            Me.defaultSelectedValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Banner item. Its own Description sits alongside the base class's Comment without clashing. Image
''' data is again a pre-encoded string. The two enum properties are written as member names, and
''' AssociatedDataSets is an optional string array. Nothing links BannerURL to BannerClickEvent, so
''' any combination is accepted here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetBannerItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private titleField As String
    
    Private descriptionField As String
    
    Private bannerImageBase64Field As String
    
    Private bannerHoverTextField As String
    
    Private bannerURLField As String
    
    Private bannerClickEventField As BannerClickEvent
    
    Private bannerTypeField As BannerType
    
    ''' <summary>
    ''' An array field that starts as Nothing; while it stays Nothing the serializer writes no
    ''' AssociatedDataSets element.
    ''' </summary>
    Private associatedDataSetsField() As String
    
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property BannerImageBase64() As String
        Get
            Return Me.bannerImageBase64Field
        End Get
        Set
            Me.bannerImageBase64Field = value
        End Set
    End Property
    
    Public Property BannerHoverText() As String
        Get
            Return Me.bannerHoverTextField
        End Get
        Set
            Me.bannerHoverTextField = value
        End Set
    End Property
    
    Public Property BannerURL() As String
        Get
            Return Me.bannerURLField
        End Get
        Set
            Me.bannerURLField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Enum member name on the wire; an undefined numeric value cannot be written.
    ''' </summary>
    Public Property BannerClickEvent() As BannerClickEvent
        Get
            Return Me.bannerClickEventField
        End Get
        Set
            Me.bannerClickEventField = value
        End Set
    End Property
    
    Public Property BannerType() As BannerType
        Get
            Return Me.bannerTypeField
        End Get
        Set
            Me.bannerTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored array itself, not a copy, so changing its elements after
    ''' assignment changes what is later serialized. A non-empty array is written as an
    ''' AssociatedDataSets element holding one string child per entry.
    ''' </summary>
    Public Property AssociatedDataSets() As String()
        Get
            Return Me.associatedDataSetsField
        End Get
        Set
            Me.associatedDataSetsField = value
        End Set
    End Property
End Class

''' <summary>
''' Carousel item: a string array of slides plus a CarouselType enum. The array is omitted when
''' Nothing, and an empty array is written as an empty wrapper element. Slide order in the XML
''' follows array order, and slide contents are not interpreted here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetCarouselItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private carouselSlidesField() As String
    
    Private carouselTypeField As CarouselType
    
    ''' <summary>
    ''' Shares its array reference with the caller in both directions, since neither accessor copies
    ''' it.
    ''' </summary>
    Public Property CarouselSlides() As String()
        Get
            Return Me.carouselSlidesField
        End Get
        Set
            Me.carouselSlidesField = value
        End Set
    End Property
    
    Public Property CarouselType() As CarouselType
        Get
            Return Me.carouselTypeField
        End Get
        Set
            Me.carouselTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Widget item carrying markup, script and style text as three separate strings. The serializer
''' escapes them as element text, so Html set to "&lt;div&gt;" appears in the XML as
''' "&amp;lt;div&amp;gt;" and is restored when the XML is read back. Nothing here validates or
''' sanitizes the contents.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetWidgetItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private htmlField As String
    
    Private javascriptField As String
    
    Private cssField As String
    
    Public Property Html() As String
        Get
            Return Me.htmlField
        End Get
        Set
            Me.htmlField = value
        End Set
    End Property
    
    Public Property Javascript() As String
        Get
            Return Me.javascriptField
        End Get
        Set
            Me.javascriptField = value
        End Set
    End Property
    
    Public Property Css() As String
        Get
            Return Me.cssField
        End Get
        Set
            Me.cssField = value
        End Set
    End Property
End Class

''' <summary>
''' Data-set item: a type label plus an array of values. The class does not check the values against
''' the label; the array is omitted when Nothing, and each entry otherwise becomes its own string
''' child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class CreateResourceSetDataSetItemRequest
    Inherits BaseCreateResourceSetItemRequest
    
    Private dataSetTypeField As String
    
    Private dataSetValuesField() As String
    
    Public Property DataSetType() As String
        Get
            Return Me.dataSetTypeField
        End Get
        Set
            Me.dataSetTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored array reference directly, so later edits by the caller show up in the
    ''' serialized output.
    ''' </summary>
    Public Property DataSetValues() As String()
        Get
            Return Me.dataSetValuesField
        End Get
        Set
            Me.dataSetValuesField = value
        End Set
    End Property
End Class

''' <summary>
''' Picks out one item by the same three values that BaseCreateResourceSetItemRequest places first:
''' set key, resource name and culture code. It inherits ApiRequest directly rather than the item
''' base, so none of the item's other fields are sent. ResourceSetID is always written; each string
''' is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteResourceSetItemRequest
    Inherits ApiRequest
    
    Private resourceSetIDField As Integer
    
    Private resourceNameField As String
    
    Private cultureCodeField As String
    
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    Public Property ResourceName() As String
        Get
            Return Me.resourceNameField
        End Get
        Set
            Me.resourceNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free-text culture code; no format check is applied before serialization.
    ''' </summary>
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Item query keyed by optional strings plus an optional set number. The strings are dropped from
''' the XML when Nothing, while ResourceSetID is always present, as a number or as nil. Version is
''' plain text, so no version comparison happens in this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetItemsRequest
    Inherits ApiRequest
    
    Private subscriptionKeyField As String
    
    Private versionField As String
    
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Nullable, so "no set given" is sent as nil and stays distinct from set 0.
    ''' </summary>
    Private resourceSetIDField As System.Nullable(Of Integer)
    
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResourceSetID() As System.Nullable(Of Integer)
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Sends a batch of check-in records of the ResourceSetSubscriptionCheckIn type together with the
''' Full flag. The array is omitted when Nothing, and each element is otherwise serialized as a
''' nested ResourceSetSubscriptionCheckIn element in array order. Full defaults to False and is
''' always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetResourceSetSubscriptionUpdatesRequest
    Inherits ApiRequest
    
    Private resourceSubscriptionsField() As ResourceSetSubscriptionCheckIn
    
    Private fullField As [Boolean]
    
    ''' <summary>
    ''' Neither accessor copies the array, so the caller and this request hold the same instance.
    ''' </summary>
    Public Property ResourceSubscriptions() As ResourceSetSubscriptionCheckIn()
        Get
            Return Me.resourceSubscriptionsField
        End Get
        Set
            Me.resourceSubscriptionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Non-nullable Boolean, always present in the XML; only true or false can be expressed, never
    ''' "unspecified".
    ''' </summary>
    Public Property Full() As [Boolean]
        Get
            Return Me.fullField
        End Get
        Set
            Me.fullField = value
        End Set
    End Property
End Class
