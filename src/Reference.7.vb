' Holds the response shapes that XmlSerializer fills from the service's XML replies, one class per
' call result. Every class inherits ApiResponse and adds only properties. Each property reads and
' writes one private field with no checks. On reading a reply, the serializer creates an instance
' and calls the setters; callers then read the getters. No state is shared between the classes,
' and no call order is needed beyond filling a response before reading it. Each class's XmlType
' attribute places it in the same XML namespace, so element names only match when the reply uses
' that namespace.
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
Partial Public Class GetItemCountryRegionResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the region entries of the reply. It stays Nothing when the reply has no
    ''' ItemCountryRegions element. It is a zero-length array when that element is present but
    ''' empty, so callers must check for Nothing before using Length or For Each.
    ''' </summary>
    Private itemCountryRegionsField() As ItemCountryRegionResponse
    
    '''<remarks/>
    Public Property ItemCountryRegions() As ItemCountryRegionResponse()
        Get
            ' Hands back the stored array itself, not a copy, so changing an element through the
            ' result changes this response.
            Return Me.itemCountryRegionsField
        End Get
        Set
            Me.itemCountryRegionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateCustomerFileResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Like every Integer field here, this is 0 when the reply omits the element, so a 0 cannot be
    ''' told apart from a missing value.
    ''' </summary>
    Private folderIDField As Integer
    
    ''' <summary>
    ''' Filled independently of FolderID; nothing in this class checks that the file belongs to that
    ''' folder.
    ''' </summary>
    Private fileIDField As Integer
    
    '''<remarks/>
    Public Property FolderID() As Integer
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FileID() As Integer
        Get
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateCustomerInquiryResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Set from the reply's NewCustomerHistoryID element and left at 0 if that element is absent.
    ''' </summary>
    Private newCustomerHistoryIDField As Integer
    
    '''<remarks/>
    Public Property NewCustomerHistoryID() As Integer
        Get
            Return Me.newCustomerHistoryIDField
        End Get
        Set
            Me.newCustomerHistoryIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FundPaymentCardResponse))>  _
Partial Public Class CreatePayoutResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The XmlInclude attribute on this class lets the serializer accept a FundPaymentCardResponse
    ''' where a CreatePayoutResponse is expected. That subtype is marked with xsi:type in the XML.
    ''' Code that reads this field may therefore hold the derived type at run time.
    ''' </summary>
    Private payoutIDField As Integer
    
    ''' <summary>
    ''' Stored as Decimal, so a value such as 19.99 round-trips exactly with no binary
    ''' floating-point error. It stays 0D when the element is missing, and no rounding or currency
    ''' handling is applied here.
    ''' </summary>
    Private totalDollarAmountField As Decimal
    
    '''<remarks/>
    Public Property PayoutID() As Integer
        Get
            Return Me.payoutIDField
        End Get
        Set
            Me.payoutIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalDollarAmount() As Decimal
        Get
            Return Me.totalDollarAmountField
        End Get
        Set
            Me.totalDollarAmountField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateBillResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the identifier the reply returns for the created bill. It is 0 if the reply carries
    ''' none.
    ''' </summary>
    Private billIDField As Integer
    
    '''<remarks/>
    Public Property BillID() As Integer
        Get
            Return Me.billIDField
        End Get
        Set
            Me.billIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreatePartyResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the identifier the reply returns for the created party. It is 0 if the reply carries
    ''' none.
    ''' </summary>
    Private partyIDField As Integer
    
    '''<remarks/>
    Public Property PartyID() As Integer
        Get
            Return Me.partyIDField
        End Get
        Set
            Me.partyIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateCustomerExtendedResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The same single-Integer shape as DeleteCustomerExtendedResponse. The two differ only in
    ''' their XML type name, so each reply maps to its own class.
    ''' </summary>
    Private customerExtendedIDField As Integer
    
    '''<remarks/>
    Public Property CustomerExtendedID() As Integer
        Get
            Return Me.customerExtendedIDField
        End Get
        Set
            Me.customerExtendedIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class DeleteCustomerExtendedResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the CustomerExtendedID echoed by the delete reply. It is 0 when none is sent.
    ''' </summary>
    Private customerExtendedIDField As Integer
    
    '''<remarks/>
    Public Property CustomerExtendedID() As Integer
        Get
            Return Me.customerExtendedIDField
        End Get
        Set
            Me.customerExtendedIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetFilesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Set from its own element, not computed from CustomerFileList. A reply could therefore carry
    ''' a FileCount of 5 with a list of 3 entries or with no list at all.
    ''' </summary>
    Private fileCountField As Integer
    
    ''' <summary>
    ''' Paired with ParentFolderName. The two are read separately and not checked against each
    ''' other.
    ''' </summary>
    Private parentFolderIDField As Integer
    
    ''' <summary>
    ''' Nothing when the reply omits the element. It is an empty string when the element is present
    ''' with no text.
    ''' </summary>
    Private parentFolderNameField As String
    
    ''' <summary>
    ''' By default XmlSerializer reads this from a ParentFolder-independent wrapper element named
    ''' CustomerFileList, with one child per entry. A missing wrapper leaves the field Nothing.
    ''' </summary>
    Private customerFileListField() As CustomerFilesResponse
    
    '''<remarks/>
    Public Property FileCount() As Integer
        Get
            Return Me.fileCountField
        End Get
        Set
            Me.fileCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ParentFolderID() As Integer
        Get
            Return Me.parentFolderIDField
        End Get
        Set
            Me.parentFolderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ParentFolderName() As String
        Get
            Return Me.parentFolderNameField
        End Get
        Set
            Me.parentFolderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerFileList() As CustomerFilesResponse()
        Get
            Return Me.customerFileListField
        End Get
        Set
            ' Stores the caller's array reference. Later changes the caller makes to that array
            ' show through this property.
            Me.customerFileListField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetFileContentsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Carried as base64 text in the XML and decoded to raw bytes by the serializer. Every 3 bytes
    ''' take 4 characters, padded up, so a 10-byte file arrives as 16 characters: ceil(10/3) = 4
    ''' groups, times 4. The whole file is held in memory at once.
    ''' </summary>
    Private fileField() As Byte
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property File() As Byte()
        Get
            ' Returns the decoded byte array directly, with no copy. It is Nothing when the reply
            ' has no File element.
            Return Me.fileField
        End Get
        Set
            ' Assigning Nothing makes the serializer omit the File element on output rather than
            ' write an empty one.
            Me.fileField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateOrderDetailResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Returned together with OrderLine. The pair appears to identify the created detail, and both
    ''' are 0 when absent.
    ''' </summary>
    Private orderIDField As Integer
    
    ''' <summary>
    ''' Read independently of OrderID; this class does not check that the line number is positive or
    ''' sequential.
    ''' </summary>
    Private orderLineField As Integer
    
    ''' <summary>
    ''' Kept as a String, so its text passes through unchanged. It is Nothing if the element is
    ''' missing.
    ''' </summary>
    Private orderKeyField As String
    
    '''<remarks/>
    Public Property OrderID() As Integer
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderLine() As Integer
        Get
            Return Me.orderLineField
        End Get
        Set
            Me.orderLineField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderKey() As String
        Get
            Return Me.orderKeyField
        End Get
        Set
            Me.orderKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetApiWhitelistResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The list of range entries in the reply. It is Nothing when the element is absent and empty
    ''' when the wrapper has no children.
    ''' </summary>
    Private whitelistRangesField() As ApiWhitelistResponse
    
    '''<remarks/>
    Public Property WhitelistRanges() As ApiWhitelistResponse()
        Get
            Return Me.whitelistRangesField
        End Get
        Set
            Me.whitelistRangesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateApiWhitelistResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the identifier returned for the created range. It has the same shape as
    ''' CreateAdminWhitelistResponse.IPRangeID but belongs to a different XML type.
    ''' </summary>
    Private iPRangeIDField As Integer
    
    '''<remarks/>
    Public Property IPRangeID() As Integer
        Get
            Return Me.iPRangeIDField
        End Get
        Set
            Me.iPRangeIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateCustomerFolderResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the FolderID returned for the created folder. It is 0 when the reply omits it.
    ''' </summary>
    Private folderIDField As Integer
    
    '''<remarks/>
    Public Property FolderID() As Integer
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetCustomerFoldersResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Taken as sent, like FileCount in GetFilesResponse; it is not derived from the length of
    ''' CustomerFolderList.
    ''' </summary>
    Private folderCountField As Integer
    
    ''' <summary>
    ''' Read from the reply on its own; nothing here links it to the folders in CustomerFolderList.
    ''' </summary>
    Private parentFolderIDField As Integer
    
    ''' <summary>
    ''' Nothing when the reply omits the element.
    ''' </summary>
    Private parentFolderNameField As String
    
    ''' <summary>
    ''' Holds one entry per folder in the reply. Callers should treat Nothing and a zero-length
    ''' array alike as meaning no folders.
    ''' </summary>
    Private customerFolderListField() As CustomerFoldersResponse
    
    '''<remarks/>
    Public Property FolderCount() As Integer
        Get
            Return Me.folderCountField
        End Get
        Set
            Me.folderCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ParentFolderID() As Integer
        Get
            Return Me.parentFolderIDField
        End Get
        Set
            Me.parentFolderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ParentFolderName() As String
        Get
            Return Me.parentFolderNameField
        End Get
        Set
            Me.parentFolderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerFolderList() As CustomerFoldersResponse()
        Get
            Return Me.customerFolderListField
        End Get
        Set
            Me.customerFolderListField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class MoveCustomerFileResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The moved file's ID as echoed by the reply. Together with FolderID it reports the file's
    ''' folder after the move, as far as the reply states it.
    ''' </summary>
    Private fileIDField As Integer
    
    ''' <summary>
    ''' Read from the reply without any check that the folder exists.
    ''' </summary>
    Private folderIDField As Integer
    
    '''<remarks/>
    Public Property FileID() As Integer
        Get
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FolderID() As Integer
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class OptInPushNotificationResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' A count reported by the reply. A value of 0 cannot be told apart from a missing element,
    ''' because both leave the field at 0.
    ''' </summary>
    Private recordsAffectedField As Integer
    
    '''<remarks/>
    Public Property RecordsAffected() As Integer
        Get
            Return Me.recordsAffectedField
        End Get
        Set
            Me.recordsAffectedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class OptOutPushNotificationResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Same meaning and default as OptInPushNotificationResponse.RecordsAffected; only the XML type
    ''' name differs.
    ''' </summary>
    Private recordsAffectedField As Integer
    
    '''<remarks/>
    Public Property RecordsAffected() As Integer
        Get
            Return Me.recordsAffectedField
        End Get
        Set
            Me.recordsAffectedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateAdminWhitelistResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the identifier returned for the created admin range. It is 0 if none is sent.
    ''' </summary>
    Private iPRangeIDField As Integer
    
    '''<remarks/>
    Public Property IPRangeID() As Integer
        Get
            Return Me.iPRangeIDField
        End Get
        Set
            Me.iPRangeIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetAdminWhitelistResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the admin range entries. It uses the AdminWhitelistResponse item type, not
    ''' ApiWhitelistResponse, so the two lists cannot be swapped.
    ''' </summary>
    Private whitelistRangesField() As AdminWhitelistResponse
    
    '''<remarks/>
    Public Property WhitelistRanges() As AdminWhitelistResponse()
        Get
            Return Me.whitelistRangesField
        End Get
        Set
            Me.whitelistRangesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ResourceSetCheckInResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Echoed back as plain text. This class neither validates nor hides it.
    ''' </summary>
    Private subscriptionKeyField As String
    
    ''' <summary>
    ''' The environment code returned with the check-in. It is Nothing if the reply omits it.
    ''' </summary>
    Private environmentCodeField As String
    
    ''' <summary>
    ''' Kept as a String, so version text is compared as text if compared at all. No numeric
    ''' ordering is applied here.
    ''' </summary>
    Private versionField As String
    
    ''' <summary>
    ''' A non-nullable Date, so a reply without ReleaseDate leaves Date's default value
    ''' (Date.MinValue) rather than Nothing. Callers cannot tell a missing date from that default.
    ''' </summary>
    Private releaseDateField As Date
    
    ''' <summary>
    ''' Holds the ClassName text from the reply. It is Nothing if absent.
    ''' </summary>
    Private classNameField As String
    
    ''' <summary>
    ''' Backs the [Namespace] property. The brackets are needed because Namespace is a Visual Basic
    ''' keyword; the XML element is still named Namespace.
    ''' </summary>
    Private namespaceField As String
    
    '''<remarks/>
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReleaseDate() As Date
        Get
            Return Me.releaseDateField
        End Get
        Set
            Me.releaseDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateResourceSetResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the ID of the created resource set. It is 0 if the reply lacks it.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Echoed class name. It has the same field layout as UpdateResourceSetResponse but is a
    ''' separate XML type.
    ''' </summary>
    Private classNameField As String
    
    ''' <summary>
    ''' The Description text as returned. It is Nothing when absent.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Backs the bracketed [Namespace] property; the brackets only escape the keyword in Visual
    ''' Basic.
    ''' </summary>
    Private namespaceField As String
    
    ''' <summary>
    ''' The subscription key echoed with the created set. It is passed through as text.
    ''' </summary>
    Private subscriptionKeyField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetResourceSetSubscriptionUpdatesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the subscription updates in the reply. It is Nothing when the reply has no Updates
    ''' element.
    ''' </summary>
    Private updatesField() As ResourceSubscriptionUpdate
    
    '''<remarks/>
    Public Property Updates() As ResourceSubscriptionUpdate()
        Get
            Return Me.updatesField
        End Get
        Set
            Me.updatesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetResourceSetsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the resource sets in the reply. It is Nothing when absent and a zero-length array when
    ''' the wrapper is empty.
    ''' </summary>
    Private resourceSetsField() As ResourceSet
    
    '''<remarks/>
    Public Property ResourceSets() As ResourceSet()
        Get
            Return Me.resourceSetsField
        End Get
        Set
            Me.resourceSetsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class UpdateResourceSetResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The updated set's ID. It is 0 when not returned.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' The class name as returned after the update. It is Nothing if absent.
    ''' </summary>
    Private classNameField As String
    
    ''' <summary>
    ''' Holds the Description text as returned after the update.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' Backs the bracketed [Namespace] property.
    ''' </summary>
    Private namespaceField As String
    
    ''' <summary>
    ''' The subscription key echoed after the update.
    ''' </summary>
    Private subscriptionKeyField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClassName() As String
        Get
            Return Me.classNameField
        End Get
        Set
            Me.classNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Namespace]() As String
        Get
            Return Me.namespaceField
        End Get
        Set
            Me.namespaceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionKey() As String
        Get
            Return Me.subscriptionKeyField
        End Get
        Set
            Me.subscriptionKeyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateResourceSetItemResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' With ResourceName and CultureCode, identifies the created item as the reply reports it. An
    ''' item is addressed by set, name and culture rather than by a single ID.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' The item name as returned. It is Nothing if absent.
    ''' </summary>
    Private resourceNameField As String
    
    ''' <summary>
    ''' The culture code is kept as a String exactly as received, with no parsing into a culture
    ''' object.
    ''' </summary>
    Private cultureCodeField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResourceName() As String
        Get
            Return Me.resourceNameField
        End Get
        Set
            Me.resourceNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetResourceSetItemsResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the items in the reply. It is Nothing when the reply has no Items element.
    ''' </summary>
    Private itemsField() As ResourceItem
    
    '''<remarks/>
    Public Property Items() As ResourceItem()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class UpdateResourceSetItemResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The set ID of the updated item. It is 0 when not returned.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' Declared before ResourceName here but after it in CreateResourceSetItemResponse; the two
    ''' classes carry the same three values.
    ''' </summary>
    Private cultureCodeField As String
    
    ''' <summary>
    ''' The name of the updated item as returned.
    ''' </summary>
    Private resourceNameField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResourceName() As String
        Get
            Return Me.resourceNameField
        End Get
        Set
            Me.resourceNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateResourceSetCultureResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The set the new culture was added to. It is 0 if the reply omits it.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' The culture code added, kept as plain text.
    ''' </summary>
    Private cultureCodeField As String
    
    ''' <summary>
    ''' Holds the Description text returned for the culture.
    ''' </summary>
    Private descriptionField As String
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CultureCode() As String
        Get
            Return Me.cultureCodeField
        End Get
        Set
            Me.cultureCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class GetResourceSetCulturesResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' Holds the cultures defined for the set. It is Nothing when the reply omits the Cultures
    ''' element.
    ''' </summary>
    Private culturesField() As ResourceSetCulture
    
    '''<remarks/>
    Public Property Cultures() As ResourceSetCulture()
        Get
            Return Me.culturesField
        End Get
        Set
            Me.culturesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class CreateResourceSetEnvironmentResponse
    Inherits ApiResponse
    
    ''' <summary>
    ''' The set the environment belongs to. It is 0 when not returned.
    ''' </summary>
    Private resourceSetIDField As Integer
    
    ''' <summary>
    ''' The environment code returned for the new environment.
    ''' </summary>
    Private environmentCodeField As String
    
    ''' <summary>
    ''' Holds the Description text returned for the environment.
    ''' </summary>
    Private descriptionField As String
    
    ''' <summary>
    ''' The current version text, separate from ScheduledVersion. Both are strings with no ordering
    ''' imposed here.
    ''' </summary>
    Private versionField As String
    
    ''' <summary>
    ''' Nothing when no scheduled version is reported. No check ties it to ScheduledVersionDate, so
    ''' one may be set without the other.
    ''' </summary>
    Private scheduledVersionField As String
    
    ''' <summary>
    ''' The only nullable date in these classes. Unlike ResourceSetCheckInResponse.ReleaseDate, a
    ''' missing value reads as Nothing rather than Date.MinValue.
    ''' </summary>
    Private scheduledVersionDateField As System.Nullable(Of Date)
    
    '''<remarks/>
    Public Property ResourceSetID() As Integer
        Get
            Return Me.resourceSetIDField
        End Get
        Set
            Me.resourceSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EnvironmentCode() As String
        Get
            Return Me.environmentCodeField
        End Get
        Set
            Me.environmentCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ScheduledVersion() As String
        Get
            Return Me.scheduledVersionField
        End Get
        Set
            Me.scheduledVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ScheduledVersionDate() As System.Nullable(Of Date)
        Get
            ' Because the property has IsNullable:=true, writing it while it is Nothing emits an
            ' element with xsi:nil="true" instead of leaving the element out. Reading an element
            ' with xsi:nil="true" gives Nothing. Check HasValue before using .Value.
            Return Me.scheduledVersionDateField
        End Get
        Set
            Me.scheduledVersionDateField = value
        End Set
    End Property
End Class
