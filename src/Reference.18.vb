' Defines request payloads that the XmlSerializer turns into elements in the API's XML namespace:
' updating or deleting a customer's extended record, listing files, reading one file's contents,
' replacing an item's kit members, and sending an email. Each class derives from ApiRequest and
' only holds values; callers set properties, then the serializer reads every public read/write
' property to build the message, so the only order needed is that values are set before
' serialization. Integer properties are always written, with 0 when unset. Nullable(Of Integer)
' and strings marked IsNullable write an explicit nil element for Nothing, while unmarked strings
' are left out. No value is checked here, and Option Strict Off allows implicit narrowing
' conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class UpdateCustomerExtendedRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' A plain Integer cannot be Nothing and has no matching Specified member, so the serializer
    ''' always writes it; a caller who fills only CustomerKey still sends CustomerID as 0.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Written as 0 when never set, the same as CustomerID, so a missing group cannot be told apart
    ''' from group 0 in the message.
    ''' </summary>
    Private extendedGroupIDField As Integer
    
    ''' <summary>
    ''' Sent beside the customer and group values on every update; like them, an unset value goes
    ''' out as 0 rather than being omitted.
    ''' </summary>
    Private customerExtendedIDField As Integer
    
    ''' <summary>
    ''' The first of thirty free-text slots that all follow one pattern: their properties carry
    ''' IsNullable, so Nothing becomes an element marked xsi:nil while an empty string becomes an
    ''' empty element, and the two reach the receiver differently.
    ''' </summary>
    Private field1Field As String
    
    Private field2Field As String
    
    Private field3Field As String
    
    Private field4Field As String
    
    Private field5Field As String
    
    Private field6Field As String
    
    Private field7Field As String
    
    Private field8Field As String
    
    Private field9Field As String
    
    Private field10Field As String
    
    Private field11Field As String
    
    Private field12Field As String
    
    Private field13Field As String
    
    Private field14Field As String
    
    Private field15Field As String
    
    ''' <summary>
    ''' Field16 through Field30 behave exactly like Field1; renaming any property changes its
    ''' element name, because no explicit element name is given.
    ''' </summary>
    Private field16Field As String
    
    Private field17Field As String
    
    Private field18Field As String
    
    Private field19Field As String
    
    Private field20Field As String
    
    Private field21Field As String
    
    Private field22Field As String
    
    Private field23Field As String
    
    Private field24Field As String
    
    Private field25Field As String
    
    Private field26Field As String
    
    Private field27Field As String
    
    Private field28Field As String
    
    Private field29Field As String
    
    Private field30Field As String
    
    ''' <summary>
    ''' Unlike the Field slots, CustomerKey has no IsNullable, so Nothing makes the serializer leave
    ''' the element out completely instead of writing a nil marker.
    ''' </summary>
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            ' The setter stores the value as given, so negative or zero IDs pass through unchanged
            ' to the message.
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExtendedGroupID() As Integer
        Get
            Return Me.extendedGroupIDField
        End Get
        Set
            Me.extendedGroupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerExtendedID() As Integer
        Get
            Return Me.customerExtendedIDField
        End Get
        Set
            Me.customerExtendedIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field1() As String
        Get
            ' Returns the stored reference unchanged; reading it never replaces Nothing with an
            ' empty string.
            Return Me.field1Field
        End Get
        Set
            ' Storing Nothing here is meaningful, since it later produces the nil element rather
            ' than an omitted one.
            Me.field1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set
            Me.field11Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set
            Me.field12Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set
            Me.field13Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set
            Me.field14Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set
            Me.field15Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field16() As String
        Get
            Return Me.field16Field
        End Get
        Set
            Me.field16Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field17() As String
        Get
            Return Me.field17Field
        End Get
        Set
            Me.field17Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field18() As String
        Get
            Return Me.field18Field
        End Get
        Set
            Me.field18Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field19() As String
        Get
            Return Me.field19Field
        End Get
        Set
            Me.field19Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field20() As String
        Get
            Return Me.field20Field
        End Get
        Set
            Me.field20Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field21() As String
        Get
            Return Me.field21Field
        End Get
        Set
            Me.field21Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field22() As String
        Get
            Return Me.field22Field
        End Get
        Set
            Me.field22Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field23() As String
        Get
            Return Me.field23Field
        End Get
        Set
            Me.field23Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field24() As String
        Get
            Return Me.field24Field
        End Get
        Set
            Me.field24Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field25() As String
        Get
            Return Me.field25Field
        End Get
        Set
            Me.field25Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field26() As String
        Get
            Return Me.field26Field
        End Get
        Set
            Me.field26Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field27() As String
        Get
            Return Me.field27Field
        End Get
        Set
            Me.field27Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field28() As String
        Get
            Return Me.field28Field
        End Get
        Set
            Me.field28Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field29() As String
        Get
            Return Me.field29Field
        End Get
        Set
            Me.field29Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field30() As String
        Get
            Return Me.field30Field
        End Get
        Set
            ' Last of the thirty slots; the class has no indexer or collection over them, so code
            ' that fills slots by number must name each property.
            Me.field30Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            ' The getter hands back whatever was stored, including Nothing, which leaves this
            ' element out of the update.
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class DeleteCustomerExtendedRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Deletion carries the same identifying values as the update request but none of the Field
    ''' slots; an unset value is still sent as 0.
    ''' </summary>
    Private customerIDField As Integer
    
    Private extendedGroupIDField As Integer
    
    Private customerExtendedIDField As Integer
    
    ''' <summary>
    ''' Nothing here leaves the CustomerKey element out, so only the numeric values then identify
    ''' the record.
    ''' </summary>
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExtendedGroupID() As Integer
        Get
            Return Me.extendedGroupIDField
        End Get
        Set
            Me.extendedGroupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerExtendedID() As Integer
        Get
            Return Me.customerExtendedIDField
        End Get
        Set
            ' No check stops this from staying 0; the request is serialized with whatever values
            ' are present.
            Me.customerExtendedIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetFilesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Always serialized, so a request built only with CustomerKey still carries CustomerID 0.
    ''' </summary>
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' A Nullable(Of Integer) so that no folder can be expressed: with IsNullable, a value without
    ''' HasValue is written as a nil element rather than as 0.
    ''' </summary>
    Private parentFolderIDField As System.Nullable(Of Integer)
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentFolderID() As System.Nullable(Of Integer)
        Get
            Return Me.parentFolderIDField
        End Get
        Set
            ' Assigning an Integer here wraps it automatically; assigning Nothing clears HasValue
            ' and yields the nil element.
            Me.parentFolderIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetFileContentsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' No IsNullable, so a Nothing file name is left out of the message while an empty string is
    ''' sent as an empty element.
    ''' </summary>
    Private fileNameField As String
    
    ''' <summary>
    ''' Nullable so a request can carry the file name without a file ID; Nothing is sent as a nil
    ''' element, not dropped.
    ''' </summary>
    Private fileIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Same nil handling as FileID; both may be set at once, and this class does not choose which
    ''' one identifies the file.
    ''' </summary>
    Private parentFolderIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Declared as a plain Integer, unlike the nullable IDs above it, so it is always present and
    ''' defaults to 0.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Left out of the message when Nothing, since the property has no IsNullable.
    ''' </summary>
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property FileName() As String
        Get
            ' Returns the name exactly as stored; no trimming or path handling happens in this
            ' class.
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FileID() As System.Nullable(Of Integer)
        Get
            ' Callers should test HasValue before reading Value, because Value throws when the
            ' field holds no number.
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentFolderID() As System.Nullable(Of Integer)
        Get
            Return Me.parentFolderIDField
        End Get
        Set
            Me.parentFolderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            Me.customerKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SetItemKitMembersRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Serialized as a string element that is left out when Nothing; no check ties it to the
    ''' members listed below.
    ''' </summary>
    Private parentItemCodeField As String
    
    ''' <summary>
    ''' The array becomes an ItemKitMembers wrapper holding one element per entry, named after
    ''' KitMember; Nothing leaves out the wrapper and an empty array writes an empty wrapper, which
    ''' the receiver sees differently.
    ''' </summary>
    Private itemKitMembersField() As KitMember
    
    '''<remarks/>
    Public Property ParentItemCode() As String
        Get
            Return Me.parentItemCodeField
        End Get
        Set
            Me.parentItemCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemKitMembers() As KitMember()
        Get
            ' Returns the same array object, not a copy, so changing its elements through the
            ' result changes this request.
            Return Me.itemKitMembersField
        End Get
        Set
            ' Only the reference is stored, so changes the caller makes to the array after this
            ' assignment still appear when the request is serialized.
            Me.itemKitMembersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class SendEmailRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The only CustomerID among these requests that is nullable; with IsNullable, Nothing is sent
    ''' as a nil element, so an email need not name a customer.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Sent as given with no address parsing; Nothing leaves the element out.
    ''' </summary>
    Private mailFromField As String
    
    ''' <summary>
    ''' Held as one string, so any list of recipients is whatever text the caller puts here; no
    ''' splitting or checking happens in this class.
    ''' </summary>
    Private mailToField As String
    
    Private subjectField As String
    
    ''' <summary>
    ''' Written as element text, so the serializer escapes characters such as angle brackets and
    ''' ampersands; this class adds no markup of its own.
    ''' </summary>
    Private bodyField As String
    
    Private customerKeyField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            ' Test HasValue first; Value throws when no customer ID has been set.
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MailFrom() As String
        Get
            Return Me.mailFromField
        End Get
        Set
            Me.mailFromField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MailTo() As String
        Get
            Return Me.mailToField
        End Get
        Set
            Me.mailToField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Subject]() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            ' The body is stored unchanged; a Nothing body leaves the element out, while an empty
            ' string sends an empty one.
            Me.bodyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            ' Carried as a plain string and, unlike CustomerID here, left out completely when
            ' Nothing.
            Return Me.customerKeyField
        End Get
        Set
            ' Setting this does not clear or check CustomerID, so both can be sent together.
            Me.customerKeyField = value
        End Set
    End Property
End Class
