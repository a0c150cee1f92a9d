' Defines request classes whose only job is to carry values that XmlSerializer writes as elements
' in the service's XML namespace. Each property only reads or writes its private backing field, so
' values are not checked or converted until the object is serialized. Both payout requests inherit
' the shared customer, bank account, reference, note, date and key members from
' BaseCreatePayoutRequest. The base class's XmlInclude list lets the serializer accept either
' subclass wherever the base type is expected. The party update and extended customer creation
' requests derive directly from ApiRequest and each have their own flat set of members.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


#Region "Classes"

''' <summary>
''' The XmlInclude entries let XmlSerializer handle a CreatePayoutRequest or FundPaymentCardRequest
''' passed where this base type is declared, marking the element with xsi:type. A new payout
''' subclass must be added here too, or serialization fails with an unknown-type error. The
''' serializer writes these base members before each subclass's own members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePayoutRequest)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FundPaymentCardRequest))>  _
Public Class BaseCreatePayoutRequest
    Inherits ApiRequest

    ''' <summary>
    ''' Integer fields default to 0 and have no Specified companion, so an unset ID is still sent as
    ''' an element with the value 0 rather than being left out.
    ''' </summary>
    Private customerIDField As Integer

    Private bankAccountIDField As Integer

    Private referenceField As String

    Private transactionNoteField As String

    ''' <summary>
    ''' A Nullable date lets the request tell an unset payment date apart from a real one. The
    ''' IsNullable flag on the property decides how that unset state appears in the XML.
    ''' </summary>
    Private paymentDateField As System.Nullable(Of Date)

    Private customerKeyField As String

    ''' <summary>
    ''' Because this is a plain Integer, an unset value is written as
    ''' &lt;CustomerID&gt;0&lt;/CustomerID&gt; and is not omitted.
    ''' </summary>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set(ByVal value As Integer)
            Me.customerIDField = value
        End Set
    End Property

    Public Property BankAccountID() As Integer
        Get
            Return Me.bankAccountIDField
        End Get
        Set(ByVal value As Integer)
            Me.bankAccountIDField = value
        End Set
    End Property

    ''' <summary>
    ''' A string left as Nothing is omitted from the XML, because XmlSerializer skips null
    ''' reference-type members unless IsNullable is set. An empty string is still written as an
    ''' empty element.
    ''' </summary>
    Public Property Reference() As String
        Get
            Return Me.referenceField
        End Get
        Set(ByVal value As String)
            Me.referenceField = value
        End Set
    End Property

    Public Property TransactionNote() As String
        Get
            Return Me.transactionNoteField
        End Get
        Set(ByVal value As String)
            Me.transactionNoteField = value
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable set to true, a Nothing value is written as &lt;PaymentDate xsi:nil="true"
    ''' /&gt; instead of being dropped. Removing the flag would make the serializer leave the
    ''' element out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PaymentDate() As System.Nullable(Of Date)
        Get
            Return Me.paymentDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.paymentDateField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last base element in the serialized order. For FundPaymentCardRequest the
    ''' elements run CustomerID, BankAccountID, Reference, TransactionNote, PaymentDate,
    ''' CustomerKey, then PaymentCardTypeID and BillIDList.
    ''' </summary>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set(ByVal value As String)
            Me.customerKeyField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a card type and a list of bill IDs to the shared payout members. It must stay in the base
''' class's XmlInclude list to be serialized through a base-typed reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Class FundPaymentCardRequest
    Inherits BaseCreatePayoutRequest

    Private paymentCardTypeIDField As Integer

    ''' <summary>
    ''' The array is serialized as a wrapper element holding one int child per entry. For example,
    ''' {5, 7} becomes
    ''' &lt;BillIDList&gt;&lt;int&gt;5&lt;/int&gt;&lt;int&gt;7&lt;/int&gt;&lt;/BillIDList&gt;.
    ''' Nothing omits the element, and an empty array writes an empty wrapper.
    ''' </summary>
    Private billIDListField() As Integer

    Public Property PaymentCardTypeID() As Integer
        Get
            Return Me.paymentCardTypeIDField
        End Get
        Set(ByVal value As Integer)
            Me.paymentCardTypeIDField = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the caller's array reference, not a copy. Changes the caller makes to that
    ''' array after setting it will appear when the request is serialized.
    ''' </summary>
    Public Property BillIDList() As Integer()
        Get
            Return Me.billIDListField
        End Get
        Set(ByVal value As Integer())
            Me.billIDListField = value
        End Set
    End Property
End Class

''' <summary>
''' The sibling of FundPaymentCardRequest: it carries the bills to pay and a vendor payment type in
''' place of a card type. It serializes after the inherited base members in the same way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Class CreatePayoutRequest
    Inherits BaseCreatePayoutRequest

    Private billIDs_ToPayField() As Integer

    Private vendorPaymentTypeIDField As Integer

    ''' <summary>
    ''' The element name keeps the underscore exactly as declared, so renaming the property changes
    ''' the XML element name the service receives.
    ''' </summary>
    Public Property BillIDs_ToPay() As Integer()
        Get
            Return Me.billIDs_ToPayField
        End Get
        Set(ByVal value As Integer())
            Me.billIDs_ToPayField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other plain Integer members, this defaults to 0 and is always sent.
    ''' </summary>
    Public Property VendorPaymentTypeID() As Integer
        Get
            Return Me.vendorPaymentTypeIDField
        End Get
        Set(ByVal value As Integer)
            Me.vendorPaymentTypeIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Only PartyID is a plain Integer and is always sent. Most of the other value members are Nullable
''' with IsNullable set, so an unset value is written explicitly as xsi:nil, while unset strings and
''' Address are simply left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Class UpdatePartyRequest
    Inherits ApiRequest

    Private partyIDField As Integer

    ''' <summary>
    ''' Every Nullable member of this class is marked IsNullable, so each one left as Nothing still
    ''' produces an element with xsi:nil="true".
    ''' </summary>
    Private partyTypeField As System.Nullable(Of Integer)

    Private partyStatusTypeField As System.Nullable(Of Integer)

    Private hostIDField As System.Nullable(Of Integer)

    Private distributorIDField As System.Nullable(Of Integer)

    ''' <summary>
    ''' StartDate, CloseDate, EventStart and EventEnd are stored independently. Nothing here checks
    ''' that an end comes after its start.
    ''' </summary>
    Private startDateField As System.Nullable(Of Date)

    Private closeDateField As System.Nullable(Of Date)

    Private descriptionField As String

    Private eventStartField As System.Nullable(Of Date)

    Private eventEndField As System.Nullable(Of Date)

    Private languageIDField As System.Nullable(Of Integer)

    Private informationField As String

    ''' <summary>
    ''' PartyAddress is serialized as a nested element in the same namespace when set, and is
    ''' omitted when Nothing.
    ''' </summary>
    Private addressField As PartyAddress

    Private bookingPartyIDField As System.Nullable(Of Integer)

    Private field1Field As String

    Private field2Field As String

    Private field3Field As String

    Private field4Field As String

    Private field5Field As String

    ''' <summary>
    ''' This is the one member here that can't be absent. A new instance sends PartyID 0 unless the
    ''' caller sets it.
    ''' </summary>
    Public Property PartyID() As Integer
        Get
            Return Me.partyIDField
        End Get
        Set(ByVal value As Integer)
            Me.partyIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PartyType() As System.Nullable(Of Integer)
        Get
            Return Me.partyTypeField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.partyTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PartyStatusType() As System.Nullable(Of Integer)
        Get
            Return Me.partyStatusTypeField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.partyStatusTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property HostID() As System.Nullable(Of Integer)
        Get
            Return Me.hostIDField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.hostIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DistributorID() As System.Nullable(Of Integer)
        Get
            Return Me.distributorIDField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.distributorIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.startDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CloseDate() As System.Nullable(Of Date)
        Get
            Return Me.closeDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.closeDateField = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EventStart() As System.Nullable(Of Date)
        Get
            Return Me.eventStartField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.eventStartField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EventEnd() As System.Nullable(Of Date)
        Get
            Return Me.eventEndField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.eventEndField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LanguageID() As System.Nullable(Of Integer)
        Get
            Return Me.languageIDField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.languageIDField = value
        End Set
    End Property

    Public Property Information() As String
        Get
            Return Me.informationField
        End Get
        Set(ByVal value As String)
            Me.informationField = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored PartyAddress instance itself, so changing its members after
    ''' assignment changes what gets serialized.
    ''' </summary>
    Public Property Address() As PartyAddress
        Get
            Return Me.addressField
        End Get
        Set(ByVal value As PartyAddress)
            Me.addressField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BookingPartyID() As System.Nullable(Of Integer)
        Get
            Return Me.bookingPartyIDField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.bookingPartyIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Field1 through Field5 are plain strings serialized in declaration order after
    ''' BookingPartyID. Each is omitted when Nothing.
    ''' </summary>
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set(ByVal value As String)
            Me.field1Field = value
        End Set
    End Property

    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set(ByVal value As String)
            Me.field2Field = value
        End Set
    End Property

    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set(ByVal value As String)
            Me.field3Field = value
        End Set
    End Property

    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set(ByVal value As String)
            Me.field4Field = value
        End Set
    End Property

    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set(ByVal value As String)
            Me.field5Field = value
        End Set
    End Property
End Class

''' <summary>
''' A flat request made up of two required integers, thirty optional string slots and a key string.
''' The serializer writes them in declaration order: CustomerID, ExtendedGroupID, Field1 through
''' Field30, then CustomerKey.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.exigo.com/")>  _
Public Class CreateCustomerExtendedRequest
    Inherits ApiRequest

    ''' <summary>
    ''' As a non-nullable Integer, this is sent as 0 if it is never set.
    ''' </summary>
    Private customerIDField As Integer

    ''' <summary>
    ''' Also a plain Integer, so both IDs are always present in the XML, even on a freshly
    ''' constructed request.
    ''' </summary>
    Private extendedGroupIDField As Integer

    ''' <summary>
    ''' The thirty FieldN strings are independent slots with no shared logic. Only the ones set to a
    ''' non-Nothing value appear in the XML, so setting Field3 alone sends just &lt;Field3&gt;.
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
    ''' Declared after the thirty fields, so it serializes last. Moving the declaration would change
    ''' the element order, which may matter to the service's schema.
    ''' </summary>
    Private customerKeyField As String

    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set(ByVal value As Integer)
            Me.customerIDField = value
        End Set
    End Property

    Public Property ExtendedGroupID() As Integer
        Get
            Return Me.extendedGroupIDField
        End Get
        Set(ByVal value As Integer)
            Me.extendedGroupIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Each FieldN property only passes values through to its backing field. Length and content are
    ''' not checked here.
    ''' </summary>
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set(ByVal value As String)
            Me.field1Field = value
        End Set
    End Property

    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set(ByVal value As String)
            Me.field2Field = value
        End Set
    End Property

    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set(ByVal value As String)
            Me.field3Field = value
        End Set
    End Property

    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set(ByVal value As String)
            Me.field4Field = value
        End Set
    End Property

    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set(ByVal value As String)
            Me.field5Field = value
        End Set
    End Property

    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set(ByVal value As String)
            Me.field6Field = value
        End Set
    End Property

    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set(ByVal value As String)
            Me.field7Field = value
        End Set
    End Property

    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set(ByVal value As String)
            Me.field8Field = value
        End Set
    End Property

    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set(ByVal value As String)
            Me.field9Field = value
        End Set
    End Property

    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set(ByVal value As String)
            Me.field10Field = value
        End Set
    End Property

    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set(ByVal value As String)
            Me.field11Field = value
        End Set
    End Property

    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set(ByVal value As String)
            Me.field12Field = value
        End Set
    End Property

    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set(ByVal value As String)
            Me.field13Field = value
        End Set
    End Property

    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set(ByVal value As String)
            Me.field14Field = value
        End Set
    End Property

    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set(ByVal value As String)
            Me.field15Field = value
        End Set
    End Property

    Public Property Field16() As String
        Get
            Return Me.field16Field
        End Get
        Set(ByVal value As String)
            Me.field16Field = value
        End Set
    End Property

    Public Property Field17() As String
        Get
            Return Me.field17Field
        End Get
        Set(ByVal value As String)
            Me.field17Field = value
        End Set
    End Property

    Public Property Field18() As String
        Get
            Return Me.field18Field
        End Get
        Set(ByVal value As String)
            Me.field18Field = value
        End Set
    End Property

    Public Property Field19() As String
        Get
            Return Me.field19Field
        End Get
        Set(ByVal value As String)
            Me.field19Field = value
        End Set
    End Property

    Public Property Field20() As String
        Get
            Return Me.field20Field
        End Get
        Set(ByVal value As String)
            Me.field20Field = value
        End Set
    End Property

    Public Property Field21() As String
        Get
            Return Me.field21Field
        End Get
        Set(ByVal value As String)
            Me.field21Field = value
        End Set
    End Property

    Public Property Field22() As String
        Get
            Return Me.field22Field
        End Get
        Set(ByVal value As String)
            Me.field22Field = value
        End Set
    End Property

    Public Property Field23() As String
        Get
            Return Me.field23Field
        End Get
        Set(ByVal value As String)
            Me.field23Field = value
        End Set
    End Property

    Public Property Field24() As String
        Get
            Return Me.field24Field
        End Get
        Set(ByVal value As String)
            Me.field24Field = value
        End Set
    End Property

    Public Property Field25() As String
        Get
            Return Me.field25Field
        End Get
        Set(ByVal value As String)
            Me.field25Field = value
        End Set
    End Property

    Public Property Field26() As String
        Get
            Return Me.field26Field
        End Get
        Set(ByVal value As String)
            Me.field26Field = value
        End Set
    End Property

    Public Property Field27() As String
        Get
            Return Me.field27Field
        End Get
        Set(ByVal value As String)
            Me.field27Field = value
        End Set
    End Property

    Public Property Field28() As String
        Get
            Return Me.field28Field
        End Get
        Set(ByVal value As String)
            Me.field28Field = value
        End Set
    End Property

    Public Property Field29() As String
        Get
            Return Me.field29Field
        End Get
        Set(ByVal value As String)
            Me.field29Field = value
        End Set
    End Property

    Public Property Field30() As String
        Get
            Return Me.field30Field
        End Get
        Set(ByVal value As String)
            Me.field30Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other strings in this file, CustomerKey is omitted when Nothing and written as an
    ''' empty element when it is an empty string.
    ''' </summary>
    Public Property CustomerKey() As String
        Get
            Return Me.customerKeyField
        End Get
        Set(ByVal value As String)
            Me.customerKeyField = value
        End Set
    End Property
End Class

#End Region
