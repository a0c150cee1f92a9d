' Defines the request messages for an XML web service: creating vendor bills, point transactions,
' mail folders, guests, extended schemas, entities, email templates and emails, changing order
' status singly or in batch, authenticating users and customers, appending customer notes and
' adjusting inventory. Each class holds private backing fields behind plain get/set properties
' with no logic. A caller fills one in and hands it to XmlSerializer, which writes each property
' as an element named after it in the api.exigo.com namespace, so values go out exactly as
' assigned and the properties can be set in any order. Optional numbers and dates use Nullable
' with IsNullable, plain Integer, Decimal and Date values have no empty state, and many classes
' carry both a numeric ID and a string key for the same record.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateVendorBillRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Nullable so the status can be left unset; with no value assigned it holds Nothing rather
    ''' than 0, and the property's IsNullable attribute decides how that reaches the XML.
    ''' </summary>
    Private vendorBillStatusTypeIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Integer has no Nothing state, so a request built without setting CustomerID carries 0, which
    ''' cannot be told apart from an explicit 0; nothing in this class rejects it or makes it yield
    ''' to CustomerKey.
    ''' </summary>
    Private customerIDField As Integer
    
    Private currencyCodeField As String
    
    ''' <summary>
    ''' An unset DueDate holds Date.MinValue and is written as 0001-01-01T00:00:00. XmlSerializer
    ''' adds an offset according to the value's Kind: a Utc date gets a trailing Z, a Local one its
    ''' local offset, an Unspecified one none.
    ''' </summary>
    Private dueDateField As Date
    
    ''' <summary>
    ''' Decimal is written with XmlConvert in invariant format whatever the thread culture, and its
    ''' scale is kept: 1234.50 becomes "1234.50", never "1234,50". No sign or range check happens
    ''' here.
    ''' </summary>
    Private amountField As Decimal
    
    Private referenceField As String
    
    Private notesField As String
    
    ''' <summary>
    ''' String references that are Nothing are left out of the XML entirely, unlike the IsNullable
    ''' numbers, which emit a nil element; an empty string "" is still written as an empty element.
    ''' </summary>
    Private customerKeyField As String
    
    ''' <summary>
    ''' Same optional pattern as the status ID: Nothing marks "no taxable period" and stays distinct
    ''' from a period numbered 0.
    ''' </summary>
    Private taxablePeriodTyField As System.Nullable(Of Integer)
    
    Private taxablePeriodIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write the element with xsi:nil="true" when the value is
    ''' Nothing instead of omitting it; removing the attribute would switch such values to omission,
    ''' changing what the receiver sees.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property VendorBillStatusTypeID() As System.Nullable(Of Integer)
        Get
            Return Me.vendorBillStatusTypeIDField
        End Get
        Set
            Me.vendorBillStatusTypeIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names come from property names, so renaming any public property here changes the XML
    ''' contract even though the VB code still compiles.
    ''' </summary>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property
    
    Public Property DueDate() As Date
        Get
            Return Me.dueDateField
        End Get
        Set
            Me.dueDateField = value
        End Set
    End Property
    
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property Reference() As String
        Get
            Return Me.referenceField
        End Get
        Set
            Me.referenceField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TaxablePeriodTy() As System.Nullable(Of Integer)
        Get
            Return Me.taxablePeriodTyField
        End Get
        Set
            Me.taxablePeriodTyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TaxablePeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.taxablePeriodIDField
        End Get
        Set
            Me.taxablePeriodIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreatePointTransactionRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Plain Integer like CustomerID: 0 when unset, with no separate "not given" state.
    ''' </summary>
    Private pointAccountIDField As Integer
    
    Private customerIDField As Integer
    
    Private amountField As Decimal
    
    Private referenceField As String
    
    ''' <summary>
    ''' An unset TransactionType holds the enum's zero value. XmlSerializer writes enum values by
    ''' member name, and a number with no matching member cannot be written that way, so
    ''' serialization fails rather than sending it.
    ''' </summary>
    Private transactionTypeField As PointTransactionType
    
    Private customerKeyField As String
    
    Public Property PointAccountID() As Integer
        Get
            Return Me.pointAccountIDField
        End Get
        Set
            Me.pointAccountIDField = value
        End Set
    End Property
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The class puts no constraint on sign, so any debit or credit meaning of a negative Amount is
    ''' decided by the receiver, not here.
    ''' </summary>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    
    Public Property Reference() As String
        Get
            Return Me.referenceField
        End Get
        Set
            Me.referenceField = value
        End Set
    End Property
    
    Public Property TransactionType() As PointTransactionType
        Get
            Return Me.transactionTypeField
        End Get
        Set
            Me.transactionTypeField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateMailFolderRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' As in the other requests, both CustomerID and CustomerKey are serialized when set; this
    ''' class does not choose between them.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Held as given, with no trimming or length check; Nothing omits the element.
    ''' </summary>
    Private mailFolderNameField As String
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property MailFolderName() As String
        Get
            Return Me.mailFolderNameField
        End Get
        Set
            Me.mailFolderNameField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateGuestRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The five generic date slots are Nullable with IsNullable, so each unset slot is sent as an
    ''' explicit nil element rather than Date.MinValue.
    ''' </summary>
    Private date1Field As System.Nullable(Of Date)
    
    Private date2Field As System.Nullable(Of Date)
    
    Private date3Field As System.Nullable(Of Date)
    
    Private date4Field As System.Nullable(Of Date)
    
    Private date5Field As System.Nullable(Of Date)
    
    ''' <summary>
    ''' HostID is a plain Integer while PartyID and CustomerID below are Nullable, so a guest
    ''' request always holds a host number, 0 if unassigned, but may leave party and customer empty.
    ''' </summary>
    Private hostIDField As Integer
    
    Private partyIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Unlike the other requests, where CustomerID is a plain Integer, here it is Nullable, so a
    ''' guest need not point to an existing customer; Nothing goes out as nil, not 0.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private firstNameField As String
    
    Private middleNameField As String
    
    Private lastNameField As String
    
    Private nameSuffixField As String
    
    Private companyField As String
    
    ''' <summary>
    ''' Nullable wrapper around the Gender enum: Nothing is sent as nil, while a set value is
    ''' written by member name.
    ''' </summary>
    Private genderField As System.Nullable(Of Gender)
    
    ''' <summary>
    ''' Non-nullable, so an unset LanguageID is 0.
    ''' </summary>
    Private languageIDField As Integer
    
    ''' <summary>
    ''' Nullable Integer rather than an enum, so any number passes through unchecked.
    ''' </summary>
    Private guestStatusField As System.Nullable(Of Integer)
    
    Private address1Field As String
    
    Private address2Field As String
    
    Private address3Field As String
    
    Private cityField As String
    
    Private countyField As String
    
    Private stateField As String
    
    Private zipField As String
    
    Private countryField As String
    
    Private phoneField As String
    
    Private phone2Field As String
    
    Private mobilePhoneField As String
    
    Private emailField As String
    
    ''' <summary>
    ''' Field1 to Field15 are free-form strings with no fixed meaning in this class; each one left
    ''' Nothing is dropped from the XML independently.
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
    
    Private notesField As String
    
    ''' <summary>
    ''' EntryDate is a plain Date, unlike Date1 to Date5, so it cannot be left empty; unset it
    ''' carries Date.MinValue, with the same Kind-dependent offset rules as other dates.
    ''' </summary>
    Private entryDateField As Date
    
    Private customerKeyField As String
    
    ''' <summary>
    ''' Each nullable date property carries IsNullable so that Nothing serializes as xsi:nil,
    ''' keeping the element present for the receiver.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date1() As System.Nullable(Of Date)
        Get
            Return Me.date1Field
        End Get
        Set
            Me.date1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date2() As System.Nullable(Of Date)
        Get
            Return Me.date2Field
        End Get
        Set
            Me.date2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date3() As System.Nullable(Of Date)
        Get
            Return Me.date3Field
        End Get
        Set
            Me.date3Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date4() As System.Nullable(Of Date)
        Get
            Return Me.date4Field
        End Get
        Set
            Me.date4Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Date5() As System.Nullable(Of Date)
        Get
            Return Me.date5Field
        End Get
        Set
            Me.date5Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Getter and setter only copy the field; no validation happens on assignment.
    ''' </summary>
    Public Property HostID() As Integer
        Get
            Return Me.hostIDField
        End Get
        Set
            Me.hostIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PartyID() As System.Nullable(Of Integer)
        Get
            Return Me.partyIDField
        End Get
        Set
            Me.partyIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    Public Property Company() As String
        Get
            Return Me.companyField
        End Get
        Set
            Me.companyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Gender() As System.Nullable(Of Gender)
        Get
            Return Me.genderField
        End Get
        Set
            Me.genderField = value
        End Set
    End Property
    
    Public Property LanguageID() As Integer
        Get
            Return Me.languageIDField
        End Get
        Set
            Me.languageIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GuestStatus() As System.Nullable(Of Integer)
        Get
            Return Me.guestStatusField
        End Get
        Set
            Me.guestStatusField = value
        End Set
    End Property
    
    Public Property Address1() As String
        Get
            Return Me.address1Field
        End Get
        Set
            Me.address1Field = value
        End Set
    End Property
    
    Public Property Address2() As String
        Get
            Return Me.address2Field
        End Get
        Set
            Me.address2Field = value
        End Set
    End Property
    
    Public Property Address3() As String
        Get
            Return Me.address3Field
        End Get
        Set
            Me.address3Field = value
        End Set
    End Property
    
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    Public Property County() As String
        Get
            Return Me.countyField
        End Get
        Set
            Me.countyField = value
        End Set
    End Property
    
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    Public Property Zip() As String
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
        End Set
    End Property
    
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    Public Property Phone2() As String
        Get
            Return Me.phone2Field
        End Get
        Set
            Me.phone2Field = value
        End Set
    End Property
    
    Public Property MobilePhone() As String
        Get
            Return Me.mobilePhoneField
        End Get
        Set
            Me.mobilePhoneField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set
            Me.field1Field = value
        End Set
    End Property
    
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set
            Me.field11Field = value
        End Set
    End Property
    
    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set
            Me.field12Field = value
        End Set
    End Property
    
    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set
            Me.field13Field = value
        End Set
    End Property
    
    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set
            Me.field14Field = value
        End Set
    End Property
    
    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set
            Me.field15Field = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    Public Property EntryDate() As Date
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateExtendedDbSchemeRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The whole schema travels as one nested element built from the Schema type's own serializable
    ''' members; if left Nothing the element is omitted.
    ''' </summary>
    Private schemaField As Schema
    
    Public Property Schema() As Schema
        Get
            Return Me.schemaField
        End Get
        Set
            Me.schemaField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateEntityRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Same wrapper shape as the schema request: one nested object, omitted when Nothing.
    ''' </summary>
    Private entityField As Entity
    
    Public Property Entity() As Entity
        Get
            Return Me.entityField
        End Get
        Set
            Me.entityField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateEmailTemplateRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    Private descriptionField As String
    
    ''' <summary>
    ''' The template body is one string passed through untouched; any markup in it is escaped by
    ''' XmlSerializer as element text, so "&lt;b&gt;" goes out as "&amp;lt;b&amp;gt;".
    ''' </summary>
    Private contentField As String
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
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
    
    Public Property Content() As String
        Get
            Return Me.contentField
        End Get
        Set
            Me.contentField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateEmailRequest
    Inherits ApiRequest
    
    Private customerIDField As Integer
    
    ''' <summary>
    ''' The type name MailForderType is used as it stands; as an enum, an unset value is its zero
    ''' member.
    ''' </summary>
    Private mailFolderTypeField As MailForderType
    
    ''' <summary>
    ''' Enum-typed, so only defined member names reach the XML; the zero value applies when unset.
    ''' </summary>
    Private priorityField As MailPriority
    
    ''' <summary>
    ''' The property shares its name with its type MailStatusType; VB resolves that by context, and
    ''' the element name follows the property.
    ''' </summary>
    Private mailStatusTypeField As MailStatusType
    
    Private subjectField As String
    
    Private mailFromField As String
    
    ''' <summary>
    ''' Recipients are one string; no splitting, parsing or address validation happens here, and the
    ''' same holds for ReplyTo, MailCC and MailBCC.
    ''' </summary>
    Private mailToField As String
    
    Private replyToField As String
    
    Private mailCCField As String
    
    Private mailBCCField As String
    
    Private contentField As String
    
    ''' <summary>
    ''' Passed through as a plain string; nothing in this class reads or uses it.
    ''' </summary>
    Private smtpServerField As String
    
    ''' <summary>
    ''' Arrays serialize as a wrapper element named after the property with one child per item;
    ''' Nothing omits the wrapper, while an empty array writes an empty wrapper.
    ''' </summary>
    Private attachmentsField() As EmailAttachment
    
    ''' <summary>
    ''' Separate from Attachments, so newly supplied files and forwarded ones travel as two distinct
    ''' lists.
    ''' </summary>
    Private forwardedAttachmentsField() As ForwardedAttachment
    
    Private customerKeyField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property MailFolderType() As MailForderType
        Get
            Return Me.mailFolderTypeField
        End Get
        Set
            Me.mailFolderTypeField = value
        End Set
    End Property
    
    Public Property Priority() As MailPriority
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    Public Property MailStatusType() As MailStatusType
        Get
            Return Me.mailStatusTypeField
        End Get
        Set
            Me.mailStatusTypeField = value
        End Set
    End Property
    
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    Public Property MailFrom() As String
        Get
            Return Me.mailFromField
        End Get
        Set
            Me.mailFromField = value
        End Set
    End Property
    
    Public Property MailTo() As String
        Get
            Return Me.mailToField
        End Get
        Set
            Me.mailToField = value
        End Set
    End Property
    
    Public Property ReplyTo() As String
        Get
            Return Me.replyToField
        End Get
        Set
            Me.replyToField = value
        End Set
    End Property
    
    Public Property MailCC() As String
        Get
            Return Me.mailCCField
        End Get
        Set
            Me.mailCCField = value
        End Set
    End Property
    
    Public Property MailBCC() As String
        Get
            Return Me.mailBCCField
        End Get
        Set
            Me.mailBCCField = value
        End Set
    End Property
    
    Public Property Content() As String
        Get
            Return Me.contentField
        End Get
        Set
            Me.contentField = value
        End Set
    End Property
    
    Public Property SmtpServer() As String
        Get
            Return Me.smtpServerField
        End Get
        Set
            Me.smtpServerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Get returns the stored array itself, not a copy, so changing its items after assignment
    ''' changes what will be serialized.
    ''' </summary>
    Public Property Attachments() As EmailAttachment()
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    Public Property ForwardedAttachments() As ForwardedAttachment()
        Get
            Return Me.forwardedAttachmentsField
        End Get
        Set
            Me.forwardedAttachmentsField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ChangeOrderStatusBatchRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' One status applies to every entry in Details; the batch has no per-entry status here.
    ''' </summary>
    Private orderStatusField As OrderStatusType
    
    ''' <summary>
    ''' Nothing omits the Details wrapper and an empty array sends an empty one; neither is rejected
    ''' by this class.
    ''' </summary>
    Private detailsField() As OrderBatchDetailRequest
    
    Public Property OrderStatus() As OrderStatusType
        Get
            Return Me.orderStatusField
        End Get
        Set
            Me.orderStatusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like Attachments, the array reference is stored and returned as is, so the caller and the
    ''' request share it.
    ''' </summary>
    Public Property Details() As OrderBatchDetailRequest()
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ChangeOrderStatusRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' OrderID and OrderKey are two ways to name the order; both are serialized when set, and 0 is
    ''' sent for an unset ID.
    ''' </summary>
    Private orderIDField As Integer
    
    Private orderStatusField As OrderStatusType
    
    Private orderKeyField As String
    
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property OrderStatus() As OrderStatusType
        Get
            Return Me.orderStatusField
        End Get
        Set
            Me.orderStatusField = value
        End Set
    End Property
    
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AuthenticateUserRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Login name and password are plain strings held and serialized exactly as assigned.
    ''' </summary>
    Private loginNameField As String
    
    Private passwordField As String
    
    Public Property LoginName() As String
        Get
            Return Me.loginNameField
        End Get
        Set
            Me.loginNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The password is kept in a private field that is part of the object's state, so it is also
    ''' included whenever the object is serialized through SerializableAttribute, which works on
    ''' fields.
    ''' </summary>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AuthenticateCustomerRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Same two-field shape as AuthenticateUserRequest but a separate type, so the XML type name
    ''' tells the receiver which kind of login is meant.
    ''' </summary>
    Private loginNameField As String
    
    Private passwordField As String
    
    Public Property LoginName() As String
        Get
            Return Me.loginNameField
        End Get
        Set
            Me.loginNameField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AppendCustomerNotesRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Carries only the text to add; what existing notes it is combined with is decided by the
    ''' receiver.
    ''' </summary>
    Private notesField As String
    
    Private customerIDField As Integer
    
    Private customerKeyField As String
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class AdjustInventoryRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' Plain Integer, 0 when unset.
    ''' </summary>
    Private warehouseIDField As Integer
    
    ''' <summary>
    ''' Item codes are strings, so leading zeros and case are kept exactly as given.
    ''' </summary>
    Private itemCodeField As String
    
    ''' <summary>
    ''' Integer with no sign check, so a negative quantity is passed through as is; an unset one is
    ''' 0.
    ''' </summary>
    Private quantityField As Integer
    
    Private notesField As String
    
    Public Property WarehouseID() As Integer
        Get
            Return Me.warehouseIDField
        End Get
        Set
            Me.warehouseIDField = value
        End Set
    End Property
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
    
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
End Class
