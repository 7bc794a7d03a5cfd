' Defines the XML-serializable objects that the service's API calls return. An abstract base holds
' a common Result value, and each concrete subclass adds the identifiers or content its call hands
' back. XmlSerializer does all the work through the public getters and setters; nothing here runs
' logic beyond storing and returning fields. The base type's XmlInclude list tells the serializer
' which subclasses may appear where an ApiResponse is declared. In each subclass, the elements
' follow the inherited Result element in the sequence set by their Order values.
Option Explicit On
Option Strict On

Imports System.Xml.Serialization

Namespace com.solnenia.api
    ''' <summary>
    ''' The XmlInclude list is what lets XmlSerializer handle polymorphism. When a property,
    ''' parameter or array element is declared as ApiResponse, the serializer writes and reads an
    ''' xsi:type attribute naming the concrete class, and it accepts only classes named here. A new
    ''' subclass left out of this list serializes on its own but throws an InvalidOperationException
    ''' saying the type was not expected when it passes through an ApiResponse-typed slot.
    ''' MustInherit means a bare ApiResponse is never created, so incoming XML for a base-typed slot
    ''' must carry an xsi:type matching one of these entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0")> _
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateEmailTemplateResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateEmailTemplateResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteEmailResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEmailAttachmentResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateEmailStatusResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MoveEmailResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateEmailResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCalendarItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCalendarItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCalendarItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerContactResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerContactResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerContactResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateVendorBillResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SendSmsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FireResponderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRandomMessageResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompanyNewsItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompanyNewsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteProductFromCategoryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddProductsToCategoryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteWebCategoryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateWebCategoryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateWebCategoryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLanguagesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetSessionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSessionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetWarehousesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetShoppingCartResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptOutSmsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptOutEmailResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VerifyAddressResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ValidateResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSubscriptionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPointAccountResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePointTransactionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DequeueCustomerEventsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUplineResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDownlineResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCountryRegionsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceMatrixNodeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetBinaryPreferenceResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBinaryPreferenceResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceBinaryNodeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceUniLevelNodeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceStackNodeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceEnrollerNodeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MergeCustomerResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeOrderStatusBatchResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAutoOrdersResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetOrderTotalsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetOrdersResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetShipMethodsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeAutoOrderStatusResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangeOrderStatusResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserPermissionsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthenticateUserResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthenticateCustomerResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLoginSessionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginCustomerResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerSiteImageResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptInSmsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OptInEmailResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountDirectDepositResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReportResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomReportResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPaymentsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerBillingResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerExtendedResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerSiteResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AdjustInventoryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteQualificationOverrideResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetQualificationOverrideResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetQualitificationOverridesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRankQualificationsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRealTimeCommissionDetailResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRealTimeCommissionsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetVolumesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AppendCustomerNotesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerNotesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomersResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RemovePartyGuestsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddPartyGuestsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateGuestResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateGuestResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetGuestSocialNetworksResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetGuestSocialNetworksResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPartyGuestsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetGuestsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPartiesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerBalanceAdjustmentResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerBalancesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemImageResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemWarehouseResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemPriceResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmptyMailFolderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteMailFolderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateMailFolderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateMailFolderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EnsureMailFoldersResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerLeadResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCreateExpectedPaymentResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedPaymentResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedCODResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedBankWireResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCreatePaymentResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCheckResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentPointAccountResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionalResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderImportResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseCalculateOrderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAutoOrderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateOrderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateOrderResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerSiteResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerSocialNetworksResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerSocialNetworksResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerLeadSocialNetworksResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetCustomerLeadSocialNetworksResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerLeadResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerLeadsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerLeadResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerWallItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerWallItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCustomerWallResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateItemResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemCountryRegionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetItemCountryRegionResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerFileResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerInquiryResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePayoutResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateBillResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePartyResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdatePartyResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateCustomerExtendedResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateCustomerExtendedResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteCustomerExtendedResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeGroupOrderCreditCardTokenResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFilesResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFileContentsResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardResponse)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteEmailTemplateResponse))> _
    Public MustInherit Class ApiResponse

        ''' <summary>
        ''' Backing store for Result. It keeps its default until the setter or the deserializer
        ''' assigns it, and every subclass inherits this single slot rather than declaring its own.
        ''' </summary>
        Private resultField As ApiResult

        ''' <summary>
        ''' Order 0 here counts only among the base class's own members. XmlSerializer writes
        ''' inherited elements before derived ones, so Result always comes first and a subclass's
        ''' Order:=0 member follows it. Once a type uses Order on any element, the serializer
        ''' requires Order on all of that type's serialized members, which is why every property in
        ''' this file carries one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Result() As ApiResult
            Get
                Return Me.resultField
            End Get
            Set(value As ApiResult)
                ' The setter does no validation: whatever a caller assigns, or the serializer
                ' reads from the Result element, is stored as is.
                Me.resultField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Carries the same attribute set as the base. Serializable allows runtime serialization of the
    ''' private fields, and DebuggerStepThrough makes the debugger skip over these accessors.
    ''' XmlType places the type in the service's XML namespace, which must match the namespace on
    ''' the other side or the elements will not bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class CreateEmailTemplateResponse
        Inherits ApiResponse

        ''' <summary>
        ''' If the XML has no TemplateID element, the serializer leaves this field at 0, so a reader
        ''' cannot tell a missing ID from an ID of 0.
        ''' </summary>
        Private templateIDField As Integer

        ''' <summary>
        ''' Worked example: a CreateEmailTemplateResponse with TemplateID = 42, sent through an
        ''' ApiResponse-typed slot, serializes as an element carrying
        ''' xsi:type="CreateEmailTemplateResponse". Its children are Result and then TemplateID with
        ''' text 42, because the base member is written before this Order:=0 member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property TemplateID() As Integer
            Get
                Return Me.templateIDField
            End Get
            Set(value As Integer)
                Me.templateIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Returns the customer and mail identifiers together with the attachment. The three elements
    ''' are written in the order CustomerID, MailID, Attachment, all after the inherited Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class GetEmailAttachmentResponse
        Inherits ApiResponse

        Private customerIDField As Integer

        Private mailIDField As Integer

        Private attachmentField As EmailAttachment

        ''' <summary>
        ''' CustomerID has Order 0, so it is the first element after the inherited Result.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(value As Integer)
                Me.customerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property MailID() As Integer
            Get
                Return Me.mailIDField
            End Get
            Set(value As Integer)
                Me.mailIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Order:=2 places Attachment last, after CustomerID (0) and MailID (1). Renumbering these
        ''' values changes the element sequence on the wire, so both sides must agree on the new
        ''' numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Attachment() As EmailAttachment
            Get
                Return Me.attachmentField
            End Get
            Set(value As EmailAttachment)
                Me.attachmentField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Carries the calendar and calendar-item identifiers. Its two members have the same names,
    ''' types and Order values as UpdateCalendarItemResponse and CreateCalendarItemResponse, yet the
    ''' XML differs because xsi:type names the concrete class. That attribute is how a base-typed
    ''' reader tells the three apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class DeleteCalendarItemResponse
        Inherits ApiResponse

        ''' <summary>
        ''' Defaults to 0 when the CalendarID element is missing from incoming XML.
        ''' </summary>
        Private calendarIDField As Integer

        Private calendarItemIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CalendarID() As Integer
            Get
                Return Me.calendarIDField
            End Get
            Set(value As Integer)
                Me.calendarIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 puts CalendarItemID after CalendarID. For example, CalendarID 7 and
        ''' CalendarItemID 15 serialize as Result, then CalendarID 7, then CalendarItemID 15, in
        ''' that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property CalendarItemID() As Integer
            Get
                Return Me.calendarItemIDField
            End Get
            Set(value As Integer)
                Me.calendarItemIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Has the same two integer members as the delete and create calendar responses. The classes
    ''' are separate types, so a value of one cannot be assigned to a variable of another even
    ''' though the data matches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class UpdateCalendarItemResponse
        Inherits ApiResponse

        Private calendarIDField As Integer

        Private calendarItemIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CalendarID() As Integer
            Get
                Return Me.calendarIDField
            End Get
            Set(value As Integer)
                Me.calendarIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Numbering restarts at 0 in each class, so this Order:=1 is independent of the equal
        ''' values in the neighbouring calendar classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property CalendarItemID() As Integer
            Get
                Return Me.calendarItemIDField
            End Get
            Set(value As Integer)
                Me.calendarItemIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' CalendarItemID reads 0 until it is set or deserialized, so code should rely on it only after
    ''' the response has been populated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class CreateCalendarItemResponse
        Inherits ApiResponse

        Private calendarIDField As Integer

        Private calendarItemIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CalendarID() As Integer
            Get
                Return Me.calendarIDField
            End Get
            Set(value As Integer)
                Me.calendarIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property CalendarItemID() As Integer
            Get
                Return Me.calendarItemIDField
            End Get
            Set(value As Integer)
                Me.calendarItemIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Pairs the owning customer with the contact identifier. The update and create contact
    ''' responses that follow repeat this exact layout under their own type names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class DeleteCustomerContactResponse
        Inherits ApiResponse

        Private customerIDField As Integer

        ''' <summary>
        ''' This is the second integer key. The customer and contact IDs are stored independently,
        ''' and nothing here checks that they belong together.
        ''' </summary>
        Private customerContactIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(value As Integer)
                Me.customerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property CustomerContactID() As Integer
            Get
                Return Me.customerContactIDField
            End Get
            Set(value As Integer)
                Me.customerContactIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Each contact response class has its own copies of the fields and properties. A change to one
    ''' class's members does not carry over to the others, so a layout change must be made in each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class UpdateCustomerContactResponse
        Inherits ApiResponse

        Private customerIDField As Integer

        Private customerContactIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(value As Integer)
                Me.customerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property CustomerContactID() As Integer
            Get
                Return Me.customerContactIDField
            End Get
            Set(value As Integer)
                Me.customerContactIDField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class CreateCustomerContactResponse
        Inherits ApiResponse

        Private customerIDField As Integer

        Private customerContactIDField As Integer

        ''' <summary>
        ''' The Order values 0 and 1 match the other contact responses, so all three write
        ''' CustomerID before CustomerContactID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(value As Integer)
                Me.customerIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property CustomerContactID() As Integer
            Get
                Return Me.customerContactIDField
            End Get
            Set(value As Integer)
                Me.customerContactIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Single-value response: only VendorBillID follows Result in the XML, and it reads 0 when that
    ''' element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class CreateVendorBillResponse
        Inherits ApiResponse

        Private vendorBillIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property VendorBillID() As Integer
            Get
                Return Me.vendorBillIDField
            End Get
            Set(value As Integer)
                Me.vendorBillIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Mixes an integer key with free text. Content stays Nothing when its element is absent, while
    ''' an empty Content element deserializes to an empty string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class GetRandomMessageResponse
        Inherits ApiResponse

        Private randomMessageIDField As Integer

        Private contentField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property RandomMessageID() As Integer
            Get
                Return Me.randomMessageIDField
            End Get
            Set(value As Integer)
                Me.randomMessageIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 puts Content after RandomMessageID. The serializer escapes the text on output,
        ''' so characters such as &lt; and &amp; survive the round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set(value As String)
                Me.contentField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Seven members are written after Result, in the order Description, NewsID, CreatedDate,
    ''' WebSettings, CompanySettings, Content, Departments. The Order values, not the position of
    ''' the field declarations, set that sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class GetCompanyNewsItemResponse
        Inherits ApiResponse

        Private descriptionField As String

        Private newsIDField As Integer

        ''' <summary>
        ''' XmlSerializer writes this Date as an xs:dateTime value. If the element is absent, the
        ''' field is left at Date.MinValue.
        ''' </summary>
        Private createdDateField As Date

        Private webSettingsField As NewsWebSettings

        Private companySettingsField As NewsCompanySettings

        Private contentField As String

        ''' <summary>
        ''' Array backing field in which Nothing and a zero-length array are distinct states.
        ''' </summary>
        Private departmentsField() As DepartmentInfo

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property NewsID() As Integer
            Get
                Return Me.newsIDField
            End Get
            Set(value As Integer)
                Me.newsIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set(value As Date)
                Me.createdDateField = value
            End Set
        End Property

        ''' <summary>
        ''' WebSettings and CompanySettings are nested objects written as child elements at Orders 3
        ''' and 4. Their inner layout is set by their own types, not by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property WebSettings() As NewsWebSettings
            Get
                Return Me.webSettingsField
            End Get
            Set(value As NewsWebSettings)
                Me.webSettingsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property CompanySettings() As NewsCompanySettings
            Get
                Return Me.companySettingsField
            End Get
            Set(value As NewsCompanySettings)
                Me.companySettingsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set(value As String)
                Me.contentField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray wraps the items in a Departments container element, with each item written as a
        ''' DepartmentInfo child. When the property is Nothing, the container is omitted. An empty
        ''' container on input yields a zero-length array rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=6)> _
        Public Property Departments() As DepartmentInfo()
            Get
                Return Me.departmentsField
            End Get
            Set(value As DepartmentInfo())
                ' Stores the caller's array reference without copying it, so later changes to that
                ' array's elements show up in this response.
                Me.departmentsField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class GetCompanyNewsResponse
        Inherits ApiResponse

        ''' <summary>
        ''' Follows the same array rules as Departments: Nothing omits the CompanyNews wrapper
        ''' element, and an empty wrapper deserializes to a zero-length array.
        ''' </summary>
        Private companyNewsField() As CompanyNewsResponse

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)> _
        Public Property CompanyNews() As CompanyNewsResponse()
            Get
                Return Me.companyNewsField
            End Get
            Set(value As CompanyNewsResponse())
                Me.companyNewsField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Identifies the category by both CategoryID and WebID and adds the single ItemCode affected.
    ''' AddProductsToCategoryResponse, by contrast, returns only the two category keys.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class DeleteProductFromCategoryResponse
        Inherits ApiResponse

        Private categoryIDField As Integer

        Private webIDField As Integer

        ''' <summary>
        ''' ItemCode is text rather than a number, so leading zeros and letters are kept. It is
        ''' Nothing when the element is absent.
        ''' </summary>
        Private itemCodeField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CategoryID() As Integer
            Get
                Return Me.categoryIDField
            End Get
            Set(value As Integer)
                Me.categoryIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property WebID() As Integer
            Get
                Return Me.webIDField
            End Get
            Set(value As Integer)
                Me.webIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ItemCode() As String
            Get
                Return Me.itemCodeField
            End Get
            Set(value As String)
                Me.itemCodeField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Returns only the category keys and no item codes, so the response itself does not list which
    ''' products were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class AddProductsToCategoryResponse
        Inherits ApiResponse

        Private categoryIDField As Integer

        Private webIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CategoryID() As Integer
            Get
                Return Me.categoryIDField
            End Get
            Set(value As Integer)
                Me.categoryIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property WebID() As Integer
            Get
                Return Me.webIDField
            End Get
            Set(value As Integer)
                Me.webIDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Shares the CategoryID/WebID pair at Orders 0 and 1 with the add-products and delete-product
    ''' classes, so all three write the category keys in the same sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")> _
    Public Class DeleteWebCategoryResponse
        Inherits ApiResponse

        Private categoryIDField As Integer

        Private webIDField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property CategoryID() As Integer
            Get
                Return Me.categoryIDField
            End Get
            Set(value As Integer)
                Me.categoryIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property WebID() As Integer
            Get
                Return Me.webIDField
            End Get
            Set(value As Integer)
                ' As with every setter in this file, no range check is made: zero or negative IDs
                ' are stored unchanged.
                Me.webIDField = value
            End Set
        End Property

    End Class

End Namespace
