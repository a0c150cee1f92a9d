' Declares the request messages a SOAP client serializes with XmlSerializer, one class per call,
' each inheriting ApiRequest and placed in the same XML namespace. Each class only carries values:
' every property reads and writes a private backing field directly, with no validation, defaulting
' or conversion. Calling code fills the properties, and the serializer then reads them to build
' the XML body. Each property's type and attributes decide whether a value that was never set is
' sent as a zero, as an explicit nil element, or left out. Instances share no state, and the only
' ordering rule is that properties must be set before the request is sent.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every class below carries these same five attributes. GeneratedCode marks the class as tool
''' output, and Serializable lets runtime serializers copy the private fields. DebuggerStepThrough
''' makes the debugger step over the accessors, and DesignerCategory("code") makes the IDE open the
''' file as code rather than in a designer. XmlType puts the type into the service namespace, so
''' editing that namespace changes the qualified name of every element the service receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetSchemaRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Backing store for SchemaName. The property has no IsNullable attribute, so when this is
    ''' Nothing XmlSerializer leaves the SchemaName element out of the message entirely rather than
    ''' writing a nil element.
    ''' </summary>
    Private schemaNameField As String
    
    '''<remarks/>
    Public Property SchemaName() As String
        Get
            ' Returns the stored reference unchanged, so reading the property twice gives the same
            ' string instance.
            Return Me.schemaNameField
        End Get
        Set
            ' Accepts any string, including Nothing, with no trimming or length check; whatever is
            ' stored here is exactly what gets serialized.
            Me.schemaNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetEntityRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' SchemaName and EntityName are plain strings, and each is omitted from the XML on its own
    ''' when it is Nothing. Setting only EntityName therefore sends a message containing a single
    ''' EntityName element.
    ''' </summary>
    Private schemaNameField As String
    
    ''' <summary>
    ''' XmlSerializer emits elements in the order the properties are declared, so EntityName follows
    ''' SchemaName; reordering the properties would change the order on the wire.
    ''' </summary>
    Private entityNameField As String
    
    '''<remarks/>
    Public Property SchemaName() As String
        Get
            Return Me.schemaNameField
        End Get
        Set
            Me.schemaNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntityName() As String
        Get
            Return Me.entityNameField
        End Get
        Set
            Me.entityNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetEmailAttachmentRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CustomerID, MailID and AttachmentID are non-nullable Integers with no matching Specified
    ''' flag, so they are always serialized. A field never assigned goes out as 0, and a caller
    ''' cannot leave one of them out.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Worked case: setting only MailID = 5 and AttachmentID = 2 still produces CustomerID 0 in the
    ''' message, alongside MailID 5 and AttachmentID 2.
    ''' </summary>
    Private mailIDField As Integer
    
    Private attachmentIDField As Integer
    
    ''' <summary>
    ''' Unlike the three Integer IDs, CustomerKey can be absent. When it is Nothing the element is
    ''' dropped, so a request that names the customer only by key still carries CustomerID 0.
    ''' </summary>
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            ' Reads back 0 until a setter runs, because an Integer field starts at its type's zero
            ' value.
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MailID() As Integer
        Get
            Return Me.mailIDField
        End Get
        Set
            Me.mailIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AttachmentID() As Integer
        Get
            Return Me.attachmentIDField
        End Get
        Set
            Me.attachmentIDField = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomReportRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' ReportID is a non-nullable Integer, so it is always written, as 0 if never set.
    ''' </summary>
    Private reportIDField As Integer
    
    ''' <summary>
    ''' Holds the parameter list as an array. XmlSerializer writes it as a Parameters wrapper
    ''' element with one ParameterRequest child per array entry. A Nothing array omits the wrapper,
    ''' while an empty array writes an empty wrapper; the two produce different XML.
    ''' </summary>
    Private parametersField() As ParameterRequest
    
    '''<remarks/>
    Public Property ReportID() As Integer
        Get
            Return Me.reportIDField
        End Get
        Set
            Me.reportIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Parameters() As ParameterRequest()
        Get
            ' Returns the stored array itself, not a copy, so changing its elements after reading
            ' the property alters the request that will be sent.
            Return Me.parametersField
        End Get
        Set
            ' Keeps the caller's array reference as is. Later edits the caller makes to that same
            ' array show up in this request, and a Nothing entry inside the array is handed to the
            ' serializer unchecked.
            Me.parametersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerSiteRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' WebAlias is a plain string, so it is left out of the XML when Nothing.
    ''' </summary>
    Private webAliasField As String
    
    ''' <summary>
    ''' Unlike the Integer CustomerID on most other requests, this one is Nullable and marked
    ''' IsNullable. With no value it is sent as an element carrying xsi:nil="true", and set to 7 it
    ''' is sent as 7. The element is therefore present either way.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private customerKeyField As String
    
    '''<remarks/>
    Public Property WebAlias() As String
        Get
            Return Me.webAliasField
        End Get
        Set
            Me.webAliasField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            ' A caller should test HasValue before reading Value. Reading Value on an empty
            ' Nullable throws InvalidOperationException.
            Return Me.customerIDField
        End Get
        Set
            ' Assigning Nothing clears HasValue, which switches the serialized form back to the
            ' nil element.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerNotesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CustomerID and CustomerKey have the same shape here as in the billing, balances and binary
    ''' preference requests. The Integer is always serialized, and the string only when it is not
    ''' Nothing.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' When this is Nothing the CustomerKey element is omitted, and the message then identifies the
    ''' customer only through CustomerID, which may be 0.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerExtendedRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' ExtendedGroupID is the only non-nullable Integer in this request, so it is always sent, as 0
    ''' if never assigned.
    ''' </summary>
    Private extendedGroupIDField As Integer
    
    ''' <summary>
    ''' CustomerID and CustomerExtendedID are Nullable with IsNullable, so each appears either with
    ''' its number or as an explicit nil element, never omitted.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private customerExtendedIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Field1 through Field30 are all strings marked IsNullable. So unlike CustomerKey, a Nothing
    ''' value is still written as a nil element. A request that sets only Field3 carries Field3 plus
    ''' 29 nil Field elements, 30 in total.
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
    ''' GreaterThanCustomerExtendedID, GreaterThanModifiedDate and BatchSize follow the same
    ''' Nullable-with-nil pattern. Leaving them empty sends three nil elements rather than dropping
    ''' them.
    ''' </summary>
    Private greaterThanCustomerExtendedIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Serialized as xs:dateTime. XmlSerializer writes a Utc value with a Z suffix, a Local value
    ''' with the machine's offset, and an Unspecified value with no zone. The DateTime Kind the
    ''' caller supplies therefore changes the text that is sent.
    ''' </summary>
    Private greaterThanModifiedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' There is no range check on the size, so zero or negative numbers pass straight into the
    ''' message.
    ''' </summary>
    Private batchSizeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' CustomerKey here lacks IsNullable, unlike the Field properties above it. It is the only
    ''' string in this class that disappears from the XML when Nothing.
    ''' </summary>
    Private customerKeyField As String
    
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerExtendedID() As System.Nullable(Of Integer)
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
            ' Returns Nothing when Field1 was never assigned, which is also what the serializer
            ' turns into the nil element.
            Return Me.field1Field
        End Get
        Set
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
            ' Field30 is the last of the thirty Field properties; adding another slot needs its
            ' own backing field and property following the same pattern.
            Return Me.field30Field
        End Get
        Set
            Me.field30Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GreaterThanCustomerExtendedID() As System.Nullable(Of Integer)
        Get
            Return Me.greaterThanCustomerExtendedIDField
        End Get
        Set
            Me.greaterThanCustomerExtendedIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GreaterThanModifiedDate() As System.Nullable(Of Date)
        Get
            ' Returns the Nullable as stored, so HasValue distinguishes "no date" from a real
            ' date, and DateTime.MinValue is never substituted.
            Return Me.greaterThanModifiedDateField
        End Get
        Set
            Me.greaterThanModifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BatchSize() As System.Nullable(Of Integer)
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerBillingRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CustomerID cannot be omitted: it is serialized even when it holds 0.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' CustomerKey is optional on the wire: when it is Nothing the element is absent instead of
    ''' being written empty.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCustomerBalancesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Same layout as the billing request. The Integer CustomerID always goes out, and CustomerKey
    ''' only when assigned.
    ''' </summary>
    Private customerIDField As Integer
    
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCountryRegionsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CountryCode is a plain string, so a Nothing value sends a request body with no CountryCode
    ''' element at all. The code applies no format or length check.
    ''' </summary>
    Private countryCodeField As String
    
    '''<remarks/>
    Public Property CountryCode() As String
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCompanyNewsItemRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' NewsID is a non-nullable Integer, so a request built without setting it asks for NewsID 0.
    ''' </summary>
    Private newsIDField As Integer
    
    '''<remarks/>
    Public Property NewsID() As Integer
        Get
            Return Me.newsIDField
        End Get
        Set
            Me.newsIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetCompanyNewsRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' StartDate and EndDate are Nullable dates marked IsNullable, so either bound left empty is
    ''' sent as a nil element. No check here makes StartDate earlier than EndDate.
    ''' </summary>
    Private startDateField As System.Nullable(Of Date)
    
    Private endDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' DepartmentType is a Nullable Integer rather than an enum, so any whole number, or nil when
    ''' empty, is passed through as given.
    ''' </summary>
    Private departmentTypeField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EndDate() As System.Nullable(Of Date)
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DepartmentType() As System.Nullable(Of Integer)
        Get
            Return Me.departmentTypeField
        End Get
        Set
            Me.departmentTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetLanguagesRequest
    Inherits ApiRequest
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetBinaryPreferenceRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CustomerID follows the shared pattern: it is always serialized, with 0 standing for a value
    ''' that was never set.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, because there is no IsNullable attribute on CustomerKey.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Public Class GetAutoOrdersRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' CustomerID is required on the wire: as a plain Integer it is written on every request, even
    ''' when it is 0.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' AutoOrderID is Nullable with IsNullable. Leaving it empty sends a nil AutoOrderID element,
    ''' and setting it sends the number.
    ''' </summary>
    Private autoOrderIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' XmlSerializer writes this enum by member name, not by its number, and sends nil when empty.
    ''' If a value is cast to AutoOrderStatusType but is not a defined member, serialization fails
    ''' with InvalidOperationException.
    ''' </summary>
    Private autoOrderStatusField As System.Nullable(Of AutoOrderStatusType)
    
    ''' <summary>
    ''' The only member of this request that is dropped, not nil'd, when absent: a Nothing
    ''' CustomerKey leaves no element behind.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AutoOrderID() As System.Nullable(Of Integer)
        Get
            Return Me.autoOrderIDField
        End Get
        Set
            Me.autoOrderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AutoOrderStatus() As System.Nullable(Of AutoOrderStatusType)
        Get
            ' Returns the stored Nullable enum. Callers must check HasValue before reading Value.
            Return Me.autoOrderStatusField
        End Get
        Set
            Me.autoOrderStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set
            ' Stores the key with no validation, so the serializer passes an empty string through
            ' as-is.
            Me.customerKeyField = value
        End Set
    End Property
End Class
