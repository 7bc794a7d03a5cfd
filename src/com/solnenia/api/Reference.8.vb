' Defines the request messages that a client writes as XML with XmlSerializer. Each is a class
' deriving from the abstract ApiRequest and placed in the service namespace given by its XmlType
' attribute. ApiRequest carries one XmlInclude per request type, which lets the serializer write
' and read any concrete request held in a variable typed as the base, tagging it with xsi:type.
' Every concrete class has the same shape: private backing fields, one public read/write property
' per field, and a public parameterless constructor, which is what XmlSerializer needs to build
' and fill instances. No setter checks or changes its value, so nothing in these classes enforces
' rules on IDs, dates or text. Option Strict Off allows implicit narrowing conversions and late
' binding anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    ''' <summary>
    ''' XmlSerializer consults this list when a member or parameter typed as ApiRequest holds a
    ''' subclass. For a MoveEmailRequest it writes that class's properties and adds xsi:type naming
    ''' MoveEmailRequest. On reading, it maps the xsi:type value back to a class through the same
    ''' list. A class deriving from ApiRequest that is absent here makes serialization through the
    ''' base type fail with InvalidOperationException, so adding a request type means adding a line
    ''' here too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateEmailTemplateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateEmailTemplateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteEmailRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEmailAttachmentRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateEmailStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MoveEmailRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateEmailRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCalendarItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCalendarItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCalendarItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerContactRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerContactRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerContactRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateVendorBillRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendSmsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FireResponderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRandomMessageRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompanyNewsItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompanyNewsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteProductFromCategoryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddProductsToCategoryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteWebCategoryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateWebCategoryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateWebCategoryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLanguagesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetSessionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSessionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetWarehousesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetShoppingCartRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptOutSmsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptOutEmailRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VerifyAddressRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ValidateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsLoginNameAvailableValidateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsUniLevelChildValidateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsTaxIDAvailableValidateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsEnrollerChildValidateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IsMatrixChildValidateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSubscriptionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPointAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePointTransactionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DequeueCustomerEventsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUplineRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDownlineRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCountryRegionsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceMatrixNodeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetBinaryPreferenceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBinaryPreferenceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceBinaryNodeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceUniLevelNodeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceStackNodeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceEnrollerNodeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MergeCustomerRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeOrderStatusBatchRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAutoOrdersRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetOrderTotalsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetOrdersRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetShipMethodsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeAutoOrderStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeOrderStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserPermissionsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthenticateUserRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthenticateCustomerRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLoginSessionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginCustomerRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerSiteImageRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountDirectDepositRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReportRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomReportRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPaymentsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerBillingRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerExtendedRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerSiteRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AdjustInventoryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteQualificationOverrideRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetQualificationOverrideRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetQualificationOverridesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRankQualificationsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRealTimeCommissionDetailRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRealTimeCommissionsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetVolumesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AppendCustomerNotesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerNotesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomersRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RemovePartyGuestsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddPartyGuestsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateGuestRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateGuestRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetGuestSocialNetworksRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetGuestSocialNetworksRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPartyGuestsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetGuestsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPartiesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerBalanceAdjustmentRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerBalancesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemImageRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemCountryRegionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmptyMailFolderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteMailFolderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateMailFolderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateMailFolderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EnsureMailFoldersRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFilesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseAuthorizeOnlyCreditCardTokenRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardTokenOnFileRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardTokenRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCreateExpectedPaymentRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedPaymentRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedCODRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedBankWireRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCreatePaymentRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountOnFileRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseChargeWalletAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseDebitBankAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountOnFileRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCheckRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentPointAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCreatePaymentCreditCardRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseChargeCreditCardRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardOnFileRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardTokenOnFileRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentWalletRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargePriorAuthorizationRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionalRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderImportRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountCheckingRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountCreditCardRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountCreditCardTokenRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountWalletRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountDirectDepositRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCalculateOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAutoOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptInEmailRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptInSmsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerSiteRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerSocialNetworksRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerSocialNetworksRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerLeadSocialNetworksRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerLeadSocialNetworksRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerLeadRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerLeadsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerLeadRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerLeadRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerWallRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerWallItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerWallItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateItemRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemPriceRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemWarehouseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemCountryRegionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerFileRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerInquiryRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePayoutRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateBillRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePartyRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdatePartyRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerExtendedRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerExtendedRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeGroupOrderCreditCardTokenRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFileContentsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerExtendedRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteEmailTemplateRequest)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class ApiRequest
        
        ''' <summary>
        ''' Protected together with MustInherit means an ApiRequest exists only as part of a
        ''' subclass, and each subclass constructor chains here through MyBase.New. The base holds
        ''' no fields, so it adds no elements to the XML of any request.
        ''' </summary>
        Protected Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializable allows runtime binary serialization besides XML. DebuggerStepThrough makes the
    ''' debugger step over these accessors, and DesignerCategory("code") keeps the designer from
    ''' treating the class as a component. This class has the same fields as
    ''' CreateEmailTemplateRequest plus the integer TemplateID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateEmailTemplateRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Integer is a value type, so XmlSerializer always writes this element; a CustomerID that
        ''' is never assigned goes out as 0 rather than being left out.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Also written as 0 when unset; nothing in this class compares it with existing templates
        ''' or rejects 0.
        ''' </summary>
        Private templateIDField As Integer
        
        ''' <summary>
        ''' A String left as Nothing is omitted from the XML, while an empty string produces an
        ''' empty element, so the receiver can tell an unset description from a blank one.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Stored exactly as given. When written, XmlSerializer escapes characters such as &lt; and
        ''' &amp;, so markup in the content travels as text and comes back unchanged on reading.
        ''' </summary>
        Private contentField As String
        
        ''' <summary>
        ''' XmlSerializer needs this public parameterless constructor to create the object while
        ''' reading XML; every field keeps its default until the matching element is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each public read/write property becomes one child element named after it, written in
        ''' declaration order: CustomerID, TemplateID, Description, Content. Moving a property
        ''' changes where its element appears in the output.
        ''' </summary>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property TemplateID() As Integer
            Get
                Return Me.templateIDField
            End Get
            Set
                Me.templateIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No length limit, trimming or null check is applied here or in Content below.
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
        ''' Plain store-and-return, so reading Content gives back exactly the reference last
        ''' assigned, Nothing included.
        ''' </summary>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an owner ID and the template body but no TemplateID, so its XML has at most three
    ''' elements: CustomerID always, and Description and Content only when they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateEmailTemplateRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Sent as 0 when not assigned, because Integer properties are never omitted.
        ''' </summary>
        Private customerIDField As Integer
        
        Private descriptionField As String
        
        Private contentField As String
        
        ''' <summary>
        ''' Leaves CustomerID at 0 and both strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        ''' <summary>
        ''' Written with markup characters escaped, the same way as Content in
        ''' UpdateEmailTemplateRequest.
        ''' </summary>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two integer keys, CustomerID and MailID, both always written, so a request built without
    ''' setting them sends 0 for each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteEmailRequest
        Inherits ApiRequest
        
        Private customerIDField As Integer
        
        Private mailIDField As Integer
        
        ''' <summary>
        ''' Public, so XmlSerializer can create the class when reading XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check: zero or negative values pass through unchanged.
        ''' </summary>
        Public Property MailID() As Integer
            Get
                Return Me.mailIDField
            End Get
            Set
                Me.mailIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three integer keys, CustomerID, MailID and AttachmentID, make up the whole request. All
    ''' three are value types, so each element appears in the XML even when left at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetEmailAttachmentRequest
        Inherits ApiRequest
        
        Private customerIDField As Integer
        
        Private mailIDField As Integer
        
        Private attachmentIDField As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property MailID() As Integer
            Get
                Return Me.mailIDField
            End Get
            Set
                Me.mailIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent alongside MailID; this class does not check that the two values belong together.
        ''' </summary>
        Public Property AttachmentID() As Integer
            Get
                Return Me.attachmentIDField
            End Get
            Set
                Me.attachmentIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the two integer keys with a MailStatusType enum, so the request consists of three
    ''' value-type elements that are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateEmailStatusRequest
        Inherits ApiRequest
        
        Private customerIDField As Integer
        
        Private mailIDField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes an enum by member name, not by number. An unassigned field holds
        ''' the underlying zero, and a value matching no named member fails to serialize unless the
        ''' enum permits flag combinations.
        ''' </summary>
        Private mailStatusTypeField As MailStatusType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property MailID() As Integer
            Get
                Return Me.mailIDField
            End Get
            Set
                Me.mailIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its enum type. In the As clause the name still
        ''' resolves to the type, so callers see a property MailStatusType of type MailStatusType.
        ''' </summary>
        Public Property MailStatusType() As MailStatusType
            Get
                Return Me.mailStatusTypeField
            End Get
            Set
                Me.mailStatusTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Uses the same two keys as DeleteEmailRequest plus ToMailFolderID, an integer that defaults
    ''' to 0 and is always serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class MoveEmailRequest
        Inherits ApiRequest
        
        Private customerIDField As Integer
        
        Private mailIDField As Integer
        
        Private toMailFolderIDField As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property MailID() As Integer
            Get
                Return Me.mailIDField
            End Get
            Set
                Me.mailIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The destination is given only as a folder ID; this class does not check that the folder
        ''' exists.
        ''' </summary>
        Public Property ToMailFolderID() As Integer
            Get
                Return Me.toMailFolderIDField
            End Get
            Set
                Me.toMailFolderIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The widest mail request: three enum settings, eight strings and two attachment arrays
    ''' alongside CustomerID. The enums and the Integer are always written; each string and array
    ''' appears only when it is not Nothing, in the declaration order below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateEmailRequest
        Inherits ApiRequest
        
        Private customerIDField As Integer
        
        ''' <summary>
        ''' The type name MailForderType is used as declared. The property wrapping it is named
        ''' MailFolderType, so the XML element carries the property's spelling while the type keeps
        ''' its own.
        ''' </summary>
        Private mailFolderTypeField As MailForderType
        
        ''' <summary>
        ''' Another enum written by member name; an unset value is the enum's zero.
        ''' </summary>
        Private priorityField As MailPriority
        
        Private mailStatusTypeField As MailStatusType
        
        Private subjectField As String
        
        Private mailFromField As String
        
        ''' <summary>
        ''' Recipient fields are single strings. This class does no splitting, trimming or
        ''' address-format checking, so any separator convention must already be in the text.
        ''' </summary>
        Private mailToField As String
        
        Private replyToField As String
        
        Private mailCCField As String
        
        Private mailBCCField As String
        
        Private contentField As String
        
        ''' <summary>
        ''' Only stored and serialized like the other strings; nothing in this class opens a
        ''' connection with it.
        ''' </summary>
        Private smtpServerField As String
        
        ''' <summary>
        ''' An array is written as a wrapper element named after the property, holding one child per
        ''' item. Nothing omits the wrapper entirely, while an empty array writes the wrapper with
        ''' no children.
        ''' </summary>
        Private attachmentsField() As EmailAttachment
        
        ''' <summary>
        ''' Uses the same wrapper-and-items layout as Attachments, with ForwardedAttachment items.
        ''' </summary>
        Private forwardedAttachmentsField() As ForwardedAttachment
        
        ''' <summary>
        ''' Both arrays start as Nothing, so a new request sends neither wrapper until one is
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' CustomerID is the first element written for this request and, as an Integer, is never
        ''' omitted.
        ''' </summary>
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
        
        ''' <summary>
        ''' Escaped like any other string when written, with no length limit applied here.
        ''' </summary>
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
        ''' Stores and returns the caller's array itself, not a copy, so changing its items after
        ''' assignment changes what is later serialized.
        ''' </summary>
        Public Property Attachments() As EmailAttachment()
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the array with the caller in the same way as Attachments.
        ''' </summary>
        Public Property ForwardedAttachments() As ForwardedAttachment()
            Get
                Return Me.forwardedAttachmentsField
            End Get
            Set
                Me.forwardedAttachmentsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Keyed by UserID, CalendarID and CalendarItemID, unlike the mail requests, which use
    ''' CustomerID. All three are Integer and always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCalendarItemRequest
        Inherits ApiRequest
        
        Private userIDField As Integer
        
        Private calendarIDField As Integer
        
        Private calendarItemIDField As Integer
        
        ''' <summary>
        ''' Leaves all three IDs at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property UserID() As Integer
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
        
        Public Property CalendarID() As Integer
            Get
                Return Me.calendarIDField
            End Get
            Set
                Me.calendarIDField = value
            End Set
        End Property
        
        Public Property CalendarItemID() As Integer
            Get
                Return Me.calendarItemIDField
            End Get
            Set
                Me.calendarItemIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a full calendar item: IDs, type, status and priority, subject and notes, start and
    ''' end dates, an integer TimeZone, address and contact text, event details and a sharing flag.
    ''' Value-type members are always sent, so a partly filled instance still sends 0, Date.MinValue
    ''' and False for everything left unset. Only Nothing strings are left out, and the two nullable
    ''' enums are written as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCalendarItemRequest
        Inherits ApiRequest
        
        Private userIDField As Integer
        
        Private calendarIDField As Integer
        
        Private calendarItemIDField As Integer
        
        ''' <summary>
        ''' Not nullable, so some CalendarItemType value is always sent, the enum's zero when
        ''' unassigned.
        ''' </summary>
        Private calendarItemTypeField As CalendarItemType
        
        ''' <summary>
        ''' Nullable, so a caller can leave the status without a value; the attribute on the
        ''' property decides how that empty state appears in the XML.
        ''' </summary>
        Private calendarItemStatusTypeField As System.Nullable(Of CalendarItemStatusType)
        
        Private calendarItemPriorityTypeField As System.Nullable(Of CalendarItemPriorityType)
        
        Private subjectField As String
        
        Private locationField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' Date is a value type whose default is Date.MinValue, so an unset StartDate is still
        ''' written, as that earliest representable moment.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' Nothing here checks that EndDate falls after StartDate.
        ''' </summary>
        Private endDateField As Date
        
        ''' <summary>
        ''' An integer sent as is; this class ties it to neither date and does not check its range.
        ''' </summary>
        Private timeZoneField As Integer
        
        ''' <summary>
        ''' Each address part is a separate optional string, omitted from the XML when Nothing.
        ''' </summary>
        Private address1Field As String
        
        Private address2Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private countryField As String
        
        Private postalCodeField As String
        
        Private contactInfoField As String
        
        Private contactPhoneField As String
        
        ''' <summary>
        ''' A non-nullable enum, so unlike status and priority it cannot be left without a value and
        ''' is always written.
        ''' </summary>
        Private contactPhoneTypeField As ContactPhoneType
        
        ''' <summary>
        ''' Stored without any check on the address format.
        ''' </summary>
        Private contactEmailField As String
        
        Private eventHostField As String
        
        Private specialGuestsField As String
        
        ''' <summary>
        ''' A plain string like the other event fields; nothing here fetches or checks what it
        ''' refers to.
        ''' </summary>
        Private eventFlyerField As String
        
        Private eventCostInfoField As String
        
        Private eventConferenceCallOrWebinarField As String
        
        Private eventRegistrationInfoField As String
        
        ''' <summary>
        ''' A single string; nothing here splits it, so any list format inside it is up to the
        ''' caller.
        ''' </summary>
        Private eventTagsField As String
        
        ''' <summary>
        ''' Defaults to False and, being Boolean, is always written, so a request that never sets it
        ''' sends False.
        ''' </summary>
        Private isSharedField As Boolean
        
        ''' <summary>
        ''' All value-type fields start at their defaults, and both nullable enums start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' UserID, CalendarID and CalendarItemID are written first, in this order, ahead of the
        ''' item's other fields.
        ''' </summary>
        Public Property UserID() As Integer
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
        
        Public Property CalendarID() As Integer
            Get
                Return Me.calendarIDField
            End Get
            Set
                Me.calendarIDField = value
            End Set
        End Property
        
        Public Property CalendarItemID() As Integer
            Get
                Return Me.calendarItemIDField
            End Get
            Set
                Me.calendarItemIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written by member name like the other enums.
        ''' </summary>
        Public Property CalendarItemType() As CalendarItemType
            Get
                Return Me.calendarItemTypeField
            End Get
            Set
                Me.calendarItemTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value produce an element marked xsi:nil="true" instead
        ''' of omitting it, and reading such an element gives Nothing back. When a value is set, the
        ''' enum member name is written as usual.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CalendarItemStatusType() As System.Nullable(Of CalendarItemStatusType)
            Get
                Return Me.calendarItemStatusTypeField
            End Get
            Set
                Me.calendarItemStatusTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same nil handling as CalendarItemStatusType, applied to the priority.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CalendarItemPriorityType() As System.Nullable(Of CalendarItemPriorityType)
            Get
                Return Me.calendarItemPriorityTypeField
            End Get
            Set
                Me.calendarItemPriorityTypeField = value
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
        
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        ''' XmlSerializer writes Date as xs:dateTime text, and the offset it appends follows the
        ''' value's Kind. Utc, Local and Unspecified values with the same clock time therefore
        ''' produce different text.
        ''' </summary>
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored without conversion; changing it does not shift StartDate or EndDate.
        ''' </summary>
        Public Property TimeZone() As Integer
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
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
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property ContactInfo() As String
            Get
                Return Me.contactInfoField
            End Get
            Set
                Me.contactInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone number is free text; its kind is carried separately in ContactPhoneType.
        ''' </summary>
        Public Property ContactPhone() As String
            Get
                Return Me.contactPhoneField
            End Get
            Set
                Me.contactPhoneField = value
            End Set
        End Property
        
        Public Property ContactPhoneType() As ContactPhoneType
            Get
                Return Me.contactPhoneTypeField
            End Get
            Set
                Me.contactPhoneTypeField = value
            End Set
        End Property
        
        Public Property ContactEmail() As String
            Get
                Return Me.contactEmailField
            End Get
            Set
                Me.contactEmailField = value
            End Set
        End Property
        
        Public Property EventHost() As String
            Get
                Return Me.eventHostField
            End Get
            Set
                Me.eventHostField = value
            End Set
        End Property
        
        Public Property SpecialGuests() As String
            Get
                Return Me.specialGuestsField
            End Get
            Set
                Me.specialGuestsField = value
            End Set
        End Property
        
        Public Property EventFlyer() As String
            Get
                Return Me.eventFlyerField
            End Get
            Set
                Me.eventFlyerField = value
            End Set
        End Property
        
        Public Property EventCostInfo() As String
            Get
                Return Me.eventCostInfoField
            End Get
            Set
                Me.eventCostInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text like the other event strings, omitted when Nothing.
        ''' </summary>
        Public Property EventConferenceCallOrWebinar() As String
            Get
                Return Me.eventConferenceCallOrWebinarField
            End Get
            Set
                Me.eventConferenceCallOrWebinarField = value
            End Set
        End Property
        
        Public Property EventRegistrationInfo() As String
            Get
                Return Me.eventRegistrationInfoField
            End Get
            Set
                Me.eventRegistrationInfoField = value
            End Set
        End Property
        
        Public Property EventTags() As String
            Get
                Return Me.eventTagsField
            End Get
            Set
                Me.eventTagsField = value
            End Set
        End Property
        
        Public Property IsShared() As Boolean
            Get
                Return Me.isSharedField
            End Get
            Set
                Me.isSharedField = value
            End Set
        End Property
    End Class
    
End Namespace
