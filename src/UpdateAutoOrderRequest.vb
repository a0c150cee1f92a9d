''' <summary>
''' Carries the fields of an update to one auto order, picked by AutoOrderID, as a plain data object
''' that XmlSerializer turns into XML in the namespace given on the type and reads back again. Each
''' public property only reads or writes its own private backing field, so the class holds no logic,
''' no validation and no state shared between members. The scheduling, warehouse, shipping, payment
''' and process values are nullable and marked IsNullable, while the name, address, contact, note
''' and custom text values are plain strings, and the two groups behave differently in the XML when
''' left unset. Serializable lets the same fields also go through runtime serialization, and
''' DebuggerStepThrough makes the debugger skip every accessor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")> _
Public Class UpdateAutoOrderRequest
    Inherits ApiRequest

    ''' <summary>
    ''' A plain Integer rather than a nullable one, so the XmlSerializer cannot leave it out of the
    ''' XML: an instance whose AutoOrderID was never set still sends 0.
    ''' </summary>
    Private autoOrderIDField As Integer

    ''' <summary>
    ''' The nullable fields let a caller tell "not set" (Nothing) apart from any real value,
    ''' including 0 or the enum member whose value is 0.
    ''' </summary>
    Private frequencyField As System.Nullable(Of FrequencyType)

    Private startDateField As System.Nullable(Of Date)

    Private stopDateField As System.Nullable(Of Date)

    Private specificDayIntervalField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Text fields start as Nothing, and whether a caller stores Nothing or an empty string changes
    ''' the XML, as described on CurrencyCode.
    ''' </summary>
    Private currencyCodeField As String

    Private warehouseIDField As System.Nullable(Of Integer)

    Private shipMethodIDField As System.Nullable(Of Integer)

    Private paymentTypeField As System.Nullable(Of AutoOrderPaymentType)

    Private processTypeField As System.Nullable(Of AutoOrderProcessType)

    Private firstNameField As String

    Private middleNameField As String

    Private lastNameField As String

    Private nameSuffixField As String

    Private companyField As String

    Private address1Field As String

    Private address2Field As String

    Private address3Field As String

    Private cityField As String

    Private stateField As String

    Private zipField As String

    Private countryField As String

    Private countyField As String

    Private emailField As String

    Private phoneField As String

    Private notesField As String

    Private other11Field As String

    Private other12Field As String

    Private other13Field As String

    Private other14Field As String

    Private other15Field As String

    Private other16Field As String

    Private other17Field As String

    Private other18Field As String

    Private other19Field As String

    Private other20Field As String

    Private descriptionField As String

    Private customFrequencyTyField As System.Nullable(Of Integer)

    ''' <summary>
    ''' This is the only member that names the target order, and nothing in the class checks that
    ''' the value is positive or nonzero.
    ''' </summary>
    Public Property AutoOrderID() As Integer
        Get
            Return Me.autoOrderIDField
        End Get
        Set
            Me.autoOrderIDField = value
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable:=True, a Frequency of Nothing is still written as an empty element carrying
    ''' xsi:nil="true" rather than being left out. The enum is written by member name, so renaming a
    ''' FrequencyType member changes the text sent unless the enum maps its own names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property Frequency() As System.Nullable(Of FrequencyType)
        Get
            Return Me.frequencyField
        End Get
        Set
            Me.frequencyField = value
        End Set
    End Property

    ''' <summary>
    ''' StartDate and StopDate are written as xs:dateTime, and the DateTimeKind of the stored Date
    ''' decides whether a Z, a local offset or no zone appears. Nothing here checks that StopDate
    ''' falls after StartDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property StopDate() As System.Nullable(Of Date)
        Get
            Return Me.stopDateField
        End Get
        Set
            Me.stopDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts any Integer or Nothing. Zero and negative values pass through unchanged, and Nothing
    ''' becomes a nil element, as with Frequency.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property SpecificDayInterval() As System.Nullable(Of Integer)
        Get
            Return Me.specificDayIntervalField
        End Get
        Set
            Me.specificDayIntervalField = value
        End Set
    End Property

    ''' <summary>
    ''' A string without IsNullable that holds Nothing is dropped from the XML entirely, while
    ''' String.Empty produces an empty element, so the two are not interchangeable.
    ''' </summary>
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' WarehouseID and ShipMethodID follow the same nil rule as Frequency. Setting WarehouseID to 0
    ''' sends the number 0, whereas Nothing sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property WarehouseID() As System.Nullable(Of Integer)
        Get
            Return Me.warehouseIDField
        End Get
        Set
            Me.warehouseIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ShipMethodID() As System.Nullable(Of Integer)
        Get
            Return Me.shipMethodIDField
        End Get
        Set
            Me.shipMethodIDField = value
        End Set
    End Property

    ''' <summary>
    ''' PaymentType and ProcessType serialize their enum member names, so the naming rule on
    ''' Frequency applies to AutoOrderPaymentType and AutoOrderProcessType too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property PaymentType() As System.Nullable(Of AutoOrderPaymentType)
        Get
            Return Me.paymentTypeField
        End Get
        Set
            Me.paymentTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property ProcessType() As System.Nullable(Of AutoOrderProcessType)
        Get
            Return Me.processTypeField
        End Get
        Set
            Me.processTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' The name, company, address, contact and note strings below are stored exactly as given.
    ''' There is no trimming, no length limit and no format check on Zip, Email or Phone.
    ''' </summary>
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

    Public Property County() As String
        Get
            Return Me.countyField
        End Get
        Set
            Me.countyField = value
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

    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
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

    ''' <summary>
    ''' Other11 through Other20 are ten independent free-text slots. Each is serialized under its
    ''' own element name, and one left as Nothing is omitted without affecting the others.
    ''' </summary>
    Public Property Other11() As String
        Get
            Return Me.other11Field
        End Get
        Set
            Me.other11Field = value
        End Set
    End Property

    Public Property Other12() As String
        Get
            Return Me.other12Field
        End Get
        Set
            Me.other12Field = value
        End Set
    End Property

    Public Property Other13() As String
        Get
            Return Me.other13Field
        End Get
        Set
            Me.other13Field = value
        End Set
    End Property

    Public Property Other14() As String
        Get
            Return Me.other14Field
        End Get
        Set
            Me.other14Field = value
        End Set
    End Property

    Public Property Other15() As String
        Get
            Return Me.other15Field
        End Get
        Set
            Me.other15Field = value
        End Set
    End Property

    Public Property Other16() As String
        Get
            Return Me.other16Field
        End Get
        Set
            Me.other16Field = value
        End Set
    End Property

    Public Property Other17() As String
        Get
            Return Me.other17Field
        End Get
        Set
            Me.other17Field = value
        End Set
    End Property

    Public Property Other18() As String
        Get
            Return Me.other18Field
        End Get
        Set
            Me.other18Field = value
        End Set
    End Property

    Public Property Other19() As String
        Get
            Return Me.other19Field
        End Get
        Set
            Me.other19Field = value
        End Set
    End Property

    Public Property Other20() As String
        Get
            Return Me.other20Field
        End Get
        Set
            Me.other20Field = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same string rule as CurrencyCode: Nothing omits the element, and an empty string
    ''' sends it empty.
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
    ''' The odd name must stay as it is, because XmlSerializer uses the property name as the element
    ''' name. Renaming it would change the element written and read, so XML using the old name would
    ''' no longer match. Like the other nullable values, Nothing is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CustomFrequencyTy() As System.Nullable(Of Integer)
        Get
            Return Me.customFrequencyTyField
        End Get
        Set
            Me.customFrequencyTyField = value
        End Set
    End Property
End Class
