' Holds the data for seven XML request types: card and billing details for a payment, order and
' amount data for other payments, refunds and charges against earlier transactions, an array that
' carries other requests, and a full customer profile. Each public property reads and writes one
' private backing field with no validation, conversion or side effect, so whatever a caller sets
' is exactly what XmlSerializer writes. Value-typed properties are always written, even if never
' set, and then carry their type's default. Strings left as Nothing are left out of the XML, while
' nullable properties marked IsNullable are written as nil elements. Option Strict Off permits
' implicit narrowing conversions and late binding in this file, and Option Explicit On still
' requires every variable to be declared.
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
    ''' The same attribute block sits on every class here. Serializable lets runtime formatters
    ''' persist the private fields, so renaming a field changes that stored form.
    ''' DebuggerStepThrough makes the debugger step over the trivial accessors.
    ''' DesignerCategory("code") makes the IDE open the file as code rather than in a designer.
    ''' XmlType puts the type in the service's XML namespace, and the receiving side matches
    ''' elements by that namespace plus the property names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentCreditCardRequest
        Inherits BaseCreatePaymentCreditCardRequest
        
        ''' <summary>
        ''' The card payment's own members sit on top of whatever BaseCreatePaymentCreditCardRequest
        ''' supplies. An Integer cannot be Nothing, so an OrderID that is never assigned is still
        ''' sent, as 0.
        ''' </summary>
        Private orderIDField As Integer
        
        ''' <summary>
        ''' The default is Date.MinValue, so a PaymentDate that is never set goes out as
        ''' 0001-01-01T00:00:00 rather than being left out.
        ''' </summary>
        Private paymentDateField As Date
        
        ''' <summary>
        ''' Decimal keeps the scale it was given, so 12.5D and 12.50D are different values that are
        ''' stored as is, and nothing here rejects zero or negative amounts.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' The card number is kept exactly as passed, with no trimming, masking or digit check. A
        ''' Nothing value means the element is left out of the XML.
        ''' </summary>
        Private creditCardNumberField As String
        
        ''' <summary>
        ''' The setter accepts any Integer, for example 13 or -1, and an unset month goes out as 0.
        ''' </summary>
        Private expirationMonthField As Integer
        
        ''' <summary>
        ''' Nothing constrains the digit count, so 25 and 2025 are both stored as given, and an
        ''' unset year is sent as 0.
        ''' </summary>
        Private expirationYearField As Integer
        
        Private billingNameField As String
        
        Private billingAddressField As String
        
        ''' <summary>
        ''' The billing strings are independent of one another. Any of them left as Nothing, for
        ''' example this second address line, is simply missing from the serialized request.
        ''' </summary>
        Private billingAddress2Field As String
        
        Private billingCityField As String
        
        Private billingStateField As String
        
        Private billingZipField As String
        
        Private billingCountryField As String
        
        ''' <summary>
        ''' The ? after the field name makes this a Nullable(Of Integer), the same type as the
        ''' CreditCardType property. HasValue False stands for "not supplied", which a plain Integer
        ''' field could not express apart from 0.
        ''' </summary>
        Private creditCardTypeField? As Integer
        
        Private authorizationCodeField As String
        
        Private memoField As String
        
        '''<remarks/>
        Public Property OrderID() As Integer
            Get
                ' Every getter in this file returns its backing field directly, and every setter
                ' stores the incoming value directly, so reading right after writing always gives
                ' back the same value.
                Return Me.orderIDField
            End Get
            Set
                ' Nothing is checked here. A caller that needs valid IDs must check them before
                ' assigning.
                Me.orderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreditCardNumber() As String
            Get
                Return Me.creditCardNumberField
            End Get
            Set
                Me.creditCardNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpirationMonth() As Integer
            Get
                Return Me.expirationMonthField
            End Get
            Set
                Me.expirationMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpirationYear() As Integer
            Get
                Return Me.expirationYearField
            End Get
            Set
                Me.expirationYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set
                Me.billingNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingAddress() As String
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingAddress2() As String
            Get
                Return Me.billingAddress2Field
            End Get
            Set
                Me.billingAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingCity() As String
            Get
                Return Me.billingCityField
            End Get
            Set
                Me.billingCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingState() As String
            Get
                Return Me.billingStateField
            End Get
            Set
                Me.billingStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingZip() As String
            Get
                Return Me.billingZipField
            End Get
            Set
                Me.billingZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingCountry() As String
            Get
                Return Me.billingCountryField
            End Get
            Set
                Me.billingCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreditCardType() As Integer?
            Get
                ' Because of IsNullable:=true, Nothing is written as an empty element with
                ' xsi:nil="true" rather than being dropped. For example, Nothing gives a nil
                ' CreditCardType element, while 0 gives <CreditCardType>0</CreditCardType>.
                Return Me.creditCardTypeField
            End Get
            Set
                ' Assigning Nothing clears any earlier value and switches the output back to the
                ' nil form.
                Me.creditCardTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthorizationCode() As String
            Get
                ' The authorization code is an opaque string and is never parsed. The same member
                ' appears on CreatePaymentRequest below.
                Return Me.authorizationCodeField
            End Get
            Set
                Me.authorizationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Memo() As String
            Get
                ' Memo is free text. The XML writer escapes markup characters such as < and &, so
                ' they survive the trip without any handling here.
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RefundPriorCreditCardChargeRequest
        Inherits BaseCreatePaymentCreditCardRequest
        
        ''' <summary>
        ''' The members are identical to RefundPriorWalletChargeRequest, but this class derives from
        ''' BaseCreatePaymentCreditCardRequest. It therefore carries whatever that base adds, just
        ''' as CreatePaymentCreditCardRequest does. An unset ReturnPaymentID is sent as 0.
        ''' </summary>
        Private returnPaymentIDField As Integer
        
        ''' <summary>
        ''' OrderID is always written, and it defaults to 0 when the caller leaves it alone.
        ''' </summary>
        Private orderIDField As Integer
        
        ''' <summary>
        ''' Nullable, so "no amount given" can be told apart from an explicit 0.
        ''' </summary>
        Private maxAmountField? As Decimal
        
        '''<remarks/>
        Public Property ReturnPaymentID() As Integer
            Get
                Return Me.returnPaymentIDField
            End Get
            Set
                Me.returnPaymentIDField = value
            End Set
        End Property
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MaxAmount() As Decimal?
            Get
                ' Nothing is written as a nil MaxAmount element, whereas a value such as 25.00D is
                ' written as 25.00. Callers should not use 0 to mean "unspecified", because 0 is
                ' sent as a real number.
                Return Me.maxAmountField
            End Get
            Set
                Me.maxAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentRequest
        Inherits BaseCreatePaymentRequest
        
        ''' <summary>
        ''' This class takes the same order, date, amount and billing data as the card request but
        ''' drops the card number, expiry and card type, adding a PaymentType in their place. It
        ''' derives from BaseCreatePaymentRequest rather than the card base class.
        ''' </summary>
        Private orderIDField As Integer
        
        Private paymentDateField As Date
        
        Private amountField As Decimal
        
        ''' <summary>
        ''' An enum field starts at the enum's underlying zero value, and that value is what gets
        ''' sent if PaymentType is never assigned.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
        Private authorizationCodeField As String
        
        Private memoField As String
        
        Private billingNameField As String
        
        Private billingAddressField As String
        
        Private billingAddress2Field As String
        
        Private billingCityField As String
        
        Private billingStateField As String
        
        Private billingZipField As String
        
        Private billingCountryField As String
        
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
        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentType() As PaymentType
            Get
                ' The property is not Nullable, so the enum value is always serialized under the
                ' enum's own XML mapping and can never be left out.
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthorizationCode() As String
            Get
                ' On this class the authorization code and memo come before the billing fields,
                ' which is a different member order from the card request.
                Return Me.authorizationCodeField
            End Get
            Set
                Me.authorizationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set
                ' The billing members mirror those of CreatePaymentCreditCardRequest one for one,
                ' but the two classes share no code. A change to one is not reflected in the
                ' other.
                Me.billingNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingAddress() As String
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingAddress2() As String
            Get
                Return Me.billingAddress2Field
            End Get
            Set
                Me.billingAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingCity() As String
            Get
                Return Me.billingCityField
            End Get
            Set
                Me.billingCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingState() As String
            Get
                Return Me.billingStateField
            End Get
            Set
                Me.billingStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingZip() As String
            Get
                Return Me.billingZipField
            End Get
            Set
                Me.billingZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingCountry() As String
            Get
                Return Me.billingCountryField
            End Get
            Set
                Me.billingCountryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RefundPriorWalletChargeRequest
        Inherits BaseCreatePaymentRequest
        
        ''' <summary>
        ''' The members match RefundPriorCreditCardChargeRequest, but this class derives from
        ''' BaseCreatePaymentRequest, so it picks up that base's members instead of the card base's
        ''' members.
        ''' </summary>
        Private returnPaymentIDField As Integer
        
        Private orderIDField As Integer
        
        ''' <summary>
        ''' Same three-state meaning as the card refund's MaxAmount: no value, or a definite Decimal
        ''' that includes 0.
        ''' </summary>
        Private maxAmountField? As Decimal
        
        '''<remarks/>
        Public Property ReturnPaymentID() As Integer
            Get
                Return Me.returnPaymentIDField
            End Get
            Set
                Me.returnPaymentIDField = value
            End Set
        End Property
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MaxAmount() As Decimal?
            Get
                ' With no value, a nil MaxAmount element is emitted. With 10D, the element text is
                ' 10.
                Return Me.maxAmountField
            End Get
            Set
                Me.maxAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargePriorAuthorizationRequest
        Inherits BaseCreatePaymentRequest
        
        ''' <summary>
        ''' The earlier transaction is identified by a string key here, not by an Integer payment ID
        ''' as in the refund classes, so a missing key means the element is omitted rather than sent
        ''' as 0.
        ''' </summary>
        Private merchantTransactionKeyField As String
        
        Private orderIDField As Integer
        
        ''' <summary>
        ''' Nullable in the same way as the refund classes: leaving it unset sends nil, not zero.
        ''' </summary>
        Private maxAmountField? As Decimal
        
        '''<remarks/>
        Public Property MerchantTransactionKey() As String
            Get
                Return Me.merchantTransactionKeyField
            End Get
            Set
                ' The key is kept verbatim. Surrounding whitespace or letter case is not
                ' normalized.
                Me.merchantTransactionKeyField = value
            End Set
        End Property
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MaxAmount() As Decimal?
            Get
                ' IsNullable:=true makes an unset MaxAmount appear as an explicit nil element on
                ' this class too.
                Return Me.maxAmountField
            End Get
            Set
                Me.maxAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class TransactionalRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' The array is typed as the ApiRequest base. It can therefore hold any ApiRequest
        ''' subclass, for example CreateCustomerRequest, and each element is serialized according to
        ''' its runtime type as far as the serializer knows that type.
        ''' </summary>
        Private transactionRequestsField() As ApiRequest
        
        '''<remarks/>
        Public Property TransactionRequests() As ApiRequest()
            Get
                ' This returns the stored array itself, not a copy. Changes a caller makes to its
                ' elements after assignment still show up when the request is serialized.
                Return Me.transactionRequestsField
            End Get
            Set
                ' Assigning Nothing leaves the TransactionRequests element out entirely. A
                ' zero-length array yields an empty element instead.
                Me.transactionRequestsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' The customer record derives directly from ApiRequest and holds names, contact data,
        ''' three address blocks, login settings, tree placement, tax data, fifteen free-form
        ''' strings, five optional dates and payout settings. Every member is an independent
        ''' property with no cross-checks between them.
        ''' </summary>
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' CustomerType is a plain Integer and is always written, 0 when unset. CustomerStatus,
        ''' next, is nullable and may be sent as nil.
        ''' </summary>
        Private customerTypeField As Integer
        
        Private customerStatusField? As Integer
        
        ''' <summary>
        ''' Email and the phone numbers are stored unformatted and unvalidated. Any left as Nothing
        ''' are left out of the request.
        ''' </summary>
        Private emailField As String
        
        Private phoneField As String
        
        Private phone2Field As String
        
        Private mobilePhoneField As String
        
        Private faxField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' The main, mail and other addresses each have three lines plus city, state, zip, country
        ''' and county. They are separate fields, so nothing copies one block into another.
        ''' </summary>
        Private mainAddress1Field As String
        
        Private mainAddress2Field As String
        
        Private mainAddress3Field As String
        
        Private mainCityField As String
        
        Private mainStateField As String
        
        Private mainZipField As String
        
        Private mainCountryField As String
        
        Private mainCountyField As String
        
        ''' <summary>
        ''' The mail block must be filled in on its own. Leaving it Nothing does not fall back to
        ''' the main address anywhere in this class.
        ''' </summary>
        Private mailAddress1Field As String
        
        Private mailAddress2Field As String
        
        Private mailAddress3Field As String
        
        Private mailCityField As String
        
        Private mailStateField As String
        
        Private mailZipField As String
        
        Private mailCountryField As String
        
        Private mailCountyField As String
        
        ''' <summary>
        ''' The "other" address block follows the same nine-field layout and has the same
        ''' independence.
        ''' </summary>
        Private otherAddress1Field As String
        
        Private otherAddress2Field As String
        
        Private otherAddress3Field As String
        
        Private otherCityField As String
        
        Private otherStateField As String
        
        Private otherZipField As String
        
        Private otherCountryField As String
        
        Private otherCountyField As String
        
        ''' <summary>
        ''' CanLogin is a Boolean and is always written, defaulting to False. The login name and
        ''' password that follow are sent whenever they are non-Nothing, whatever this flag says.
        ''' </summary>
        Private canLoginField As Boolean
        
        Private loginNameField As String
        
        ''' <summary>
        ''' The password is held as an ordinary String. It is serialized into the request exactly
        ''' like the other text fields, with no transformation here.
        ''' </summary>
        Private loginPasswordField As String
        
        ''' <summary>
        ''' The flag and EnrollerID are separate. Setting an EnrollerID does not set this flag, and
        ''' when the flag is False the EnrollerID is still written, 0 when unset.
        ''' </summary>
        Private insertEnrollerTreeField As Boolean
        
        Private enrollerIDField As Integer
        
        ''' <summary>
        ''' The same pairing applies as for the enroller fields: InsertUnilevelTree and SponsorID
        ''' are both always serialized and are never tied together in this class.
        ''' </summary>
        Private insertUnilevelTreeField As Boolean
        
        Private sponsorIDField As Integer
        
        ''' <summary>
        ''' UseManualCustomerID and ManualCustomerID are both always written. If the flag is False,
        ''' ManualCustomerID still goes out, as 0 unless it was assigned.
        ''' </summary>
        Private useManualCustomerIDField As Boolean
        
        Private manualCustomerIDField As Integer
        
        ''' <summary>
        ''' TaxID, SalesTaxID and VatRegistration are all separate strings with no format rules
        ''' applied here.
        ''' </summary>
        Private taxIDField As String
        
        Private salesTaxIDField As String
        
        ''' <summary>
        ''' An expiry date that may be absent: nil when Nothing, otherwise a full date-time value.
        ''' </summary>
        Private salesTaxExemptExpireDateField? As Date
        
        ''' <summary>
        ''' Nullable Boolean, so there are three states: Nothing gives nil, and True or False are
        ''' sent literally.
        ''' </summary>
        Private isSalesTaxExemptField? As Boolean
        
        ''' <summary>
        ''' Unlike the Date1 to Date5 fields, BirthDate is not nullable. An unset birth date is
        ''' therefore sent as 0001-01-01T00:00:00 and is not left out.
        ''' </summary>
        Private birthDateField As Date
        
        ''' <summary>
        ''' Field1 through Field15 are untyped free-form strings. Each is serialized only when it is
        ''' not Nothing.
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
        
        ''' <summary>
        ''' SubscribeToBroadcasts defaults to False and is always written. SubscribeFromIPAddress is
        ''' a plain string that is not checked as an address.
        ''' </summary>
        Private subscribeToBroadcastsField As Boolean
        
        Private subscribeFromIPAddressField As String
        
        ''' <summary>
        ''' The currency code is passed through as is. Its case and length are not checked.
        ''' </summary>
        Private currencyCodeField As String
        
        Private payableToNameField As String
        
        ''' <summary>
        ''' EntryDate is not nullable either, so leaving it unset sends Date.MinValue in the same
        ''' way as BirthDate.
        ''' </summary>
        Private entryDateField As Date
        
        ''' <summary>
        ''' DefaultWarehouseID, PayableType, CheckThreshold, TaxIDType and Gender are all nullable
        ''' and marked IsNullable, so each one can be sent as nil instead of a default value.
        ''' </summary>
        Private defaultWarehouseIDField? As Integer
        
        Private payableTypeField? As PayableType
        
        Private checkThresholdField? As Decimal
        
        Private taxIDTypeField? As TaxIDType
        
        ''' <summary>
        ''' LanguageID is a plain Integer and is always sent, 0 when unset, unlike the nullable
        ''' members around it.
        ''' </summary>
        Private languageIDField As Integer
        
        Private genderField? As Gender
        
        Private vatRegistrationField As String
        
        ''' <summary>
        ''' Date1 to Date5 are optional general-purpose dates. Each one is written as nil when it
        ''' has no value.
        ''' </summary>
        Private date1Field? As Date
        
        Private date2Field? As Date
        
        Private date3Field? As Date
        
        Private date4Field? As Date
        
        Private date5Field? As Date
        
        ''' <summary>
        ''' MiddleName and NameSuffix come last in the class but are otherwise ordinary optional
        ''' strings, like FirstName and LastName.
        ''' </summary>
        Private middleNameField As String
        
        Private nameSuffixField As String
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerType() As Integer
            Get
                Return Me.customerTypeField
            End Get
            Set
                Me.customerTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerStatus() As Integer?
            Get
                ' Reading back gives the Nullable as stored. Callers should check HasValue before
                ' using Value, because Value throws InvalidOperationException when empty.
                Return Me.customerStatusField
            End Get
            Set
                Me.customerStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MobilePhone() As String
            Get
                Return Me.mobilePhoneField
            End Get
            Set
                Me.mobilePhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainAddress1() As String
            Get
                Return Me.mainAddress1Field
            End Get
            Set
                Me.mainAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainAddress2() As String
            Get
                Return Me.mainAddress2Field
            End Get
            Set
                Me.mainAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainAddress3() As String
            Get
                Return Me.mainAddress3Field
            End Get
            Set
                Me.mainAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainCity() As String
            Get
                Return Me.mainCityField
            End Get
            Set
                Me.mainCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainState() As String
            Get
                Return Me.mainStateField
            End Get
            Set
                Me.mainStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainZip() As String
            Get
                Return Me.mainZipField
            End Get
            Set
                Me.mainZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainCountry() As String
            Get
                Return Me.mainCountryField
            End Get
            Set
                Me.mainCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainCounty() As String
            Get
                Return Me.mainCountyField
            End Get
            Set
                Me.mainCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailAddress1() As String
            Get
                Return Me.mailAddress1Field
            End Get
            Set
                Me.mailAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailAddress2() As String
            Get
                Return Me.mailAddress2Field
            End Get
            Set
                Me.mailAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailAddress3() As String
            Get
                Return Me.mailAddress3Field
            End Get
            Set
                Me.mailAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailCity() As String
            Get
                Return Me.mailCityField
            End Get
            Set
                Me.mailCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailState() As String
            Get
                Return Me.mailStateField
            End Get
            Set
                Me.mailStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailZip() As String
            Get
                Return Me.mailZipField
            End Get
            Set
                Me.mailZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailCountry() As String
            Get
                Return Me.mailCountryField
            End Get
            Set
                Me.mailCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailCounty() As String
            Get
                Return Me.mailCountyField
            End Get
            Set
                Me.mailCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherAddress1() As String
            Get
                Return Me.otherAddress1Field
            End Get
            Set
                Me.otherAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherAddress2() As String
            Get
                Return Me.otherAddress2Field
            End Get
            Set
                Me.otherAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherAddress3() As String
            Get
                Return Me.otherAddress3Field
            End Get
            Set
                Me.otherAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherCity() As String
            Get
                Return Me.otherCityField
            End Get
            Set
                Me.otherCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherState() As String
            Get
                Return Me.otherStateField
            End Get
            Set
                Me.otherStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherZip() As String
            Get
                Return Me.otherZipField
            End Get
            Set
                Me.otherZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherCountry() As String
            Get
                Return Me.otherCountryField
            End Get
            Set
                Me.otherCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OtherCounty() As String
            Get
                Return Me.otherCountyField
            End Get
            Set
                Me.otherCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CanLogin() As Boolean
            Get
                Return Me.canLoginField
            End Get
            Set
                Me.canLoginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LoginName() As String
            Get
                Return Me.loginNameField
            End Get
            Set
                Me.loginNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LoginPassword() As String
            Get
                ' The getter hands back the stored password string unchanged. It is not hidden or
                ' cleared after serialization.
                Return Me.loginPasswordField
            End Get
            Set
                Me.loginPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsertEnrollerTree() As Boolean
            Get
                Return Me.insertEnrollerTreeField
            End Get
            Set
                Me.insertEnrollerTreeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EnrollerID() As Integer
            Get
                Return Me.enrollerIDField
            End Get
            Set
                Me.enrollerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsertUnilevelTree() As Boolean
            Get
                Return Me.insertUnilevelTreeField
            End Get
            Set
                Me.insertUnilevelTreeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SponsorID() As Integer
            Get
                Return Me.sponsorIDField
            End Get
            Set
                Me.sponsorIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UseManualCustomerID() As Boolean
            Get
                Return Me.useManualCustomerIDField
            End Get
            Set
                Me.useManualCustomerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ManualCustomerID() As Integer
            Get
                Return Me.manualCustomerIDField
            End Get
            Set
                Me.manualCustomerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxID() As String
            Get
                Return Me.taxIDField
            End Get
            Set
                Me.taxIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SalesTaxID() As String
            Get
                Return Me.salesTaxIDField
            End Get
            Set
                Me.salesTaxIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SalesTaxExemptExpireDate() As Date?
            Get
                ' When unset, this returns Nothing, which the serializer writes as a nil element
                ' because of IsNullable:=true.
                Return Me.salesTaxExemptExpireDateField
            End Get
            Set
                Me.salesTaxExemptExpireDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IsSalesTaxExempt() As Boolean?
            Get
                ' Can return Nothing, True or False. Code that reads it must handle all three.
                Return Me.isSalesTaxExemptField
            End Get
            Set
                Me.isSalesTaxExemptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BirthDate() As Date
            Get
                Return Me.birthDateField
            End Get
            Set
                Me.birthDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field1() As String
            Get
                Return Me.field1Field
            End Get
            Set
                Me.field1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set
                Me.field2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set
                Me.field3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field4() As String
            Get
                Return Me.field4Field
            End Get
            Set
                Me.field4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field5() As String
            Get
                Return Me.field5Field
            End Get
            Set
                Me.field5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field6() As String
            Get
                Return Me.field6Field
            End Get
            Set
                Me.field6Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field7() As String
            Get
                Return Me.field7Field
            End Get
            Set
                Me.field7Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field8() As String
            Get
                Return Me.field8Field
            End Get
            Set
                Me.field8Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field9() As String
            Get
                Return Me.field9Field
            End Get
            Set
                Me.field9Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field10() As String
            Get
                Return Me.field10Field
            End Get
            Set
                Me.field10Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field11() As String
            Get
                Return Me.field11Field
            End Get
            Set
                Me.field11Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field12() As String
            Get
                Return Me.field12Field
            End Get
            Set
                Me.field12Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field13() As String
            Get
                Return Me.field13Field
            End Get
            Set
                Me.field13Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field14() As String
            Get
                Return Me.field14Field
            End Get
            Set
                Me.field14Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field15() As String
            Get
                Return Me.field15Field
            End Get
            Set
                Me.field15Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscribeToBroadcasts() As Boolean
            Get
                Return Me.subscribeToBroadcastsField
            End Get
            Set
                Me.subscribeToBroadcastsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscribeFromIPAddress() As String
            Get
                Return Me.subscribeFromIPAddressField
            End Get
            Set
                Me.subscribeFromIPAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PayableToName() As String
            Get
                Return Me.payableToNameField
            End Get
            Set
                Me.payableToNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntryDate() As Date
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DefaultWarehouseID() As Integer?
            Get
                ' Nothing here means "no warehouse given" and produces a nil element, while 0 is
                ' sent as a literal 0.
                Return Me.defaultWarehouseIDField
            End Get
            Set
                Me.defaultWarehouseIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PayableType() As PayableType?
            Get
                ' A nullable enum: Nothing goes out as nil, and a set value is written under the
                ' enum's XML mapping.
                Return Me.payableTypeField
            End Get
            Set
                Me.payableTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CheckThreshold() As Decimal?
            Get
                ' As with MaxAmount, 0D and Nothing differ on the wire: one is written as 0, the
                ' other as a nil element.
                Return Me.checkThresholdField
            End Get
            Set
                Me.checkThresholdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TaxIDType() As TaxIDType?
            Get
                ' TaxIDType is nullable in the same way as PayableType. Leaving it unset sends nil
                ' rather than the enum's zero value.
                Return Me.taxIDTypeField
            End Get
            Set
                Me.taxIDTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LanguageID() As Integer
            Get
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Gender() As Gender?
            Get
                ' Gender may be Nothing, in which case a nil element is sent, or one of the Gender
                ' enum's values.
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VatRegistration() As String
            Get
                Return Me.vatRegistrationField
            End Get
            Set
                Me.vatRegistrationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date1() As Date?
            Get
                ' Date1 returns Nothing until it is assigned, and assigning Nothing again makes it
                ' nil once more.
                Return Me.date1Field
            End Get
            Set
                Me.date1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date2() As Date?
            Get
                Return Me.date2Field
            End Get
            Set
                Me.date2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date3() As Date?
            Get
                Return Me.date3Field
            End Get
            Set
                Me.date3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date4() As Date?
            Get
                Return Me.date4Field
            End Get
            Set
                Me.date4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date5() As Date?
            Get
                Return Me.date5Field
            End Get
            Set
                ' The setter for Date5 stores whatever Nullable(Of Date) it is given, including
                ' values with a Kind of Local, Utc or Unspecified. The serializer's date-time
                ' format follows that Kind.
                Me.date5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NameSuffix() As String
            Get
                Return Me.nameSuffixField
            End Get
            Set
                ' Last member of the customer record. Like every setter in this file, it only
                ' assigns the field.
                Me.nameSuffixField = value
            End Set
        End Property
    End Class
End Namespace
