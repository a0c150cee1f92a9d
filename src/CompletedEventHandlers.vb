'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ValidateCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub VerifyAddressCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyAddressCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetOrderInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderInvoiceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetAdminWhitelistCompletedEventHandler(ByVal sender As Object, ByVal e As GetAdminWhitelistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RemoveAdminWhitelistCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveAdminWhitelistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemSubscriptionCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemSubscriptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemPointAccountCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemPointAccountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub FundPaymentCardCompletedEventHandler(ByVal sender As Object, ByVal e As FundPaymentCardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetAccountDirectDepositCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountDirectDepositCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetApiWhitelistCompletedEventHandler(ByVal sender As Object, ByVal e As GetApiWhitelistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetAutoOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutoOrdersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetBinaryPreferenceCompletedEventHandler(ByVal sender As Object, ByVal e As GetBinaryPreferenceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCompanyLanguagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyLanguagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCompanyNewsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyNewsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCompanyNewsItemCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyNewsItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCountryRegionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCountryRegionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerBalancesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerBalancesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerBillingCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerBillingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerExtendedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerFoldersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerLeadsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerLeadsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerLeadSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerLeadSocialNetworksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerNotesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerNotesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerSiteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerSocialNetworksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomerWallCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerWallCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetDownlineCompletedEventHandler(ByVal sender As Object, ByVal e As GetDownlineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetEmailAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailAttachmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetExtendedDbEntityCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtendedDbEntityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetExtendedDbSchemaCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtendedDbSchemaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetFileContentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileContentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetFilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGuestsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetGuestSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As GetGuestSocialNetworksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetItemCountryRegionCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemCountryRegionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetItemsCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetLoginSessionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLoginSessionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetOrderTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderTotalsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPartiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartiesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPartyGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartyGuestsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPaymentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPaymentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPointAccountCompletedEventHandler(ByVal sender As Object, ByVal e As GetPointAccountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetQualificationOverridesCompletedEventHandler(ByVal sender As Object, ByVal e As GetQualificationOverridesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetRandomMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetRandomMessageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetRankQualificationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRankQualificationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetRealTimeCommissionDetailCompletedEventHandler(ByVal sender As Object, ByVal e As GetRealTimeCommissionDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetRealTimeCommissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRealTimeCommissionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCommissionReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetCommissionReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetSandboxCompletedEventHandler(ByVal sender As Object, ByVal e As GetSandboxCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetSessionCompletedEventHandler(ByVal sender As Object, ByVal e As GetSessionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetShipMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As GetShipMethodsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetShoppingCartCompletedEventHandler(ByVal sender As Object, ByVal e As GetShoppingCartCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetSubscriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubscriptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetSubscriptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubscriptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetUplineCompletedEventHandler(ByVal sender As Object, ByVal e As GetUplineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetUserPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserPermissionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetVolumesCompletedEventHandler(ByVal sender As Object, ByVal e As GetVolumesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetWarehousesCompletedEventHandler(ByVal sender As Object, ByVal e As GetWarehousesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub LoginCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub MergeCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As MergeCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub MoveCustomerFileCompletedEventHandler(ByVal sender As Object, ByVal e As MoveCustomerFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub MoveEmailCompletedEventHandler(ByVal sender As Object, ByVal e As MoveEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub OptInEmailCompletedEventHandler(ByVal sender As Object, ByVal e As OptInEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub OptInPushNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As OptInPushNotificationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub OptInSmsCompletedEventHandler(ByVal sender As Object, ByVal e As OptInSmsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub OptOutEmailCompletedEventHandler(ByVal sender As Object, ByVal e As OptOutEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub OptOutPushNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As OptOutPushNotificationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub OptOutSmsCompletedEventHandler(ByVal sender As Object, ByVal e As OptOutSmsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub PlaceBinaryNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceBinaryNodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub PlaceEnrollerNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceEnrollerNodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub PlaceMatrixNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceMatrixNodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub PlaceStackNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceStackNodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub PlaceUniLevelNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceUniLevelNodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RefreshSandboxCompletedEventHandler(ByVal sender As Object, ByVal e As RefreshSandboxCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RemoveApiWhitelistCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveApiWhitelistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RemovePartyGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As RemovePartyGuestsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SendEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SendSmsCompletedEventHandler(ByVal sender As Object, ByVal e As SendSmsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetAccountCheckingCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountCheckingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetAccountCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountCreditCardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetAccountCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountCreditCardTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetAccountDirectDepositCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountDirectDepositCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetAccountWalletCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountWalletCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetBinaryPreferenceCompletedEventHandler(ByVal sender As Object, ByVal e As SetBinaryPreferenceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetCustomerLeadSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerLeadSocialNetworksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetCustomerSiteImageCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerSiteImageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetCustomerSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerSocialNetworksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetGuestSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As SetGuestSocialNetworksCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetImageFileCompletedEventHandler(ByVal sender As Object, ByVal e As SetImageFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemCountryRegionCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemCountryRegionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemImageCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemImageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemKitMembersCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemKitMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemPriceCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemPriceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetItemWarehouseCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemWarehouseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetQualificationOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As SetQualificationOverrideCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetSessionCompletedEventHandler(ByVal sender As Object, ByVal e As SetSessionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub StartSandboxCompletedEventHandler(ByVal sender As Object, ByVal e As StartSandboxCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub StopSandboxCompletedEventHandler(ByVal sender As Object, ByVal e As StopSandboxCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCalendarItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerContactCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerExtendedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateCustomerLeadCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerLeadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateEmailStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateEmailStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateEmailTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateEmailTemplateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateExtendedDbEntityCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateExtendedDbEntityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateGuestCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGuestCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMailFolderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateOrderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateOrderDetailCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateOrderDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdatePartyCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePartyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateWebCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWebCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateAutoOrderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAutoOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateAutoOrderDetailCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAutoOrderDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePayoutCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePayoutCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePointTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePointTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateVendorBillCompletedEventHandler(ByVal sender As Object, ByVal e As CreateVendorBillCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateWarehouseCompletedEventHandler(ByVal sender As Object, ByVal e As CreateWarehouseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateWebCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As CreateWebCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCalendarItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerContactCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerExtendedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteCustomerFileFolderCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerFileFolderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteCustomerLeadCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerLeadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteCustomerWallItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerWallItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteEmailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteEmailTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteEmailTemplateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteExtendedDbEntityCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteExtendedDbEntityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteExtendedDbSchemaCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteExtendedDbSchemaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMailFolderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteOrderDetailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteOrderDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteProductFromCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteProductFromCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteQualificationOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteQualificationOverrideCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteWebCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWebCategoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DequeueCustomerEventsCompletedEventHandler(ByVal sender As Object, ByVal e As DequeueCustomerEventsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub EmptyMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As EmptyMailFolderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub EnsureMailFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As EnsureMailFoldersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub FireResponderCompletedEventHandler(ByVal sender As Object, ByVal e As FireResponderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteResourceSetGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteResourceSetGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetGroupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetEnvironmentCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetEnvironmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetResourceSetEnvironmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceSetEnvironmentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteResourceSetEnvironmentCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteResourceSetEnvironmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetEnvironmentCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetEnvironmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateBillCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBillCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ResourceSetCheckInCompletedEventHandler(ByVal sender As Object, ByVal e As ResourceSetCheckInCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetResourceSetSubscriptionUpdatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceSetSubscriptionUpdatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetResourceSetCulturesCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceSetCulturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetResourceSetItemsCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceSetItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RetireResourceSetCompletedEventHandler(ByVal sender As Object, ByVal e As RetireResourceSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetResourceSetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceSetsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As CreateReleaseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteReleaseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetReleasesCompletedEventHandler(ByVal sender As Object, ByVal e As GetReleasesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeployReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As DeployReleaseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RevertToRecentReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As RevertToRecentReleaseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetCultureCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetCultureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteResourceSetCultureCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteResourceSetCultureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetIntItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetIntItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetTextItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetTextItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetDecimalItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetDecimalItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetDateItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetDateItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetBooleanItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetBooleanItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetDropDownItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetDropDownItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetImageItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetImageItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetDataSetItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetDataSetItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetBannerItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetBannerItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetCarouselItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetCarouselItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetWidgetItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetWidgetItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeleteResourceSetItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteResourceSetItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetTextItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetTextItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetDecimalItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetDecimalItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetBooleanItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetBooleanItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetDateItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetDateItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetImageItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetImageItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetIntItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetIntItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetDropDownItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetDropDownItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetDataSetItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetDataSetItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetBannerItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetBannerItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetWidgetItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetWidgetItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateResourceSetCarouselItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateResourceSetCarouselItemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetResourceSetGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceSetGroupsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreateResourceSetGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateResourceSetGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetCustomersCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ProcessTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessTransactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RefundPriorCreditCardChargeCompletedEventHandler(ByVal sender As Object, ByVal e As RefundPriorCreditCardChargeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub RefundPriorWalletChargeCompletedEventHandler(ByVal sender As Object, ByVal e As RefundPriorWalletChargeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SetCustomerSiteCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerSiteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub UpdateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub PingCompletedEventHandler(ByVal sender As Object, ByVal e As PingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub ValidateCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateCreditCardTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CreatePaymentWalletCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentWalletCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DebitBankAccountCompletedEventHandler(ByVal sender As Object, ByVal e As DebitBankAccountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DebitBankAccountOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As DebitBankAccountOnFileCompletedEventArgs)
