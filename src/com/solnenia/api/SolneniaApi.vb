' Declares part of the SolneniaApi SOAP client class, which takes its request machinery from
' SoapHttpClientProtocol, under Option Strict Off, so implicit narrowing conversions and late
' binding compile in this file. It adds per-operation state: private SendOrPostCallback fields
' named for an operation plus OperationCompleted, and public events named for the operation plus
' Completed that tell callers a call finished. All of them are instance members, so each proxy
' object holds its own callbacks and handler lists. The class attributes name its SolneniaApiSoap
' binding, make the debugger step over its code, and register the ParameterRequest array type with
' XmlSerializer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SolneniaApiSoap", [Namespace]:="http://api.solnenia.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ParameterRequest()))>  _
    Partial Public Class SolneniaApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one SendOrPostCallback per service operation, named for the operation plus
        ''' OperationCompleted, and each is matched one to one by an event of the same stem further
        ''' down. Adding or renaming an operation therefore means changing both. All of these fields
        ''' are Nothing when the instance is constructed. A SendOrPostCallback posted to a
        ''' SynchronizationContext runs on that context's thread, and under the Windows Forms
        ''' context that is the UI thread, so work done there may touch controls directly. Field
        ''' order carries no meaning: the list is neither alphabetical nor grouped, as
        ''' DeleteEmailTemplate at the top and CreateEmailTemplate and UpdateEmailTemplate at the
        ''' bottom show.
        ''' </summary>
        Private DeleteEmailTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A SendOrPostCallback wraps a method of the form Sub(state As Object), so whatever is
        ''' stored in this field or its neighbours takes a single Object argument and returns
        ''' nothing. The state value arrives typed as Object, and the receiving method has to cast
        ''' it back to its real type before using it.
        ''' </summary>
        Private EnsureMailFoldersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because these fields are Private, only code inside SolneniaApi can read or assign them.
        ''' A class that inherits SolneniaApi cannot reach them and has to work through the public
        ''' events and the members inherited from SoapHttpClientProtocol.
        ''' </summary>
        Private CreateMailFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' None of the callback fields is Shared or ReadOnly. Each SolneniaApi object therefore has
        ''' its own slot here, and code in the class may replace the stored callback after
        ''' construction. The replacement is seen by that one object and not by any other proxy
        ''' instance.
        ''' </summary>
        Private UpdateMailFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteMailFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic identifiers ignore letter case, so a new field spelled
        ''' emptymailfolderoperationcompleted would collide with this one rather than sit beside it.
        ''' A new operation's field name must differ from every existing one by more than case.
        ''' </summary>
        Private EmptyMailFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCustomerSocialNetworks and GetCustomerLeadSocialNetworks are separate operations,
        ''' each with its own callback and event.
        ''' </summary>
        Private GetCustomerSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerLeadSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' System.Threading is not among the file's Imports, which is why SendOrPostCallback is
        ''' written fully qualified on each field; adding that Imports line would allow the short
        ''' type name without changing what the fields hold.
        ''' </summary>
        Private SetCustomerSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerLeadSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerWallItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCustomerWallItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerWallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Invoking a field that still holds Nothing raises a NullReferenceException before any
        ''' target method runs. Code that calls one of these callbacks directly needs it assigned
        ''' first, or guarded with IsNot Nothing.
        ''' </summary>
        Private SetItemPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetItemWarehouseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetItemCountryRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemCountryRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetItemImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerInquiryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Worked pairing: removing the suffix OperationCompleted from
        ''' GetCustomerBalancesOperationCompleted leaves the stem GetCustomerBalances. That stem
        ''' plus Completed gives the public event GetCustomerBalancesCompleted, and the stem plus
        ''' CompletedEventHandler gives its handler type, GetCustomerBalancesCompletedEventHandler.
        ''' </summary>
        Private GetCustomerBalancesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerBalanceAdjustmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePartyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePartyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPartiesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetGuests and GetPartyGuests each have their own callback, so a completion of one is
        ''' never delivered through the other.
        ''' </summary>
        Private GetGuestsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigning one of these fields subscribes nothing. Outside code attaches through the
        ''' public events below, not through these fields, which it cannot see.
        ''' </summary>
        Private GetPartyGuestsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetGuestSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetGuestSocialNetworksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateGuestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateGuestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPartyGuestsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemovePartyGuestsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegates are immutable, so combining this field's callback with another through
        ''' Delegate.Combine yields a new delegate. The result must be cast back to
        ''' SendOrPostCallback and assigned to the field for the change to take effect. Combining
        ''' with a field that is Nothing simply returns the other delegate.
        ''' </summary>
        Private GetFileContentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendCustomerNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVolumesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRealTimeCommissionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRealTimeCommissionDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRankQualificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQualificationOverridesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetQualificationOverrideOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteQualificationOverrideOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AdjustInventoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCustomerExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerBillingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculateOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateAutoOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The payment operations from here down to SetAccountDirectDeposit differ by a single word
        ''' in several places. Each still has its own callback, so nothing is shared between, for
        ''' example, CreatePayment and CreatePaymentCreditCard.
        ''' </summary>
        Private GetPaymentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreatePayment is the leading text of four other stems: CreatePaymentWallet,
        ''' CreatePaymentPointAccount, CreatePaymentCheck and CreatePaymentCreditCard. A text search
        ''' for the bare stem therefore lands on five fields, and searching for the full name
        ''' CreatePaymentOperationCompleted is what isolates this one.
        ''' </summary>
        Private CreatePaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePayoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateBillOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePaymentWalletOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePaymentPointAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePaymentCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateExpectedPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCustomReport and GetReport are distinct operations with distinct callbacks.
        ''' </summary>
        Private GetCustomReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateExpectedBankWireOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePaymentCreditCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeCreditCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeCreditCardOnFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeGroupOrderCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeCreditCardTokenOnFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AuthorizeOnlyCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AuthorizeOnlyCreditCardTokenOnFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargePriorAuthorizationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RefundPriorCreditCardChargeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RefundPriorWalletChargeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DebitBankAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DebitBankAccountOnFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeWalletAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChargeWalletAccountOnFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountCreditCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountCreditCardTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountWalletOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountCheckingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountDirectDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountDirectDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OptInEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OptInSmsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerSiteImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateOrderImportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProcessTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLoginSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AuthenticateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserPermissionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ChangeOrderStatus and ChangeOrderStatusBatch have separate callbacks and separate
        ''' events.
        ''' </summary>
        Private ChangeOrderStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangeAutoOrderStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShipMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAutoOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangeOrderStatusBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MergeCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceEnrollerNodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceStackNodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceUniLevelNodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceBinaryNodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBinaryPreferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetBinaryPreferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceMatrixNodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCountryRegionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDownlineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUplineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DequeueCustomerEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePointTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPointAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubscriptionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The stem here is the bare verb Validate, giving ValidateOperationCompleted and the event
        ''' ValidateCompleted. SolneniaApi is a Component through SoapHttpClientProtocol, not a
        ''' Windows Forms Control, so it does not inherit the Validating and Validated events that
        ''' controls raise.
        ''' </summary>
        Private ValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifyAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OptOutEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OptOutSmsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShoppingCartOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWarehousesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyLanguagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateWebCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateWebCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteWebCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddProductsToCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteProductFromCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyNewsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyNewsItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRandomMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FireResponderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSmsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateVendorBillOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCustomerLeadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCustomerLeadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerLeadsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerLeadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCalendarItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MoveEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateEmailStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEmailAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateEmailTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateEmailTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each completion event has its own handler delegate type, named for the operation plus
        ''' CompletedEventHandler. In Visual Basic, RaiseEvent on an event with no handlers does
        ''' nothing, so a handler must be attached before a completion is raised or that completion
        ''' goes unseen. When several handlers are attached to one event, they run in the order they
        ''' were added. An exception thrown by one handler stops the handlers after it from running.
        ''' The proxy keeps a strong reference to every handler's target, so a form subscribed here
        ''' stays reachable for as long as the proxy does unless RemoveHandler is called.
        ''' </summary>
        Public Event CreateCustomerInquiryCompleted As CreateCustomerInquiryCompletedEventHandler
        
        ''' <summary>
        ''' Declaring an event makes Visual Basic create a hidden private field that holds its
        ''' handler list, here GetCustomerBalancesCompletedEvent, along with add_ and remove_
        ''' accessor methods. Code inside the class can test that field against Nothing to learn
        ''' whether anything is subscribed, and no other member may use those names.
        ''' </summary>
        Public Event GetCustomerBalancesCompleted As GetCustomerBalancesCompletedEventHandler
        
        ''' <summary>
        ''' Any code holding a SolneniaApi reference can attach handlers to these public events.
        ''' RaiseEvent, however, works only inside the class that declares the event. A subclass
        ''' cannot raise CreateCustomerBalanceAdjustmentCompleted itself and can only handle it.
        ''' </summary>
        Public Event CreateCustomerBalanceAdjustmentCompleted As CreateCustomerBalanceAdjustmentCompletedEventHandler
        
        ''' <summary>
        ''' These events are instance members. A handler attached to CreatePartyCompleted on one
        ''' proxy object is never called for work done through a second SolneniaApi object, so code
        ''' that creates a new proxy has to attach its handlers again.
        ''' </summary>
        Public Event CreatePartyCompleted As CreatePartyCompletedEventHandler
        
        ''' <summary>
        ''' A class-level field declared WithEvents As SolneniaApi lets a method subscribe with
        ''' Handles proxy.UpdatePartyCompleted. Assigning a different proxy to that field moves
        ''' those Handles subscriptions to the new object, and assigning Nothing detaches them.
        ''' Handlers added with AddHandler are not moved, and Handles cannot target a local
        ''' variable.
        ''' </summary>
        Public Event UpdatePartyCompleted As UpdatePartyCompletedEventHandler
        
        ''' <summary>
        ''' Relaxed delegate conversion lets a handler omit all of its parameters, so Sub Refresh()
        ''' Handles proxy.GetPartiesCompleted compiles. Such a handler cannot read anything the
        ''' event arguments carry and only learns that the call finished.
        ''' </summary>
        Public Event GetPartiesCompleted As GetPartiesCompletedEventHandler
        
        ''' <summary>
        ''' Worked example: attaching handler A, then B, then A again gives the list A, B, A, and
        ''' one GetGuestsCompleted raise calls A twice. A single RemoveHandler for A drops the last
        ''' occurrence, leaving A, B. A second RemoveHandler removes the remaining A.
        ''' </summary>
        Public Event GetGuestsCompleted As GetGuestsCompletedEventHandler
        
        ''' <summary>
        ''' A lambda passed to AddHandler produces a new delegate each time. RemoveHandler with an
        ''' identical-looking lambda therefore does not match it, and the original stays attached.
        ''' To detach later, keep the delegate in a variable and pass that same variable to both
        ''' statements.
        ''' </summary>
        Public Event GetPartyGuestsCompleted As GetPartyGuestsCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler for a handler that is not in the list changes nothing and raises no error,
        ''' so detaching the same handler twice leaves the list as the first removal left it.
        ''' </summary>
        Public Event GetGuestSocialNetworksCompleted As GetGuestSocialNetworksCompletedEventHandler
        
        Public Event SetGuestSocialNetworksCompleted As SetGuestSocialNetworksCompletedEventHandler
        
        Public Event CreateGuestCompleted As CreateGuestCompletedEventHandler
        
        Public Event UpdateGuestCompleted As UpdateGuestCompletedEventHandler
        
        Public Event AddPartyGuestsCompleted As AddPartyGuestsCompletedEventHandler
        
        Public Event RemovePartyGuestsCompleted As RemovePartyGuestsCompletedEventHandler
        
        ''' <summary>
        ''' A GetCustomersCompleted handler sees only GetCustomers completions. The customer
        ''' operations CreateCustomer, UpdateCustomer and MergeCustomer each raise their own event.
        ''' </summary>
        Public Event GetCustomersCompleted As GetCustomersCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread executes RaiseEvent, one after another. A
        ''' long-running GetFileContentsCompleted handler therefore delays the code that raised the
        ''' event and every handler attached after it.
        ''' </summary>
        Public Event GetFileContentsCompleted As GetFileContentsCompletedEventHandler
        
        ''' <summary>
        ''' A handler built from a Shared method has no target object, so attaching it keeps no form
        ''' or other instance reachable. A handler built from an instance method keeps its instance
        ''' alive for as long as it remains attached.
        ''' </summary>
        Public Event GetFilesCompleted As GetFilesCompletedEventHandler
        
        Public Event GetCustomerNotesCompleted As GetCustomerNotesCompletedEventHandler
        
        Public Event AppendCustomerNotesCompleted As AppendCustomerNotesCompletedEventHandler
        
        ''' <summary>
        ''' One method can subscribe to several of these events at once by listing them in its
        ''' Handles clause, for example Handles proxy.GetVolumesCompleted,
        ''' proxy.GetRealTimeCommissionsCompleted. This works as long as its parameters can accept
        ''' the arguments of each event's delegate type.
        ''' </summary>
        Public Event GetVolumesCompleted As GetVolumesCompletedEventHandler
        
        ''' <summary>
        ''' Because delegates cannot change once created, AddHandler or RemoveHandler called from
        ''' inside a running handler builds a new list that only later raises use. The raise already
        ''' under way still calls every handler it started with, including one that has just removed
        ''' itself.
        ''' </summary>
        Public Event GetRealTimeCommissionsCompleted As GetRealTimeCommissionsCompletedEventHandler
        
        Public Event GetRealTimeCommissionDetailCompleted As GetRealTimeCommissionDetailCompletedEventHandler
        
        Public Event GetRankQualificationsCompleted As GetRankQualificationsCompletedEventHandler
        
        Public Event GetQualificationOverridesCompleted As GetQualificationOverridesCompletedEventHandler
        
        Public Event SetQualificationOverrideCompleted As SetQualificationOverrideCompletedEventHandler
        
        Public Event DeleteQualificationOverrideCompleted As DeleteQualificationOverrideCompletedEventHandler
        
        Public Event AdjustInventoryCompleted As AdjustInventoryCompletedEventHandler
        
        Public Event GetCustomerSiteCompleted As GetCustomerSiteCompletedEventHandler
        
        Public Event GetCustomerExtendedCompleted As GetCustomerExtendedCompletedEventHandler
        
        Public Event CreateCustomerExtendedCompleted As CreateCustomerExtendedCompletedEventHandler
        
        Public Event UpdateCustomerExtendedCompleted As UpdateCustomerExtendedCompletedEventHandler
        
        Public Event DeleteCustomerExtendedCompleted As DeleteCustomerExtendedCompletedEventHandler
        
        Public Event GetCustomerBillingCompleted As GetCustomerBillingCompletedEventHandler
        
        ''' <summary>
        ''' Event binding is resolved at compile time. A proxy held in a variable typed Object
        ''' cannot have CalculateOrderCompleted or any other event here attached with AddHandler,
        ''' even under Option Strict Off. The variable must be typed SolneniaApi or a class derived
        ''' from it.
        ''' </summary>
        Public Event CalculateOrderCompleted As CalculateOrderCompletedEventHandler
        
        Public Event CreateAutoOrderCompleted As CreateAutoOrderCompletedEventHandler
        
        Public Event CreateCustomerCompleted As CreateCustomerCompletedEventHandler
        
        Public Event GetPaymentsCompleted As GetPaymentsCompletedEventHandler
        
        Public Event CreatePaymentCompleted As CreatePaymentCompletedEventHandler
        
        Public Event CreatePayoutCompleted As CreatePayoutCompletedEventHandler
        
        Public Event CreateBillCompleted As CreateBillCompletedEventHandler
        
        Public Event CreatePaymentWalletCompleted As CreatePaymentWalletCompletedEventHandler
        
        Public Event CreatePaymentPointAccountCompleted As CreatePaymentPointAccountCompletedEventHandler
        
        Public Event CreatePaymentCheckCompleted As CreatePaymentCheckCompletedEventHandler
        
        Public Event CreateExpectedPaymentCompleted As CreateExpectedPaymentCompletedEventHandler
        
        Public Event GetCustomReportCompleted As GetCustomReportCompletedEventHandler
        
        Public Event GetReportCompleted As GetReportCompletedEventHandler
        
        Public Event CreateExpectedBankWireCompleted As CreateExpectedBankWireCompletedEventHandler
        
        ''' <summary>
        ''' CreatePaymentCreditCardCompleted is not one of the charge events that follow.
        ''' Subscribing to all five charge events does not attach anything to it, so it needs its
        ''' own handler wherever the call is used.
        ''' </summary>
        Public Event CreatePaymentCreditCardCompleted As CreatePaymentCreditCardCompletedEventHandler
        
        ''' <summary>
        ''' ChargeCreditCard, ChargeCreditCardOnFile, ChargeCreditCardToken,
        ''' ChargeGroupOrderCreditCardToken and ChargeCreditCardTokenOnFile each raise their own
        ''' event. A handler attached to one of them never sees completions of the others. Code that
        ''' must react to any card charge has to subscribe to each event it uses.
        ''' </summary>
        Public Event ChargeCreditCardCompleted As ChargeCreditCardCompletedEventHandler
        
        Public Event ChargeCreditCardOnFileCompleted As ChargeCreditCardOnFileCompletedEventHandler
        
        Public Event ChargeCreditCardTokenCompleted As ChargeCreditCardTokenCompletedEventHandler
        
        Public Event ChargeGroupOrderCreditCardTokenCompleted As ChargeGroupOrderCreditCardTokenCompletedEventHandler
        
        Public Event ChargeCreditCardTokenOnFileCompleted As ChargeCreditCardTokenOnFileCompletedEventHandler
        
        ''' <summary>
        ''' The two authorize-only events are separate from the charge events above and from
        ''' ChargePriorAuthorizationCompleted, so a handler attached to a charge event does not
        ''' observe them.
        ''' </summary>
        Public Event AuthorizeOnlyCreditCardTokenCompleted As AuthorizeOnlyCreditCardTokenCompletedEventHandler
        
        Public Event AuthorizeOnlyCreditCardTokenOnFileCompleted As AuthorizeOnlyCreditCardTokenOnFileCompletedEventHandler
        
        Public Event ChargePriorAuthorizationCompleted As ChargePriorAuthorizationCompletedEventHandler
        
        ''' <summary>
        ''' The credit card and wallet refund operations each raise their own event, as do the bank
        ''' debit and wallet charge operations after them.
        ''' </summary>
        Public Event RefundPriorCreditCardChargeCompleted As RefundPriorCreditCardChargeCompletedEventHandler
        
        Public Event RefundPriorWalletChargeCompleted As RefundPriorWalletChargeCompletedEventHandler
        
        Public Event DebitBankAccountCompleted As DebitBankAccountCompletedEventHandler
        
        Public Event DebitBankAccountOnFileCompleted As DebitBankAccountOnFileCompletedEventHandler
        
        Public Event ChargeWalletAccountCompleted As ChargeWalletAccountCompletedEventHandler
        
        Public Event ChargeWalletAccountOnFileCompleted As ChargeWalletAccountOnFileCompletedEventHandler
        
        ''' <summary>
        ''' The SetAccount events are independent of one another. Listening to
        ''' SetAccountCreditCardCompleted does not report SetAccountCreditCardToken completions.
        ''' </summary>
        Public Event SetAccountCreditCardCompleted As SetAccountCreditCardCompletedEventHandler
        
        Public Event SetAccountCreditCardTokenCompleted As SetAccountCreditCardTokenCompletedEventHandler
        
        Public Event SetAccountWalletCompleted As SetAccountWalletCompletedEventHandler
        
        Public Event SetAccountCheckingCompleted As SetAccountCheckingCompletedEventHandler
        
        Public Event SetAccountDirectDepositCompleted As SetAccountDirectDepositCompletedEventHandler
        
        ''' <summary>
        ''' GetAccountDirectDepositCompleted sits outside the SetAccount group above and is a
        ''' separate event from SetAccountDirectDepositCompleted. Code that issues both calls needs
        ''' a handler on each event.
        ''' </summary>
        Public Event GetAccountDirectDepositCompleted As GetAccountDirectDepositCompletedEventHandler
        
        Public Event OptInEmailCompleted As OptInEmailCompletedEventHandler
        
        Public Event OptInSmsCompleted As OptInSmsCompletedEventHandler
        
        Public Event SetCustomerSiteCompleted As SetCustomerSiteCompletedEventHandler
        
        Public Event SetCustomerSiteImageCompleted As SetCustomerSiteImageCompletedEventHandler
        
        Public Event CreateOrderCompleted As CreateOrderCompletedEventHandler
        
        Public Event CreateOrderImportCompleted As CreateOrderImportCompletedEventHandler
        
        Public Event ProcessTransactionCompleted As ProcessTransactionCompletedEventHandler
        
        ''' <summary>
        ''' LoginCustomer, GetLoginSession, AuthenticateCustomer and AuthenticateUser raise four
        ''' distinct events, and a handler on one is not called for the others.
        ''' </summary>
        Public Event LoginCustomerCompleted As LoginCustomerCompletedEventHandler
        
        Public Event GetLoginSessionCompleted As GetLoginSessionCompletedEventHandler
        
        Public Event AuthenticateCustomerCompleted As AuthenticateCustomerCompletedEventHandler
        
        Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
        
        Public Event GetUserPermissionsCompleted As GetUserPermissionsCompletedEventHandler
        
        ''' <summary>
        ''' ChangeOrderStatusCompleted does not fire for ChangeOrderStatusBatch, which has its own
        ''' event further down.
        ''' </summary>
        Public Event ChangeOrderStatusCompleted As ChangeOrderStatusCompletedEventHandler
        
        Public Event ChangeAutoOrderStatusCompleted As ChangeAutoOrderStatusCompletedEventHandler
        
        Public Event GetShipMethodsCompleted As GetShipMethodsCompletedEventHandler
        
        ''' <summary>
        ''' A class that inherits SolneniaApi can react to its own inherited events with a Handles
        ''' MyBase.GetOrdersCompleted clause, without a WithEvents field. It still cannot raise the
        ''' event, as RaiseEvent stays with the declaring class.
        ''' </summary>
        Public Event GetOrdersCompleted As GetOrdersCompletedEventHandler
        
        Public Event GetOrderTotalsCompleted As GetOrderTotalsCompletedEventHandler
        
        Public Event GetAutoOrdersCompleted As GetAutoOrdersCompletedEventHandler
        
        Public Event UpdateCustomerCompleted As UpdateCustomerCompletedEventHandler
        
        Public Event UpdateOrderCompleted As UpdateOrderCompletedEventHandler
        
        Public Event ChangeOrderStatusBatchCompleted As ChangeOrderStatusBatchCompletedEventHandler
        
        Public Event MergeCustomerCompleted As MergeCustomerCompletedEventHandler
        
        ''' <summary>
        ''' Each placement operation (enroller, stack, unilevel, binary and matrix) raises its own
        ''' event. GetBinaryPreference and SetBinaryPreference likewise have separate events.
        ''' </summary>
        Public Event PlaceEnrollerNodeCompleted As PlaceEnrollerNodeCompletedEventHandler
        
        ''' <summary>
        ''' Turning one of these into a Custom Event would move its handler storage into
        ''' hand-written AddHandler, RemoveHandler and RaiseEvent blocks. The hidden
        ''' PlaceStackNodeCompletedEvent field would no longer be created, so any code testing that
        ''' field would stop compiling.
        ''' </summary>
        Public Event PlaceStackNodeCompleted As PlaceStackNodeCompletedEventHandler
        
        Public Event PlaceUniLevelNodeCompleted As PlaceUniLevelNodeCompletedEventHandler
        
        Public Event PlaceBinaryNodeCompleted As PlaceBinaryNodeCompletedEventHandler
        
        Public Event GetBinaryPreferenceCompleted As GetBinaryPreferenceCompletedEventHandler
        
        Public Event SetBinaryPreferenceCompleted As SetBinaryPreferenceCompletedEventHandler
        
        Public Event PlaceMatrixNodeCompleted As PlaceMatrixNodeCompletedEventHandler
        
        Public Event GetCountryRegionsCompleted As GetCountryRegionsCompletedEventHandler
        
        Public Event GetDownlineCompleted As GetDownlineCompletedEventHandler
        
        Public Event GetUplineCompleted As GetUplineCompletedEventHandler
        
        Public Event DequeueCustomerEventsCompleted As DequeueCustomerEventsCompletedEventHandler
        
        Public Event CreatePointTransactionCompleted As CreatePointTransactionCompletedEventHandler
        
        Public Event GetPointAccountCompleted As GetPointAccountCompletedEventHandler
        
        Public Event GetSubscriptionCompleted As GetSubscriptionCompletedEventHandler
        
        Public Event ValidateCompleted As ValidateCompletedEventHandler
        
        Public Event VerifyAddressCompleted As VerifyAddressCompletedEventHandler
        
        Public Event OptOutEmailCompleted As OptOutEmailCompletedEventHandler
        
        Public Event OptOutSmsCompleted As OptOutSmsCompletedEventHandler
        
        Public Event GetShoppingCartCompleted As GetShoppingCartCompletedEventHandler
        
        Public Event GetWarehousesCompleted As GetWarehousesCompletedEventHandler
        
        ''' <summary>
        ''' GetSession and SetSession have separate events, so a handler on one does not observe
        ''' completions of the other.
        ''' </summary>
        Public Event GetSessionCompleted As GetSessionCompletedEventHandler
        
        Public Event SetSessionCompleted As SetSessionCompletedEventHandler
        
        Public Event GetItemsCompleted As GetItemsCompletedEventHandler
        
        Public Event GetCompanyLanguagesCompleted As GetCompanyLanguagesCompletedEventHandler
        
        Public Event CreateWebCategoryCompleted As CreateWebCategoryCompletedEventHandler
        
        Public Event UpdateWebCategoryCompleted As UpdateWebCategoryCompletedEventHandler
        
        Public Event DeleteWebCategoryCompleted As DeleteWebCategoryCompletedEventHandler
        
        Public Event AddProductsToCategoryCompleted As AddProductsToCategoryCompletedEventHandler
        
        Public Event DeleteProductFromCategoryCompleted As DeleteProductFromCategoryCompletedEventHandler
        
        ''' <summary>
        ''' GetCompanyNews and GetCompanyNewsItem each raise their own event.
        ''' </summary>
        Public Event GetCompanyNewsCompleted As GetCompanyNewsCompletedEventHandler
        
        Public Event GetCompanyNewsItemCompleted As GetCompanyNewsItemCompletedEventHandler
        
        Public Event GetRandomMessageCompleted As GetRandomMessageCompletedEventHandler
        
        Public Event FireResponderCompleted As FireResponderCompletedEventHandler
        
        Public Event SendSmsCompleted As SendSmsCompletedEventHandler
        
        Public Event CreateVendorBillCompleted As CreateVendorBillCompletedEventHandler
        
        Public Event CreateCustomerContactCompleted As CreateCustomerContactCompletedEventHandler
        
        Public Event UpdateCustomerContactCompleted As UpdateCustomerContactCompletedEventHandler
        
        Public Event DeleteCustomerContactCompleted As DeleteCustomerContactCompletedEventHandler
        
        Public Event DeleteCustomerLeadCompleted As DeleteCustomerLeadCompletedEventHandler
        
        Public Event CreateCustomerLeadCompleted As CreateCustomerLeadCompletedEventHandler
        
        Public Event GetCustomerLeadsCompleted As GetCustomerLeadsCompletedEventHandler
        
        Public Event UpdateCustomerLeadCompleted As UpdateCustomerLeadCompletedEventHandler
        
        Public Event CreateCalendarItemCompleted As CreateCalendarItemCompletedEventHandler
        
        Public Event UpdateCalendarItemCompleted As UpdateCalendarItemCompletedEventHandler
        
        Public Event DeleteCalendarItemCompleted As DeleteCalendarItemCompletedEventHandler
        
        Public Event CreateEmailCompleted As CreateEmailCompletedEventHandler
        
        Public Event MoveEmailCompleted As MoveEmailCompletedEventHandler
        
        Public Event UpdateEmailStatusCompleted As UpdateEmailStatusCompletedEventHandler
        
        Public Event GetEmailAttachmentCompleted As GetEmailAttachmentCompletedEventHandler
        
        Public Event DeleteEmailCompleted As DeleteEmailCompletedEventHandler
        
        ''' <summary>
        ''' The CreateEmailTemplate and UpdateEmailTemplate events sit here, apart from
        ''' DeleteEmailTemplateCompleted at the top of the list. Declaration order has no effect on
        ''' behaviour, so related events should be searched for by name rather than position.
        ''' </summary>
        Public Event CreateEmailTemplateCompleted As CreateEmailTemplateCompletedEventHandler
        
        ''' <summary>
        ''' An event declared As a delegate type takes its parameter list from that delegate. The
        ''' arguments UpdateEmailTemplateCompleted handlers receive are fixed by
        ''' UpdateEmailTemplateCompletedEventHandler, so changing that delegate's signature breaks
        ''' every handler and Handles clause aimed at this event.
        ''' </summary>
        Public Event UpdateEmailTemplateCompleted As UpdateEmailTemplateCompletedEventHandler
        
    End Class
    
End Namespace
