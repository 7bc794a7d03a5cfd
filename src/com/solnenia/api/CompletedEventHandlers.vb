Option Strict On
Option Explicit On


Namespace com.solnenia.api
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AddPartyGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As AddPartyGuestsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AddProductsToCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddProductsToCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AdjustInventoryCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustInventoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AppendCustomerNotesCompletedEventHandler(ByVal sender As Object, ByVal e As AppendCustomerNotesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AuthenticateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AuthorizeOnlyCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As AuthorizeOnlyCreditCardTokenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub AuthorizeOnlyCreditCardTokenOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As AuthorizeOnlyCreditCardTokenOnFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CalculateOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateOrderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChangeAutoOrderStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeAutoOrderStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChangeOrderStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeOrderStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChangeOrderStatusBatchCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeOrderStatusBatchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeCreditCardOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardOnFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardTokenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeCreditCardTokenOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeCreditCardTokenOnFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeGroupOrderCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeGroupOrderCreditCardTokenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargePriorAuthorizationCompletedEventHandler(ByVal sender As Object, ByVal e As ChargePriorAuthorizationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeWalletAccountCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeWalletAccountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ChargeWalletAccountOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As ChargeWalletAccountOnFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateAutoOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAutoOrderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateBillCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBillCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCalendarItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerBalanceAdjustmentCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerBalanceAdjustmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerExtendedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerFileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerInquiryCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerInquiryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerLeadCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerLeadCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateCustomerWallItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCustomerWallItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateEmailCompletedEventHandler(ByVal sender As Object, ByVal e As CreateEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateEmailTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateEmailTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateExpectedBankWireCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExpectedBankWireCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateExpectedPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExpectedPaymentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateGuestCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGuestCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateItemCompletedEventHandler(ByVal sender As Object, ByVal e As CreateItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateMailFolderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOrderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateOrderImportCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOrderImportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePartyCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePartyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePaymentCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePaymentCheckCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentCheckCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePaymentCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentCreditCardCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePaymentPointAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentPointAccountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePaymentWalletCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePaymentWalletCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePayoutCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePayoutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreatePointTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePointTransactionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateVendorBillCompletedEventHandler(ByVal sender As Object, ByVal e As CreateVendorBillCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub CreateWebCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As CreateWebCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DebitBankAccountCompletedEventHandler(ByVal sender As Object, ByVal e As DebitBankAccountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DebitBankAccountOnFileCompletedEventHandler(ByVal sender As Object, ByVal e As DebitBankAccountOnFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCalendarItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerExtendedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteCustomerLeadCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerLeadCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteCustomerWallItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerWallItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteEmailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteEmailTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteEmailTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMailFolderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteProductFromCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteProductFromCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteQualificationOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteQualificationOverrideCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DeleteWebCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWebCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub DequeueCustomerEventsCompletedEventHandler(ByVal sender As Object, ByVal e As DequeueCustomerEventsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub EmptyMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As EmptyMailFolderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub EnsureMailFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As EnsureMailFoldersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub FireResponderCompletedEventHandler(ByVal sender As Object, ByVal e As FireResponderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetAccountDirectDepositCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountDirectDepositCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetAutoOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutoOrdersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetBinaryPreferenceCompletedEventHandler(ByVal sender As Object, ByVal e As GetBinaryPreferenceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCompanyLanguagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyLanguagesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCompanyNewsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyNewsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCompanyNewsItemCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyNewsItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCountryRegionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCountryRegionsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerBalancesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerBalancesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerBillingCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerBillingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerExtendedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerLeadSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerLeadSocialNetworksCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerLeadsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerLeadsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerNotesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerNotesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerSiteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerSocialNetworksCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomerWallCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerWallCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetCustomersCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetDownlineCompletedEventHandler(ByVal sender As Object, ByVal e As GetDownlineCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetEmailAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailAttachmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetFileContentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileContentsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetFilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetGuestSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As GetGuestSocialNetworksCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGuestsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetItemCountryRegionCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemCountryRegionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetItemsCompletedEventHandler(ByVal sender As Object, ByVal e As GetItemsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetLoginSessionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLoginSessionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetOrderTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderTotalsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrdersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetPartiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartiesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetPartyGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartyGuestsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetPaymentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPaymentsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetPointAccountCompletedEventHandler(ByVal sender As Object, ByVal e As GetPointAccountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetQualificationOverridesCompletedEventHandler(ByVal sender As Object, ByVal e As GetQualificationOverridesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetRandomMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetRandomMessageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetRankQualificationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRankQualificationsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetRealTimeCommissionDetailCompletedEventHandler(ByVal sender As Object, ByVal e As GetRealTimeCommissionDetailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetRealTimeCommissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRealTimeCommissionsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetSessionCompletedEventHandler(ByVal sender As Object, ByVal e As GetSessionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetShipMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As GetShipMethodsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetShoppingCartCompletedEventHandler(ByVal sender As Object, ByVal e As GetShoppingCartCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetSubscriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubscriptionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetUplineCompletedEventHandler(ByVal sender As Object, ByVal e As GetUplineCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetUserPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserPermissionsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetVolumesCompletedEventHandler(ByVal sender As Object, ByVal e As GetVolumesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub GetWarehousesCompletedEventHandler(ByVal sender As Object, ByVal e As GetWarehousesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub LoginCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub MergeCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As MergeCustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub MoveEmailCompletedEventHandler(ByVal sender As Object, ByVal e As MoveEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub OptInEmailCompletedEventHandler(ByVal sender As Object, ByVal e As OptInEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub OptInSmsCompletedEventHandler(ByVal sender As Object, ByVal e As OptInSmsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub OptOutEmailCompletedEventHandler(ByVal sender As Object, ByVal e As OptOutEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub OptOutSmsCompletedEventHandler(ByVal sender As Object, ByVal e As OptOutSmsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub PlaceBinaryNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceBinaryNodeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub PlaceEnrollerNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceEnrollerNodeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub PlaceMatrixNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceMatrixNodeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub PlaceStackNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceStackNodeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub PlaceUniLevelNodeCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceUniLevelNodeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ProcessTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessTransactionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub RefundPriorCreditCardChargeCompletedEventHandler(ByVal sender As Object, ByVal e As RefundPriorCreditCardChargeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub RefundPriorWalletChargeCompletedEventHandler(ByVal sender As Object, ByVal e As RefundPriorWalletChargeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub RemovePartyGuestsCompletedEventHandler(ByVal sender As Object, ByVal e As RemovePartyGuestsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SendSmsCompletedEventHandler(ByVal sender As Object, ByVal e As SendSmsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetAccountCheckingCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountCheckingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetAccountCreditCardCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountCreditCardCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetAccountCreditCardTokenCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountCreditCardTokenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetAccountDirectDepositCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountDirectDepositCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetAccountWalletCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountWalletCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetBinaryPreferenceCompletedEventHandler(ByVal sender As Object, ByVal e As SetBinaryPreferenceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetCustomerLeadSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerLeadSocialNetworksCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetCustomerSiteCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerSiteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetCustomerSiteImageCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerSiteImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetCustomerSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerSocialNetworksCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetGuestSocialNetworksCompletedEventHandler(ByVal sender As Object, ByVal e As SetGuestSocialNetworksCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetItemCountryRegionCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemCountryRegionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetItemImageCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetItemPriceCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemPriceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetItemWarehouseCompletedEventHandler(ByVal sender As Object, ByVal e As SetItemWarehouseCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetQualificationOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As SetQualificationOverrideCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub SetSessionCompletedEventHandler(ByVal sender As Object, ByVal e As SetSessionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateCalendarItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCalendarItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateCustomerExtendedCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerExtendedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateCustomerLeadCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerLeadCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateEmailStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateEmailStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateEmailTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateEmailTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateGuestCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGuestCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateItemCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateMailFolderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMailFolderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateOrderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateOrderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdatePartyCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePartyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub UpdateWebCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWebCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub ValidateCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0")>  _
    Public Delegate Sub VerifyAddressCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyAddressCompletedEventArgs)
    
End Namespace
