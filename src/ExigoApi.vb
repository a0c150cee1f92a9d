' Declares a SOAP client class that inherits SoapHttpClientProtocol, so XmlSerializer message
' handling, the HTTP transport and settings such as Url, Timeout and credentials come from that
' base class. Each remote operation gets two members: a private SendOrPostCallback field named
' after the operation plus OperationCompleted, and a public event named after the operation plus
' Completed. Each event is typed by a delegate named after the event plus EventHandler, and
' nothing in the compiler ties the three names together. Nothing in these declarations assigns a
' field or attaches a handler, so each field starts as Nothing and each event starts with no
' subscribers. WebServiceBinding ties the class to a named SOAP binding and XML namespace,
' DebuggerStepThrough makes the debugger step over its members, and DesignerCategory("code") makes
' Visual Studio open it in the code editor instead of a design surface.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ExigoApiSoap", [Namespace]:="http://api.exigo.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ParameterRequest()))>  _
Partial Public Class ExigoApi
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The XmlInclude of ParameterRequest() on this class lets the XmlSerializer recognize
    ''' arrays of ParameterRequest where a value is declared through a more general type such as
    ''' Object. Without it, such a value fails to serialize with an InvalidOperationException
    ''' saying the type was not expected.
    ''' </summary>
    Private apiAuthenticationValueField As ApiAuthentication
    
    ''' <summary>
    ''' SendOrPostCallback is the delegate type that SynchronizationContext.Post and Send
    ''' accept. A completion delivered through one of these callbacks runs on the context it is
    ''' posted to, which under Windows Forms is the UI thread's message loop.
    ''' </summary>
    Private ValidateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Renaming an operation here means changing three names in step: this field, the event with
    ''' the same stem, and the delegate type that event names. The link between them is spelling
    ''' alone, so a rename that misses one still compiles but leaves the pieces mismatched.
    ''' </summary>
    Private VerifyAddressOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search for GetOrderInvoiceCompleted finds the event and its
    ''' GetOrderInvoiceCompletedEventHandler type but not this field, because the field puts
    ''' Operation before Completed. Search for the bare operation name to reach all three.
    ''' </summary>
    Private GetOrderInvoiceOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The admin whitelist callbacks sit together here as Get, Create and Remove. The API whitelist
    ''' ones are spread out, with GetApiWhitelist just below, RemoveApiWhitelist in the Remove run
    ''' and CreateApiWhitelist among the Create fields.
    ''' </summary>
    Private GetAdminWhitelistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateAdminWhitelistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Whitelist entries of both kinds go through Remove rather than Delete, so a search on Delete
    ''' misses all whitelist callbacks even though most other entities here use Delete.
    ''' </summary>
    Private RemoveAdminWhitelistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each callback field is an instance member and not Shared, so two client objects keep
    ''' separate callbacks and assigning one object's field leaves the other's at Nothing.
    ''' </summary>
    Private SetItemSubscriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A SendOrPostCallback posted through the default SynchronizationContext, as in a console
    ''' program or a service, runs on a thread pool thread. Under WPF the
    ''' DispatcherSynchronizationContext runs it on the dispatcher thread instead, so which thread
    ''' is current depends on where the client is used.
    ''' </summary>
    Private SetItemPointAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FundPaymentCardOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetAccountDirectDeposit and SetAccountDirectDeposit further down have separate fields and
    ''' events, so a handler attached for the read receives nothing from the write.
    ''' </summary>
    Private GetAccountDirectDepositOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApiWhitelistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The auto order operations are scattered: GetAutoOrders here, UpdateAutoOrder and
    ''' UpdateAutoOrderDetail in the Update run, CreateAutoOrder and ChangeAutoOrderStatus near the
    ''' end. Find them by name, not by position.
    ''' </summary>
    Private GetAutoOrdersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetBinaryPreference and SetBinaryPreference share no field or event, as with every Get and
    ''' Set pair in this class.
    ''' </summary>
    Private GetBinaryPreferenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCompanyLanguagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetCompanyNews is a prefix of GetCompanyNewsItem, a separate operation with its own
    ''' callback and event.
    ''' </summary>
    Private GetCompanyNewsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCompanyNewsItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SendOrPostCallback takes one parameter of type Object, so any state handed to a callback
    ''' held in this field arrives untyped and the receiving code has to cast it.
    ''' </summary>
    Private GetCountryRegionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerBalancesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerBillingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerFoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A find that ignores case for GetCustomerLeads also matches GetCustomerLeadSocialNetworks,
    ''' because their first sixteen letters differ only in the case of the final S. Bulk edits on
    ''' this name need Match case turned on.
    ''' </summary>
    Private GetCustomerLeadsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The lead, customer and guest social network operations each have their own Get field here
    ''' and their own Set field in the Set run, six callbacks in all.
    ''' </summary>
    Private GetCustomerLeadSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The fragment CustomerSite occurs in GetCustomerSite, SetCustomerSite and
    ''' SetCustomerSiteImage, so a search on it lists three separate operations, each with its own
    ''' field and event.
    ''' </summary>
    Private GetCustomerSiteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomerWallOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetCustom is a prefix of GetCustomReport and of every GetCustomer name, including
    ''' GetCustomers near the end, so searching that fragment is far wider than it looks.
    ''' </summary>
    Private GetCustomReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDownline and GetUpline are mirror names with independent fields; an edit to one does not
    ''' carry over to the other.
    ''' </summary>
    Private GetDownlineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetEmailAttachmentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The extended database operations follow an entity and schema split: GetExtendedDbEntity and
    ''' GetExtendedDbSchema here, and the Create, Update and Delete forms further down, each a
    ''' separate field.
    ''' </summary>
    Private GetExtendedDbEntityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetExtendedDbSchemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileContentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFilesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' With case ignored, GetGuests and GetGuestSocialNetworks agree in their first nine letters,
    ''' so a replace on GetGuests without Match case also rewrites the social network field and its
    ''' event.
    ''' </summary>
    Private GetGuestsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetGuestSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetItemCountryRegionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so another member spelled getitemsoperationcompleted
    ''' clashes with this one at compile time instead of declaring a new field.
    ''' </summary>
    Private GetItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetLoginSession, GetSession and SetSession are three distinct operations. The shared Session
    ''' ending does not make the login one a variant of GetSession.
    ''' </summary>
    Private GetLoginSessionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOrderTotalsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPartiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPartyGuestsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPaymentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPointAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetQualificationOverrides is plural while SetQualificationOverride and
    ''' DeleteQualificationOverride are singular, so a search on the plural finds only the read.
    ''' </summary>
    Private GetQualificationOverridesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRandomMessageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRankQualificationsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetRealTimeCommissionDetail and GetRealTimeCommissions share the stem GetRealTimeCommission,
    ''' which is not an operation here. Searching the stem lists both.
    ''' </summary>
    Private GetRealTimeCommissionDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRealTimeCommissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetCommissionReport follows GetReport instead of taking its alphabetical place, and later
    ''' runs restart at Add and Create, so declaration order is not alphabetical. Insert new entries
    ''' by matching the event order, not by sorting.
    ''' </summary>
    Private GetReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCommissionReportOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The sandbox callbacks are GetSandbox here and RefreshSandbox, StartSandbox and StopSandbox
    ''' further on, four independent fields.
    ''' </summary>
    Private GetSandboxOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSessionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetShipMethodsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetShoppingCartOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSubscription and GetSubscriptions differ only by a trailing s. They are separate
    ''' operations, and a text replace on the shorter name also hits the longer one.
    ''' </summary>
    Private GetSubscriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSubscriptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUplineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetVolumesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetWarehousesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LoginCustomer, AuthenticateCustomer and MergeCustomer share the word Customer but nothing
    ''' else; each keeps its own callback.
    ''' </summary>
    Private LoginCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MergeCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MoveCustomerFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MoveEmail and MoveCustomerFile are the two Move operations, and they sit next to each other
    ''' only by alphabetical accident.
    ''' </summary>
    Private MoveEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The opt-in and opt-out fields follow the same order of Email, PushNotification and Sms, so
    ''' each OptIn field sits three declarations before its OptOut counterpart. For example,
    ''' OptInSms is followed by OptOutEmail, OptOutPushNotification and then OptOutSms.
    ''' </summary>
    Private OptInEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OptInPushNotificationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OptInSmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OptOutEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OptOutPushNotificationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OptOutSmsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each of the five placement operations, for binary, enroller, matrix, stack and unilevel
    ''' nodes, has its own field, and no single callback covers placement in general.
    ''' </summary>
    Private PlaceBinaryNodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PlaceEnrollerNodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PlaceMatrixNodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PlaceStackNodeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Because Visual Basic ignores case in names, PlaceUnilevelNodeOperationCompleted written
    ''' elsewhere in the class binds to this same field rather than a new one.
    ''' </summary>
    Private PlaceUniLevelNodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RefreshSandboxOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveApiWhitelistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemovePartyGuestsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SendEmail and SendSms are adjacent but unrelated callbacks. The other email operations, such
    ''' as CreateEmail, DeleteEmail, MoveEmail and UpdateEmailStatus, each keep their own field.
    ''' </summary>
    Private SendEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SendSmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAccountCheckingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetAccountCreditCard is a prefix of SetAccountCreditCardToken, the next field, and the two
    ''' are separate operations. A text replace on the shorter name also rewrites the token field
    ''' and its event.
    ''' </summary>
    Private SetAccountCreditCardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAccountCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAccountDirectDepositOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The SetAccount run covers Checking, CreditCard, CreditCardToken, DirectDeposit and Wallet,
    ''' five fields that are each paired with their own event.
    ''' </summary>
    Private SetAccountWalletOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetBinaryPreferenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomerLeadSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetCustomerSiteImage takes its alphabetical place in the Set run while SetCustomerSite sits
    ''' near the end of the list, so the two are not neighbours even though their names nearly
    ''' match.
    ''' </summary>
    Private SetCustomerSiteImageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomerSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetGuestSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetImageFile and SetItemImage both mention images but are separate operations with separate
    ''' callbacks.
    ''' </summary>
    Private SetImageFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetItemCountryRegionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetItemImageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The SetItem operations number seven: SetItemSubscription and SetItemPointAccount near the
    ''' top, and SetItemCountryRegion, SetItemImage, SetItemKitMembers, SetItemPrice and
    ''' SetItemWarehouse in this run.
    ''' </summary>
    Private SetItemKitMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetItemPriceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetItemWarehouseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetQualificationOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSessionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StartSandboxOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StopSandboxOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The calendar item callbacks are this Update field and the CreateCalendarItem and
    ''' DeleteCalendarItem fields in the later Create and Delete runs.
    ''' </summary>
    Private UpdateCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateCustomerLeadOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateEmailStatus and UpdateEmailTemplate share the stem UpdateEmail, which is not an
    ''' operation here, so searching the stem finds both.
    ''' </summary>
    Private UpdateEmailStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateEmailTemplateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateExtendedDbEntityOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateGuest pairs with CreateGuest and GetGuests. The read is plural, so a search on
    ''' UpdateGuest's exact stem plus s finds the read but not the write.
    ''' </summary>
    Private UpdateGuestOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateMailFolder belongs with CreateMailFolder, DeleteMailFolder, EmptyMailFolder and the
    ''' plural EnsureMailFolders, each a separate field.
    ''' </summary>
    Private UpdateMailFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateOrder is a prefix of UpdateOrderDetail. The two are separate operations.
    ''' </summary>
    Private UpdateOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateOrderDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Party callbacks include GetParties, which uses an irregular plural, so a search on Party
    ''' finds UpdateParty, CreateParty and the party guest fields but misses GetParties.
    ''' </summary>
    Private UpdatePartyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The web category fields use WebCategory, while AddProductsToCategory and
    ''' DeleteProductFromCategory use Category alone. A search on WebCategory misses those two.
    ''' </summary>
    Private UpdateWebCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Party guests are added with AddPartyGuests and removed with RemovePartyGuests, not through
    ''' Create and Delete, so those verbs won't find them.
    ''' </summary>
    Private AddPartyGuestsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddProductsToCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AdjustInventoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AppendCustomerNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AuthenticateCustomer and AuthenticateUser are separate operations, and GetUserPermissions is
    ''' the other User operation in this class.
    ''' </summary>
    Private AuthenticateCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ChangeOrderStatus is a prefix of ChangeOrderStatusBatch, which is a separate operation
    ''' with its own callback and event.
    ''' </summary>
    Private ChangeOrderStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChangeOrderStatusBatchOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ChargeGroupOrderCreditCardToken starts with Charge but not with ChargeCreditCard, so a
    ''' search on ChargeCreditCard misses it even though it contains CreditCardToken.
    ''' </summary>
    Private ChargeGroupOrderCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateApiWhitelist sits in the Create run, far from GetApiWhitelist and RemoveApiWhitelist;
    ''' position gives no hint that they belong together.
    ''' </summary>
    Private CreateApiWhitelistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateAutoOrder is a prefix of UpdateAutoOrderDetail. The two are separate operations.
    ''' </summary>
    Private UpdateAutoOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateAutoOrderDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search on Bill matches CreateBill, UpdateBill and CreateVendorBill, and also
    ''' GetCustomerBilling, because Billing contains Bill.
    ''' </summary>
    Private CreateBillOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The longer CreateCustomer operations run from here through CreateCustomerWallItem, while the
    ''' short CreateCustomer field sits near the end of the list.
    ''' </summary>
    Private CreateCustomerBalanceAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search on CustomerFile finds CreateCustomerFile, MoveCustomerFile and
    ''' DeleteCustomerFileFolder. CreateCustomerFolder, on the next field, does not contain that
    ''' fragment.
    ''' </summary>
    Private CreateCustomerFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCustomerFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCustomerInquiryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCustomerLeadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCustomerWallItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateEmail is a prefix of CreateEmailTemplate, the next field, and the two are separate
    ''' operations. A text replace on the shorter name also rewrites the template field and its
    ''' event.
    ''' </summary>
    Private CreateEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateEmailTemplateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateExpectedBankWire and CreateExpectedPayment share CreateExpected. CreateExpectedPayment
    ''' does not contain CreatePayment, so a search on CreatePayment skips it.
    ''' </summary>
    Private CreateExpectedBankWireOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateExpectedPaymentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateExtendedDbEntityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateExtendedDbSchemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateGuestOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateMailFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Order detail callbacks come as CreateOrderDetail here, UpdateOrderDetail in the Update run
    ''' and DeleteOrderDetail in the Delete run.
    ''' </summary>
    Private CreateOrderDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateOrderImportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePartyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreatePayout shares the fragment CreatePay with every CreatePayment field, so searching that
    ''' fragment returns payouts and payments together.
    ''' </summary>
    Private CreatePayoutOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreatePointTransaction is separate from the PointAccount operations GetPointAccount,
    ''' SetItemPointAccount and CreatePaymentPointAccount.
    ''' </summary>
    Private CreatePointTransactionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateVendorBillOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search on Warehouse finds CreateWarehouse, GetWarehouses and SetItemWarehouse, three
    ''' separate callbacks.
    ''' </summary>
    Private CreateWarehouseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateWebCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCustomerFileFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCustomerLeadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCustomerWallItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteEmail is a prefix of DeleteEmailTemplate, the next field, and the two are separate
    ''' operations. A text replace on the shorter name also rewrites the template one.
    ''' </summary>
    Private DeleteEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteEmailTemplateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteExtendedDbEntityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteExtendedDbSchemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteMailFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteOrderDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteProductFromCategory is singular while AddProductsToCategory is plural, so searching
    ''' for Products finds only the add.
    ''' </summary>
    Private DeleteProductFromCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteQualificationOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteWebCategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DequeueCustomerEventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EmptyMailFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EnsureMailFolders is plural where the other mail folder fields are singular, so a search on
    ''' MailFolder without the s still finds it, but one on MailFolders finds it alone.
    ''' </summary>
    Private EnsureMailFoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FireResponderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Resource set group callbacks are split: Delete and Update here, Get and Create near the end
    ''' of the resource set run, each with its own field.
    ''' </summary>
    Private DeleteResourceSetGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The environment callbacks are contiguous as Create, Get, Delete and Update. Only the Get
    ''' form is plural, GetResourceSetEnvironments.
    ''' </summary>
    Private CreateResourceSetEnvironmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetResourceSetEnvironmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteResourceSetEnvironmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetEnvironmentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateBill sits among resource set fields rather than next to CreateBill, another sign that
    ''' position in this list says nothing about grouping.
    ''' </summary>
    Private UpdateBillOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ResourceSetCheckIn is the only field whose name begins with ResourceSet and not with a verb,
    ''' so searches on a verb plus ResourceSet skip it.
    ''' </summary>
    Private ResourceSetCheckInOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetResourceSetSubscriptionUpdatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetResourceSetCulturesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetResourceSetItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateResourceSet is a prefix of every CreateResourceSet item, culture, group and
    ''' environment operation that follows. A text replace on it changes all of them.
    ''' </summary>
    Private CreateResourceSetOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RetireResourceSet is the one resource set operation named Retire; there is no Delete
    ''' counterpart with that stem for whole sets.
    ''' </summary>
    Private RetireResourceSetOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateResourceSet is a prefix of every UpdateResourceSet item, group and environment
    ''' operation. A text replace on it changes all of them.
    ''' </summary>
    Private UpdateResourceSetOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A find that ignores case for GetResourceSets also matches GetResourceSetSubscriptionUpdates,
    ''' since both begin GetResourceSetS when case is ignored.
    ''' </summary>
    Private GetResourceSetsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The release callbacks run as CreateRelease, DeleteRelease, GetReleases, DeployRelease and
    ''' RevertToRecentRelease. The last puts Release at the end after other words.
    ''' </summary>
    Private CreateReleaseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteReleaseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetReleasesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeployReleaseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RevertToRecentReleaseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Culture callbacks are CreateResourceSetCulture and DeleteResourceSetCulture here, with the
    ''' plural GetResourceSetCultures earlier.
    ''' </summary>
    Private CreateResourceSetCultureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteResourceSetCultureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Create item fields cover eleven kinds: Int, Text, Decimal, Date, Boolean, DropDown,
    ''' Image, DataSet, Banner, Carousel and Widget. The Update item fields below cover the same
    ''' eleven in a different order, so pair them by name.
    ''' </summary>
    Private CreateResourceSetIntItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetTextItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetDecimalItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetDateItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetBooleanItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetDropDownItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetImageItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetDataSetItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetBannerItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetCarouselItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetWidgetItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteResourceSetItem names no item kind, so a single delete field stands against eleven
    ''' Create item fields and eleven Update item fields.
    ''' </summary>
    Private DeleteResourceSetItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Update item fields run as Text, Decimal, Boolean, Date, Image, Int, DropDown, DataSet,
    ''' Banner, Widget and Carousel. For example, Int is sixth here but first in the Create run, and
    ''' Widget comes before Carousel instead of after.
    ''' </summary>
    Private UpdateResourceSetTextItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetDecimalItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetBooleanItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetDateItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetImageItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetIntItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetDropDownItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetDataSetItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetBannerItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetWidgetItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateResourceSetCarouselItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetResourceSetGroups and CreateResourceSetGroup close the resource set run, apart from the
    ''' Delete and Update group fields declared earlier.
    ''' </summary>
    Private GetResourceSetGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateResourceSetGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' With case ignored, GetCustomers matches the first twelve letters of GetCustomerSite and
    ''' GetCustomerSocialNetworks, so replacing it without Match case would rewrite those too.
    ''' </summary>
    Private GetCustomersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOrders stands apart from GetOrderInvoice and GetOrderTotals, which sit in the early Get
    ''' run.
    ''' </summary>
    Private GetOrdersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProcessTransactionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RefundPriorCreditCardCharge and RefundPriorWalletCharge share the Prior wording with
    ''' ChargePriorAuthorization but have their own callbacks.
    ''' </summary>
    Private RefundPriorCreditCardChargeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RefundPriorWalletChargeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetCustomerSite is a prefix of SetCustomerSiteImage, a separate operation with its own
    ''' callback and event.
    ''' </summary>
    Private SetCustomerSiteOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateCustomer is a prefix of UpdateCustomerContact, UpdateCustomerExtended and
    ''' UpdateCustomerLead. These are distinct operations.
    ''' </summary>
    Private UpdateCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AuthorizeOnlyCreditCardToken and AuthorizeOnlyCreditCardTokenOnFile are two operations
    ''' that differ only by the OnFile suffix. Each has its own callback and event.
    ''' </summary>
    Private AuthorizeOnlyCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AuthorizeOnlyCreditCardTokenOnFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CalculateOrder is separate from CreateOrder and GetOrderTotals; the shared word Order links
    ''' nothing.
    ''' </summary>
    Private CalculateOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' With case ignored, Ping also occurs inside GetShoppingCart, so a search on Ping without
    ''' Match case lands on the shopping cart field and event too.
    ''' </summary>
    Private PingOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search on OrderStatus finds ChangeOrderStatus, ChangeOrderStatusBatch and this
    ''' ChangeAutoOrderStatus. ChangeOrderStatus alone misses this one because Auto sits in between.
    ''' </summary>
    Private ChangeAutoOrderStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ChargeCreditCard is a prefix of ChargeCreditCardOnFile, ChargeCreditCardToken and
    ''' ChargeCreditCardTokenOnFile. These are four separate operations, each with its own
    ''' callback and event, and a text replace on the shortest name hits all four.
    ''' </summary>
    Private ChargeCreditCardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChargeCreditCardOnFileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChargeCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChargeCreditCardTokenOnFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search on Authoriz finds AuthorizeOnlyCreditCardToken, AuthorizeOnlyCreditCardTokenOnFile
    ''' and ChargePriorAuthorization, three separate callbacks.
    ''' </summary>
    Private ChargePriorAuthorizationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ChargeWalletAccount and ChargeWalletAccountOnFile differ only by the OnFile suffix and
    ''' are separate operations.
    ''' </summary>
    Private ChargeWalletAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChargeWalletAccountOnFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateAutoOrder is declared far from GetAutoOrders and UpdateAutoOrder; the auto order
    ''' callbacks share no state.
    ''' </summary>
    Private CreateAutoOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateCustomer is a prefix of CreateCustomerBalanceAdjustment, CreateCustomerContact,
    ''' CreateCustomerExtended and the other CreateCustomer operations. Each one keeps its own
    ''' field and event.
    ''' </summary>
    Private CreateCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateOrder is a prefix of CreateOrderDetail and CreateOrderImport, which are separate
    ''' operations. Renaming it by text replace also changes them.
    ''' </summary>
    Private CreateOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreatePayment is a prefix of CreatePaymentCheck, CreatePaymentCreditCard,
    ''' CreatePaymentPointAccount and CreatePaymentWallet. Each of these is its own operation
    ''' with its own callback and event.
    ''' </summary>
    Private CreatePaymentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePaymentCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePaymentCreditCardOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ValidateCreditCardToken sits among the CreatePayment fields, and Validate, the first field
    ''' in the class, is its prefix. A text replace on Validate also rewrites this field and its
    ''' event.
    ''' </summary>
    Private ValidateCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePaymentPointAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePaymentWalletOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DebitBankAccount and DebitBankAccountOnFile differ only by the OnFile suffix and are
    ''' separate operations.
    ''' </summary>
    Private DebitBankAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The OnFile suffix appears on five operations: ChargeCreditCard, ChargeCreditCardToken,
    ''' AuthorizeOnlyCreditCardToken, ChargeWalletAccount and DebitBankAccount. A search on OnFile
    ''' lists exactly those five.
    ''' </summary>
    Private DebitBankAccountOnFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is a plain Boolean, so it reads False until something assigns it.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Visual Basic gives each event declared here a hidden backing field named after the event
    ''' plus "Event", so ValidateCompleted owns ValidateCompletedEvent. Declaring any other
    ''' member with such a name in this class fails to compile.
    ''' </summary>
    Public Event ValidateCompleted As ValidateCompletedEventHandler
    
    ''' <summary>
    ''' Handlers can be attached with AddHandler or, when the client is held in a WithEvents
    ''' variable, with a Handles clause on a method whose parameters fit
    ''' VerifyAddressCompletedEventHandler.
    ''' </summary>
    Public Event VerifyAddressCompleted As VerifyAddressCompletedEventHandler
    
    ''' <summary>
    ''' Adding the same handler twice makes it run twice for each raise, and RemoveHandler takes out
    ''' one occurrence at a time.
    ''' </summary>
    Public Event GetOrderInvoiceCompleted As GetOrderInvoiceCompletedEventHandler
    
    ''' <summary>
    ''' If a handler throws, the handlers after it in the list do not run and the exception
    ''' propagates to the code that raised the event.
    ''' </summary>
    Public Event GetAdminWhitelistCompleted As GetAdminWhitelistCompletedEventHandler
    
    ''' <summary>
    ''' An attached handler keeps its target object reachable for as long as this client is
    ''' reachable, so a long-lived client holding handlers from short-lived objects keeps those
    ''' objects alive until RemoveHandler runs.
    ''' </summary>
    Public Event CreateAdminWhitelistCompleted As CreateAdminWhitelistCompletedEventHandler
    
    ''' <summary>
    ''' Events here are instance members and not Shared, so subscribing on one client object has no
    ''' effect on another.
    ''' </summary>
    Public Event RemoveAdminWhitelistCompleted As RemoveAdminWhitelistCompletedEventHandler
    
    ''' <summary>
    ''' RaiseEvent on an event with no handlers does nothing in Visual Basic, so raising code needs
    ''' no check for Nothing.
    ''' </summary>
    Public Event SetItemSubscriptionCompleted As SetItemSubscriptionCompletedEventHandler
    
    ''' <summary>
    ''' Visual Basic rejects an event whose delegate type returns a value, so
    ''' SetItemPointAccountCompletedEventHandler, like every handler type named here, has to be
    ''' declared as a Sub delegate.
    ''' </summary>
    Public Event SetItemPointAccountCompleted As SetItemPointAccountCompletedEventHandler
    
    ''' <summary>
    ''' Reassigning a WithEvents variable that holds the client moves its Handles subscriptions,
    ''' this event's included, to the new instance, and setting it to Nothing detaches them.
    ''' </summary>
    Public Event FundPaymentCardCompleted As FundPaymentCardCompletedEventHandler
    
    ''' <summary>
    ''' RaiseEvent calls handlers synchronously on the raising thread, in the order they were added.
    ''' </summary>
    Public Event GetAccountDirectDepositCompleted As GetAccountDirectDepositCompletedEventHandler
    
    ''' <summary>
    ''' RaiseEvent works only inside the declaring class, so neither a derived class nor a caller
    ''' can raise GetApiWhitelistCompleted directly.
    ''' </summary>
    Public Event GetApiWhitelistCompleted As GetApiWhitelistCompletedEventHandler
    
    ''' <summary>
    ''' Removing a handler that was never added is ignored and throws nothing.
    ''' </summary>
    Public Event GetAutoOrdersCompleted As GetAutoOrdersCompletedEventHandler
    
    ''' <summary>
    ''' Each lambda expression creates a distinct delegate, so RemoveHandler with a second lambda of
    ''' the same text does not detach the first. Keep the delegate in a variable to remove it later.
    ''' </summary>
    Public Event GetBinaryPreferenceCompleted As GetBinaryPreferenceCompletedEventHandler
    
    ''' <summary>
    ''' Visual Basic's relaxed delegate conversion lets a method with no parameters be attached to
    ''' this event, which suits handlers that ignore the arguments.
    ''' </summary>
    Public Event GetCompanyLanguagesCompleted As GetCompanyLanguagesCompletedEventHandler
    
    ''' <summary>
    ''' Searching the full event name is exact: GetCompanyNewsCompleted does not occur inside
    ''' GetCompanyNewsItemCompleted, so the prefix clash between the bare operation names disappears
    ''' once Completed is appended.
    ''' </summary>
    Public Event GetCompanyNewsCompleted As GetCompanyNewsCompletedEventHandler
    
    Public Event GetCompanyNewsItemCompleted As GetCompanyNewsItemCompletedEventHandler
    
    Public Event GetCountryRegionsCompleted As GetCountryRegionsCompletedEventHandler
    
    Public Event GetCustomerBalancesCompleted As GetCustomerBalancesCompletedEventHandler
    
    ''' <summary>
    ''' GetCustomerBillingCompleted contains Bill, so a search on Bill for the bill events also
    ''' returns this one.
    ''' </summary>
    Public Event GetCustomerBillingCompleted As GetCustomerBillingCompletedEventHandler
    
    Public Event GetCustomerExtendedCompleted As GetCustomerExtendedCompletedEventHandler
    
    Public Event GetCustomerFoldersCompleted As GetCustomerFoldersCompletedEventHandler
    
    ''' <summary>
    ''' A case-insensitive find for GetCustomerLeadsCompleted is exact, since the lead social
    ''' network event does not continue with Completed after the S.
    ''' </summary>
    Public Event GetCustomerLeadsCompleted As GetCustomerLeadsCompletedEventHandler
    
    Public Event GetCustomerLeadSocialNetworksCompleted As GetCustomerLeadSocialNetworksCompletedEventHandler
    
    Public Event GetCustomerNotesCompleted As GetCustomerNotesCompletedEventHandler
    
    ''' <summary>
    ''' GetCustomerSiteCompleted, SetCustomerSiteCompleted and SetCustomerSiteImageCompleted are
    ''' three events, and a handler for the site read receives nothing from either write.
    ''' </summary>
    Public Event GetCustomerSiteCompleted As GetCustomerSiteCompletedEventHandler
    
    Public Event GetCustomerSocialNetworksCompleted As GetCustomerSocialNetworksCompletedEventHandler
    
    Public Event GetCustomerWallCompleted As GetCustomerWallCompletedEventHandler
    
    Public Event GetCustomReportCompleted As GetCustomReportCompletedEventHandler
    
    Public Event GetDownlineCompleted As GetDownlineCompletedEventHandler
    
    Public Event GetEmailAttachmentCompleted As GetEmailAttachmentCompletedEventHandler
    
    Public Event GetExtendedDbEntityCompleted As GetExtendedDbEntityCompletedEventHandler
    
    Public Event GetExtendedDbSchemaCompleted As GetExtendedDbSchemaCompletedEventHandler
    
    Public Event GetFileContentsCompleted As GetFileContentsCompletedEventHandler
    
    Public Event GetFilesCompleted As GetFilesCompletedEventHandler
    
    ''' <summary>
    ''' Subscribing to GetGuestsCompleted does not cover GetGuestSocialNetworksCompleted, though the
    ''' names match in their first nine letters when case is ignored.
    ''' </summary>
    Public Event GetGuestsCompleted As GetGuestsCompletedEventHandler
    
    Public Event GetGuestSocialNetworksCompleted As GetGuestSocialNetworksCompletedEventHandler
    
    Public Event GetItemCountryRegionCompleted As GetItemCountryRegionCompletedEventHandler
    
    Public Event GetItemsCompleted As GetItemsCompletedEventHandler
    
    Public Event GetLoginSessionCompleted As GetLoginSessionCompletedEventHandler
    
    Public Event GetOrderTotalsCompleted As GetOrderTotalsCompletedEventHandler
    
    ''' <summary>
    ''' GetPartiesCompleted is missed by a search on PartyCompleted or Party, because of the
    ''' irregular plural.
    ''' </summary>
    Public Event GetPartiesCompleted As GetPartiesCompletedEventHandler
    
    Public Event GetPartyGuestsCompleted As GetPartyGuestsCompletedEventHandler
    
    Public Event GetPaymentsCompleted As GetPaymentsCompletedEventHandler
    
    Public Event GetPointAccountCompleted As GetPointAccountCompletedEventHandler
    
    Public Event GetQualificationOverridesCompleted As GetQualificationOverridesCompletedEventHandler
    
    Public Event GetRandomMessageCompleted As GetRandomMessageCompletedEventHandler
    
    Public Event GetRankQualificationsCompleted As GetRankQualificationsCompletedEventHandler
    
    Public Event GetRealTimeCommissionDetailCompleted As GetRealTimeCommissionDetailCompletedEventHandler
    
    Public Event GetRealTimeCommissionsCompleted As GetRealTimeCommissionsCompletedEventHandler
    
    Public Event GetReportCompleted As GetReportCompletedEventHandler
    
    Public Event GetCommissionReportCompleted As GetCommissionReportCompletedEventHandler
    
    Public Event GetSandboxCompleted As GetSandboxCompletedEventHandler
    
    Public Event GetSessionCompleted As GetSessionCompletedEventHandler
    
    Public Event GetShipMethodsCompleted As GetShipMethodsCompletedEventHandler
    
    ''' <summary>
    ''' GetShoppingCartCompleted is also found by a case-insensitive search for Ping, as Shopping
    ''' contains those letters.
    ''' </summary>
    Public Event GetShoppingCartCompleted As GetShoppingCartCompletedEventHandler
    
    ''' <summary>
    ''' GetSubscriptionCompleted does not occur inside GetSubscriptionsCompleted, so searching the
    ''' full event name picks out just one of the two.
    ''' </summary>
    Public Event GetSubscriptionCompleted As GetSubscriptionCompletedEventHandler
    
    Public Event GetSubscriptionsCompleted As GetSubscriptionsCompletedEventHandler
    
    Public Event GetUplineCompleted As GetUplineCompletedEventHandler
    
    Public Event GetUserPermissionsCompleted As GetUserPermissionsCompletedEventHandler
    
    Public Event GetVolumesCompleted As GetVolumesCompletedEventHandler
    
    Public Event GetWarehousesCompleted As GetWarehousesCompletedEventHandler
    
    Public Event LoginCustomerCompleted As LoginCustomerCompletedEventHandler
    
    Public Event MergeCustomerCompleted As MergeCustomerCompletedEventHandler
    
    Public Event MoveCustomerFileCompleted As MoveCustomerFileCompletedEventHandler
    
    Public Event MoveEmailCompleted As MoveEmailCompletedEventHandler
    
    ''' <summary>
    ''' Each OptIn event sits three declarations before the matching OptOut event, in the same
    ''' Email, PushNotification, Sms order as the fields.
    ''' </summary>
    Public Event OptInEmailCompleted As OptInEmailCompletedEventHandler
    
    Public Event OptInPushNotificationCompleted As OptInPushNotificationCompletedEventHandler
    
    Public Event OptInSmsCompleted As OptInSmsCompletedEventHandler
    
    Public Event OptOutEmailCompleted As OptOutEmailCompletedEventHandler
    
    Public Event OptOutPushNotificationCompleted As OptOutPushNotificationCompletedEventHandler
    
    Public Event OptOutSmsCompleted As OptOutSmsCompletedEventHandler
    
    ''' <summary>
    ''' The five placement events are independent; a caller waiting on any placement has to
    ''' subscribe to each one it uses.
    ''' </summary>
    Public Event PlaceBinaryNodeCompleted As PlaceBinaryNodeCompletedEventHandler
    
    Public Event PlaceEnrollerNodeCompleted As PlaceEnrollerNodeCompletedEventHandler
    
    Public Event PlaceMatrixNodeCompleted As PlaceMatrixNodeCompletedEventHandler
    
    Public Event PlaceStackNodeCompleted As PlaceStackNodeCompletedEventHandler
    
    ''' <summary>
    ''' Because names ignore case, Handles client.PlaceUnilevelNodeCompleted binds to this event.
    ''' </summary>
    Public Event PlaceUniLevelNodeCompleted As PlaceUniLevelNodeCompletedEventHandler
    
    Public Event RefreshSandboxCompleted As RefreshSandboxCompletedEventHandler
    
    Public Event RemoveApiWhitelistCompleted As RemoveApiWhitelistCompletedEventHandler
    
    Public Event RemovePartyGuestsCompleted As RemovePartyGuestsCompletedEventHandler
    
    Public Event SendEmailCompleted As SendEmailCompletedEventHandler
    
    Public Event SendSmsCompleted As SendSmsCompletedEventHandler
    
    Public Event SetAccountCheckingCompleted As SetAccountCheckingCompletedEventHandler
    
    Public Event SetAccountCreditCardCompleted As SetAccountCreditCardCompletedEventHandler
    
    ''' <summary>
    ''' SetAccountCreditCardTokenCompleted contains SetAccountCreditCard as a prefix, so a text
    ''' replace on that shorter name rewrites this event and its handler type as well.
    ''' </summary>
    Public Event SetAccountCreditCardTokenCompleted As SetAccountCreditCardTokenCompletedEventHandler
    
    Public Event SetAccountDirectDepositCompleted As SetAccountDirectDepositCompletedEventHandler
    
    Public Event SetAccountWalletCompleted As SetAccountWalletCompletedEventHandler
    
    Public Event SetBinaryPreferenceCompleted As SetBinaryPreferenceCompletedEventHandler
    
    Public Event SetCustomerLeadSocialNetworksCompleted As SetCustomerLeadSocialNetworksCompletedEventHandler
    
    Public Event SetCustomerSiteImageCompleted As SetCustomerSiteImageCompletedEventHandler
    
    Public Event SetCustomerSocialNetworksCompleted As SetCustomerSocialNetworksCompletedEventHandler
    
    Public Event SetGuestSocialNetworksCompleted As SetGuestSocialNetworksCompletedEventHandler
    
    Public Event SetImageFileCompleted As SetImageFileCompletedEventHandler
    
    Public Event SetItemCountryRegionCompleted As SetItemCountryRegionCompletedEventHandler
    
    Public Event SetItemImageCompleted As SetItemImageCompletedEventHandler
    
    Public Event SetItemKitMembersCompleted As SetItemKitMembersCompletedEventHandler
    
    Public Event SetItemPriceCompleted As SetItemPriceCompletedEventHandler
    
    Public Event SetItemWarehouseCompleted As SetItemWarehouseCompletedEventHandler
    
    Public Event SetQualificationOverrideCompleted As SetQualificationOverrideCompletedEventHandler
    
    Public Event SetSessionCompleted As SetSessionCompletedEventHandler
    
    Public Event StartSandboxCompleted As StartSandboxCompletedEventHandler
    
    Public Event StopSandboxCompleted As StopSandboxCompletedEventHandler
    
    Public Event UpdateCalendarItemCompleted As UpdateCalendarItemCompletedEventHandler
    
    Public Event UpdateCustomerContactCompleted As UpdateCustomerContactCompletedEventHandler
    
    Public Event UpdateCustomerExtendedCompleted As UpdateCustomerExtendedCompletedEventHandler
    
    Public Event UpdateCustomerLeadCompleted As UpdateCustomerLeadCompletedEventHandler
    
    Public Event UpdateEmailStatusCompleted As UpdateEmailStatusCompletedEventHandler
    
    Public Event UpdateEmailTemplateCompleted As UpdateEmailTemplateCompletedEventHandler
    
    Public Event UpdateExtendedDbEntityCompleted As UpdateExtendedDbEntityCompletedEventHandler
    
    Public Event UpdateGuestCompleted As UpdateGuestCompletedEventHandler
    
    Public Event UpdateItemCompleted As UpdateItemCompletedEventHandler
    
    Public Event UpdateMailFolderCompleted As UpdateMailFolderCompletedEventHandler
    
    ''' <summary>
    ''' UpdateOrderCompleted does not occur inside UpdateOrderDetailCompleted, so full event names
    ''' can be searched without the prefix clash of the bare operation names.
    ''' </summary>
    Public Event UpdateOrderCompleted As UpdateOrderCompletedEventHandler
    
    Public Event UpdateOrderDetailCompleted As UpdateOrderDetailCompletedEventHandler
    
    Public Event UpdatePartyCompleted As UpdatePartyCompletedEventHandler
    
    Public Event UpdateWebCategoryCompleted As UpdateWebCategoryCompletedEventHandler
    
    Public Event AddPartyGuestsCompleted As AddPartyGuestsCompletedEventHandler
    
    Public Event AddProductsToCategoryCompleted As AddProductsToCategoryCompletedEventHandler
    
    Public Event AdjustInventoryCompleted As AdjustInventoryCompletedEventHandler
    
    Public Event AppendCustomerNotesCompleted As AppendCustomerNotesCompletedEventHandler
    
    Public Event AuthenticateCustomerCompleted As AuthenticateCustomerCompletedEventHandler
    
    Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
    
    Public Event ChangeOrderStatusCompleted As ChangeOrderStatusCompletedEventHandler
    
    Public Event ChangeOrderStatusBatchCompleted As ChangeOrderStatusBatchCompletedEventHandler
    
    ''' <summary>
    ''' ChargeGroupOrderCreditCardTokenCompleted is not found by a search on ChargeCreditCard, so
    ''' code that handles every credit card charge event has to list it separately.
    ''' </summary>
    Public Event ChargeGroupOrderCreditCardTokenCompleted As ChargeGroupOrderCreditCardTokenCompletedEventHandler
    
    Public Event CreateApiWhitelistCompleted As CreateApiWhitelistCompletedEventHandler
    
    Public Event UpdateAutoOrderCompleted As UpdateAutoOrderCompletedEventHandler
    
    Public Event UpdateAutoOrderDetailCompleted As UpdateAutoOrderDetailCompletedEventHandler
    
    ''' <summary>
    ''' CreateBillCompleted and CreateVendorBillCompleted are different events, and a search on
    ''' CreateBill matches only the first.
    ''' </summary>
    Public Event CreateBillCompleted As CreateBillCompletedEventHandler
    
    Public Event CreateCalendarItemCompleted As CreateCalendarItemCompletedEventHandler
    
    Public Event CreateCustomerBalanceAdjustmentCompleted As CreateCustomerBalanceAdjustmentCompletedEventHandler
    
    Public Event CreateCustomerContactCompleted As CreateCustomerContactCompletedEventHandler
    
    Public Event CreateCustomerExtendedCompleted As CreateCustomerExtendedCompletedEventHandler
    
    Public Event CreateCustomerFileCompleted As CreateCustomerFileCompletedEventHandler
    
    Public Event CreateCustomerFolderCompleted As CreateCustomerFolderCompletedEventHandler
    
    Public Event CreateCustomerInquiryCompleted As CreateCustomerInquiryCompletedEventHandler
    
    Public Event CreateCustomerLeadCompleted As CreateCustomerLeadCompletedEventHandler
    
    Public Event CreateCustomerWallItemCompleted As CreateCustomerWallItemCompletedEventHandler
    
    ''' <summary>
    ''' CreateEmailCompleted does not occur inside CreateEmailTemplateCompleted, so the full event
    ''' names can be told apart by search.
    ''' </summary>
    Public Event CreateEmailCompleted As CreateEmailCompletedEventHandler
    
    Public Event CreateEmailTemplateCompleted As CreateEmailTemplateCompletedEventHandler
    
    Public Event CreateExpectedBankWireCompleted As CreateExpectedBankWireCompletedEventHandler
    
    Public Event CreateExpectedPaymentCompleted As CreateExpectedPaymentCompletedEventHandler
    
    Public Event CreateExtendedDbEntityCompleted As CreateExtendedDbEntityCompletedEventHandler
    
    Public Event CreateExtendedDbSchemaCompleted As CreateExtendedDbSchemaCompletedEventHandler
    
    Public Event CreateGuestCompleted As CreateGuestCompletedEventHandler
    
    Public Event CreateItemCompleted As CreateItemCompletedEventHandler
    
    Public Event CreateMailFolderCompleted As CreateMailFolderCompletedEventHandler
    
    Public Event CreateOrderDetailCompleted As CreateOrderDetailCompletedEventHandler
    
    Public Event CreateOrderImportCompleted As CreateOrderImportCompletedEventHandler
    
    Public Event CreatePartyCompleted As CreatePartyCompletedEventHandler
    
    Public Event CreatePayoutCompleted As CreatePayoutCompletedEventHandler
    
    Public Event CreatePointTransactionCompleted As CreatePointTransactionCompletedEventHandler
    
    Public Event CreateVendorBillCompleted As CreateVendorBillCompletedEventHandler
    
    Public Event CreateWarehouseCompleted As CreateWarehouseCompletedEventHandler
    
    Public Event CreateWebCategoryCompleted As CreateWebCategoryCompletedEventHandler
    
    Public Event DeleteCalendarItemCompleted As DeleteCalendarItemCompletedEventHandler
    
    Public Event DeleteCustomerContactCompleted As DeleteCustomerContactCompletedEventHandler
    
    Public Event DeleteCustomerExtendedCompleted As DeleteCustomerExtendedCompletedEventHandler
    
    Public Event DeleteCustomerFileFolderCompleted As DeleteCustomerFileFolderCompletedEventHandler
    
    Public Event DeleteCustomerLeadCompleted As DeleteCustomerLeadCompletedEventHandler
    
    Public Event DeleteCustomerWallItemCompleted As DeleteCustomerWallItemCompletedEventHandler
    
    ''' <summary>
    ''' DeleteEmailCompleted and DeleteEmailTemplateCompleted are separate events, and the shorter
    ''' full name is not contained in the longer.
    ''' </summary>
    Public Event DeleteEmailCompleted As DeleteEmailCompletedEventHandler
    
    Public Event DeleteEmailTemplateCompleted As DeleteEmailTemplateCompletedEventHandler
    
    Public Event DeleteExtendedDbEntityCompleted As DeleteExtendedDbEntityCompletedEventHandler
    
    Public Event DeleteExtendedDbSchemaCompleted As DeleteExtendedDbSchemaCompletedEventHandler
    
    Public Event DeleteMailFolderCompleted As DeleteMailFolderCompletedEventHandler
    
    Public Event DeleteOrderDetailCompleted As DeleteOrderDetailCompletedEventHandler
    
    Public Event DeleteProductFromCategoryCompleted As DeleteProductFromCategoryCompletedEventHandler
    
    Public Event DeleteQualificationOverrideCompleted As DeleteQualificationOverrideCompletedEventHandler
    
    Public Event DeleteWebCategoryCompleted As DeleteWebCategoryCompletedEventHandler
    
    Public Event DequeueCustomerEventsCompleted As DequeueCustomerEventsCompletedEventHandler
    
    Public Event EmptyMailFolderCompleted As EmptyMailFolderCompletedEventHandler
    
    Public Event EnsureMailFoldersCompleted As EnsureMailFoldersCompletedEventHandler
    
    Public Event FireResponderCompleted As FireResponderCompletedEventHandler
    
    Public Event DeleteResourceSetGroupCompleted As DeleteResourceSetGroupCompletedEventHandler
    
    Public Event UpdateResourceSetGroupCompleted As UpdateResourceSetGroupCompletedEventHandler
    
    Public Event CreateResourceSetEnvironmentCompleted As CreateResourceSetEnvironmentCompletedEventHandler
    
    Public Event GetResourceSetEnvironmentsCompleted As GetResourceSetEnvironmentsCompletedEventHandler
    
    Public Event DeleteResourceSetEnvironmentCompleted As DeleteResourceSetEnvironmentCompletedEventHandler
    
    Public Event UpdateResourceSetEnvironmentCompleted As UpdateResourceSetEnvironmentCompletedEventHandler
    
    Public Event UpdateBillCompleted As UpdateBillCompletedEventHandler
    
    ''' <summary>
    ''' ResourceSetCheckInCompleted is the resource set event whose name does not start with a verb,
    ''' so it is missed by searches such as GetResourceSet or UpdateResourceSet.
    ''' </summary>
    Public Event ResourceSetCheckInCompleted As ResourceSetCheckInCompletedEventHandler
    
    ''' <summary>
    ''' A case-insensitive find for GetResourceSetsCompleted is exact, since
    ''' GetResourceSetSubscriptionUpdatesCompleted does not continue with Completed after the S.
    ''' </summary>
    Public Event GetResourceSetSubscriptionUpdatesCompleted As GetResourceSetSubscriptionUpdatesCompletedEventHandler
    
    Public Event GetResourceSetCulturesCompleted As GetResourceSetCulturesCompletedEventHandler
    
    Public Event GetResourceSetItemsCompleted As GetResourceSetItemsCompletedEventHandler
    
    Public Event CreateResourceSetCompleted As CreateResourceSetCompletedEventHandler
    
    Public Event RetireResourceSetCompleted As RetireResourceSetCompletedEventHandler
    
    Public Event UpdateResourceSetCompleted As UpdateResourceSetCompletedEventHandler
    
    Public Event GetResourceSetsCompleted As GetResourceSetsCompletedEventHandler
    
    Public Event CreateReleaseCompleted As CreateReleaseCompletedEventHandler
    
    Public Event DeleteReleaseCompleted As DeleteReleaseCompletedEventHandler
    
    Public Event GetReleasesCompleted As GetReleasesCompletedEventHandler
    
    Public Event DeployReleaseCompleted As DeployReleaseCompletedEventHandler
    
    Public Event RevertToRecentReleaseCompleted As RevertToRecentReleaseCompletedEventHandler
    
    Public Event CreateResourceSetCultureCompleted As CreateResourceSetCultureCompletedEventHandler
    
    Public Event DeleteResourceSetCultureCompleted As DeleteResourceSetCultureCompletedEventHandler
    
    ''' <summary>
    ''' The Create and Update item events cover the same eleven kinds but in different orders, so
    ''' code that subscribes to one family of item events and then the other has to pair them by
    ''' name.
    ''' </summary>
    Public Event CreateResourceSetIntItemCompleted As CreateResourceSetIntItemCompletedEventHandler
    
    Public Event CreateResourceSetTextItemCompleted As CreateResourceSetTextItemCompletedEventHandler
    
    Public Event CreateResourceSetDecimalItemCompleted As CreateResourceSetDecimalItemCompletedEventHandler
    
    Public Event CreateResourceSetDateItemCompleted As CreateResourceSetDateItemCompletedEventHandler
    
    Public Event CreateResourceSetBooleanItemCompleted As CreateResourceSetBooleanItemCompletedEventHandler
    
    Public Event CreateResourceSetDropDownItemCompleted As CreateResourceSetDropDownItemCompletedEventHandler
    
    Public Event CreateResourceSetImageItemCompleted As CreateResourceSetImageItemCompletedEventHandler
    
    Public Event CreateResourceSetDataSetItemCompleted As CreateResourceSetDataSetItemCompletedEventHandler
    
    Public Event CreateResourceSetBannerItemCompleted As CreateResourceSetBannerItemCompletedEventHandler
    
    Public Event CreateResourceSetCarouselItemCompleted As CreateResourceSetCarouselItemCompletedEventHandler
    
    Public Event CreateResourceSetWidgetItemCompleted As CreateResourceSetWidgetItemCompletedEventHandler
    
    ''' <summary>
    ''' DeleteResourceSetItemCompleted is one event for all item kinds, unlike the per-kind Create
    ''' and Update item events.
    ''' </summary>
    Public Event DeleteResourceSetItemCompleted As DeleteResourceSetItemCompletedEventHandler
    
    Public Event UpdateResourceSetTextItemCompleted As UpdateResourceSetTextItemCompletedEventHandler
    
    Public Event UpdateResourceSetDecimalItemCompleted As UpdateResourceSetDecimalItemCompletedEventHandler
    
    Public Event UpdateResourceSetBooleanItemCompleted As UpdateResourceSetBooleanItemCompletedEventHandler
    
    Public Event UpdateResourceSetDateItemCompleted As UpdateResourceSetDateItemCompletedEventHandler
    
    Public Event UpdateResourceSetImageItemCompleted As UpdateResourceSetImageItemCompletedEventHandler
    
    Public Event UpdateResourceSetIntItemCompleted As UpdateResourceSetIntItemCompletedEventHandler
    
    Public Event UpdateResourceSetDropDownItemCompleted As UpdateResourceSetDropDownItemCompletedEventHandler
    
    Public Event UpdateResourceSetDataSetItemCompleted As UpdateResourceSetDataSetItemCompletedEventHandler
    
    Public Event UpdateResourceSetBannerItemCompleted As UpdateResourceSetBannerItemCompletedEventHandler
    
    Public Event UpdateResourceSetWidgetItemCompleted As UpdateResourceSetWidgetItemCompletedEventHandler
    
    Public Event UpdateResourceSetCarouselItemCompleted As UpdateResourceSetCarouselItemCompletedEventHandler
    
    Public Event GetResourceSetGroupsCompleted As GetResourceSetGroupsCompletedEventHandler
    
    Public Event CreateResourceSetGroupCompleted As CreateResourceSetGroupCompletedEventHandler
    
    ''' <summary>
    ''' GetCustomersCompleted does not occur inside GetCustomerSiteCompleted or
    ''' GetCustomerSocialNetworksCompleted, so the full event name avoids the case-insensitive clash
    ''' of the bare operation name.
    ''' </summary>
    Public Event GetCustomersCompleted As GetCustomersCompletedEventHandler
    
    Public Event GetOrdersCompleted As GetOrdersCompletedEventHandler
    
    Public Event ProcessTransactionCompleted As ProcessTransactionCompletedEventHandler
    
    Public Event RefundPriorCreditCardChargeCompleted As RefundPriorCreditCardChargeCompletedEventHandler
    
    Public Event RefundPriorWalletChargeCompleted As RefundPriorWalletChargeCompletedEventHandler
    
    Public Event SetCustomerSiteCompleted As SetCustomerSiteCompletedEventHandler
    
    ''' <summary>
    ''' UpdateCustomerCompleted is not part of UpdateCustomerContactCompleted,
    ''' UpdateCustomerExtendedCompleted or UpdateCustomerLeadCompleted, so each needs its own
    ''' subscription.
    ''' </summary>
    Public Event UpdateCustomerCompleted As UpdateCustomerCompletedEventHandler
    
    Public Event AuthorizeOnlyCreditCardTokenCompleted As AuthorizeOnlyCreditCardTokenCompletedEventHandler
    
    ''' <summary>
    ''' AuthorizeOnlyCreditCardTokenOnFileCompleted is a separate subscription from
    ''' AuthorizeOnlyCreditCardTokenCompleted; attaching to one leaves the other without handlers.
    ''' </summary>
    Public Event AuthorizeOnlyCreditCardTokenOnFileCompleted As AuthorizeOnlyCreditCardTokenOnFileCompletedEventHandler
    
    Public Event CalculateOrderCompleted As CalculateOrderCompletedEventHandler
    
    ''' <summary>
    ''' The events follow the same order as the callback fields, one event per field, so
    ''' PingCompleted sits at the same position as PingOperationCompleted.
    ''' </summary>
    Public Event PingCompleted As PingCompletedEventHandler
    
    Public Event ChangeAutoOrderStatusCompleted As ChangeAutoOrderStatusCompletedEventHandler
    
    Public Event ChargeCreditCardCompleted As ChargeCreditCardCompletedEventHandler
    
    ''' <summary>
    ''' Each of the four ChargeCreditCard events needs its own subscription, and a handler attached
    ''' to ChargeCreditCardCompleted receives nothing from the OnFile or token variants.
    ''' </summary>
    Public Event ChargeCreditCardOnFileCompleted As ChargeCreditCardOnFileCompletedEventHandler
    
    Public Event ChargeCreditCardTokenCompleted As ChargeCreditCardTokenCompletedEventHandler
    
    Public Event ChargeCreditCardTokenOnFileCompleted As ChargeCreditCardTokenOnFileCompletedEventHandler
    
    Public Event ChargePriorAuthorizationCompleted As ChargePriorAuthorizationCompletedEventHandler
    
    Public Event ChargeWalletAccountCompleted As ChargeWalletAccountCompletedEventHandler
    
    Public Event ChargeWalletAccountOnFileCompleted As ChargeWalletAccountOnFileCompletedEventHandler
    
    Public Event CreateAutoOrderCompleted As CreateAutoOrderCompletedEventHandler
    
    ''' <summary>
    ''' CreateCustomerCompleted does not occur inside any longer CreateCustomer event name, so
    ''' searches on the full event name stay exact.
    ''' </summary>
    Public Event CreateCustomerCompleted As CreateCustomerCompletedEventHandler
    
    Public Event CreateOrderCompleted As CreateOrderCompletedEventHandler
    
    Public Event CreatePaymentCompleted As CreatePaymentCompletedEventHandler
    
    Public Event CreatePaymentCheckCompleted As CreatePaymentCheckCompletedEventHandler
    
    Public Event CreatePaymentCreditCardCompleted As CreatePaymentCreditCardCompletedEventHandler
    
    ''' <summary>
    ''' ValidateCreditCardTokenCompleted sits among the payment events and is separate from
    ''' ValidateCompleted, the first event in the class.
    ''' </summary>
    Public Event ValidateCreditCardTokenCompleted As ValidateCreditCardTokenCompletedEventHandler
    
    Public Event CreatePaymentPointAccountCompleted As CreatePaymentPointAccountCompletedEventHandler
    
    Public Event CreatePaymentWalletCompleted As CreatePaymentWalletCompletedEventHandler
    
    ''' <summary>
    ''' DebitBankAccountCompleted and DebitBankAccountOnFileCompleted are separate events, and a
    ''' handler for one gets nothing from the other.
    ''' </summary>
    Public Event DebitBankAccountCompleted As DebitBankAccountCompletedEventHandler
    
    ''' <summary>
    ''' As the last event, DebitBankAccountOnFileCompleted matches
    ''' DebitBankAccountOnFileOperationCompleted, the last field, which keeps the one-to-one
    ''' ordering intact to the end of the class.
    ''' </summary>
    Public Event DebitBankAccountOnFileCompleted As DebitBankAccountOnFileCompletedEventHandler
    
End Class
