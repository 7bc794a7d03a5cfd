' Three XML-serializable response classes hold payment, wallet-account and credit-card-account
' data as plain property bags. Each public property reads and writes one private backing field
' with no validation, so whatever the serializer or a caller assigns is stored unchanged.
' XmlSerializer builds instances through the implicit parameterless constructor, fills them
' through the public setters, and writes elements in the order the properties are declared. No
' member refers to another, so the classes share no state and need no call order. Option Strict
' Off lets this file rely on implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace com.solnenia.api

    ''' <summary>
    ''' The attributes mark the class for runtime serialization, make the debugger step over its
    ''' accessors, and keep Visual Studio from opening it in a designer. They also place its XML
    ''' type in a fixed namespace: child elements in any other namespace are not matched, and their
    ''' properties keep their default values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>
    Public Class PaymentResponse
        Inherits Object


        ''' <summary>
        ''' SerializableAttribute makes runtime serialization copy these private fields directly,
        ''' while XmlSerializer goes through the public properties. Renaming a field therefore
        ''' changes only the runtime-serialized form, not the XML.
        ''' </summary>
        Private paymentIDField As Integer

        Private customerIDField As Integer

        Private paymentTypeField As PaymentType

        ''' <summary>
        ''' Date cannot be Nothing, so a payment whose PaymentDate element is absent deserializes to
        ''' Date.MinValue rather than to an empty value.
        ''' </summary>
        Private paymentDateField As Date

        ''' <summary>
        ''' Decimal keeps base-10 amounts exact: for example, 19.99 stays 19.99 instead of becoming
        ''' the nearest binary fraction. An absent element leaves 0D.
        ''' </summary>
        Private amountField As Decimal

        ''' <summary>
        ''' This is the only Nullable field in the class, so an order number can be missing without
        ''' falling back to 0 the way the Integer fields do.
        ''' </summary>
        Private orderIDField As Nullable(Of Integer)

        Private currencyCodeField As String

        Private billingNameField As String

        Private billingAddress1Field As String

        Private billingAddress2Field As String

        Private billingCityField As String

        Private billingStateField As String

        Private billingZipField As String

        Private billingCountryField As String

        Private bankNameField As String

        Private memoField As String

        Private creditCardNumberDisplayField As String

        Private authorizationCodeField As String

        ''' <summary>
        ''' The card type is a bare Integer carried beside its text description in
        ''' creditCardTypeDescriptionField. Nothing here keeps the two consistent, so callers must
        ''' set both.
        ''' </summary>
        Private creditCardTypeField As Integer

        Private creditCardTypeDescriptionField As String

        ''' <summary>
        ''' Every property in these classes follows this pattern: Get returns the backing field and
        ''' Set assigns it, with no checks, events or conversions.
        ''' </summary>
        Public Property PaymentID() As Integer
            Get
                Return Me.paymentIDField
            End Get
            Set(value As Integer)
                Me.paymentIDField = value
            End Set
        End Property

        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(value As Integer)
                Me.customerIDField = value
            End Set
        End Property

        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set(value As PaymentType)
                Me.paymentTypeField = value
            End Set
        End Property

        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set(value As Date)
                Me.paymentDateField = value
            End Set
        End Property

        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set(value As Decimal)
                Me.amountField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True makes XmlSerializer write an OrderID element marked xsi:nil="true" when
        ''' there is no value, instead of omitting the element. It reads such an element back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property OrderID() As Nullable(Of Integer)
            Get
                Return Me.orderIDField
            End Get
            Set(value As Nullable(Of Integer))
                Me.orderIDField = value
            End Set
        End Property

        ''' <summary>
        ''' The string properties carry no IsNullable setting, so a Nothing value is left out of the
        ''' XML entirely and an absent element deserializes back to Nothing.
        ''' </summary>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set(value As String)
                Me.currencyCodeField = value
            End Set
        End Property

        Public Property BillingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set(value As String)
                Me.billingNameField = value
            End Set
        End Property

        Public Property BillingAddress1() As String
            Get
                Return Me.billingAddress1Field
            End Get
            Set(value As String)
                Me.billingAddress1Field = value
            End Set
        End Property

        Public Property BillingAddress2() As String
            Get
                Return Me.billingAddress2Field
            End Get
            Set(value As String)
                Me.billingAddress2Field = value
            End Set
        End Property

        Public Property BillingCity() As String
            Get
                Return Me.billingCityField
            End Get
            Set(value As String)
                Me.billingCityField = value
            End Set
        End Property

        Public Property BillingState() As String
            Get
                Return Me.billingStateField
            End Get
            Set(value As String)
                Me.billingStateField = value
            End Set
        End Property

        Public Property BillingZip() As String
            Get
                Return Me.billingZipField
            End Get
            Set(value As String)
                Me.billingZipField = value
            End Set
        End Property

        Public Property BillingCountry() As String
            Get
                Return Me.billingCountryField
            End Get
            Set(value As String)
                Me.billingCountryField = value
            End Set
        End Property

        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set(value As String)
                Me.bankNameField = value
            End Set
        End Property

        Public Property Memo() As String
            Get
                Return Me.memoField
            End Get
            Set(value As String)
                Me.memoField = value
            End Set
        End Property

        ''' <summary>
        ''' The value is stored as given and is neither built nor formatted here, so its content is
        ''' whatever the sender supplied.
        ''' </summary>
        Public Property CreditCardNumberDisplay() As String
            Get
                Return Me.creditCardNumberDisplayField
            End Get
            Set(value As String)
                Me.creditCardNumberDisplayField = value
            End Set
        End Property

        Public Property AuthorizationCode() As String
            Get
                Return Me.authorizationCodeField
            End Get
            Set(value As String)
                Me.authorizationCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' The class does not tie this code to PaymentType or to CreditCardNumberDisplay. When the
        ''' element is absent the value stays 0, which cannot be told apart from a real code 0.
        ''' </summary>
        Public Property CreditCardType() As Integer
            Get
                Return Me.creditCardTypeField
            End Get
            Set(value As Integer)
                Me.creditCardTypeField = value
            End Set
        End Property

        Public Property CreditCardTypeDescription() As String
            Get
                Return Me.creditCardTypeDescriptionField
            End Get
            Set(value As String)
                Me.creditCardTypeDescriptionField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Two members: an Integer type code and a display string. An absent WalletType element
    ''' deserializes to 0, which the class does not distinguish from a real code 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>
    Public Class WalletAccountResponse
        Inherits Object


        Private walletTypeField As Integer

        Private walletAccountDisplayField As String

        Public Property WalletType() As Integer
            Get
                Return Me.walletTypeField
            End Get
            Set(value As Integer)
                Me.walletTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' This is free text with no length or format rule, and it is omitted from the XML when
        ''' Nothing.
        ''' </summary>
        Public Property WalletAccountDisplay() As String
            Get
                Return Me.walletAccountDisplayField
            End Get
            Set(value As String)
                Me.walletAccountDisplayField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' This class uses the same attributes as PaymentResponse and repeats most of its billing
    ''' properties. Its first address line is named BillingAddress rather than BillingAddress1, so
    ''' code copying values between the two classes must map that name explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>
    Public Class CreditCardAccountResponse
        Inherits Object


        Private creditCardNumberDisplayField As String

        ''' <summary>
        ''' Month and year are separate plain Integers with no range check. A month of 13, or a
        ''' missing element read as 0, is stored as is, so any expiry comparison must combine and
        ''' check both values itself.
        ''' </summary>
        Private expirationMonthField As Integer

        Private expirationYearField As Integer

        Private creditCardTypeField As Integer

        Private creditCardTypeDescriptionField As String

        Private billingNameField As String

        Private billingAddressField As String

        Private billingCityField As String

        Private billingStateField As String

        Private billingZipField As String

        Private billingCountryField As String

        ''' <summary>
        ''' This field is declared last, after the country, so BillingAddress2 is serialized as the
        ''' final element rather than next to BillingAddress. Moving its property changes the order
        ''' of the XML output.
        ''' </summary>
        Private billingAddress2Field As String

        Public Property CreditCardNumberDisplay() As String
            Get
                Return Me.creditCardNumberDisplayField
            End Get
            Set(value As String)
                Me.creditCardNumberDisplayField = value
            End Set
        End Property

        Public Property ExpirationMonth() As Integer
            Get
                Return Me.expirationMonthField
            End Get
            Set(value As Integer)
                Me.expirationMonthField = value
            End Set
        End Property

        Public Property ExpirationYear() As Integer
            Get
                Return Me.expirationYearField
            End Get
            Set(value As Integer)
                Me.expirationYearField = value
            End Set
        End Property

        Public Property CreditCardType() As Integer
            Get
                Return Me.creditCardTypeField
            End Get
            Set(value As Integer)
                Me.creditCardTypeField = value
            End Set
        End Property

        Public Property CreditCardTypeDescription() As String
            Get
                Return Me.creditCardTypeDescriptionField
            End Get
            Set(value As String)
                Me.creditCardTypeDescriptionField = value
            End Set
        End Property

        Public Property BillingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set(value As String)
                Me.billingNameField = value
            End Set
        End Property

        Public Property BillingAddress() As String
            Get
                Return Me.billingAddressField
            End Get
            Set(value As String)
                Me.billingAddressField = value
            End Set
        End Property

        Public Property BillingCity() As String
            Get
                Return Me.billingCityField
            End Get
            Set(value As String)
                Me.billingCityField = value
            End Set
        End Property

        Public Property BillingState() As String
            Get
                Return Me.billingStateField
            End Get
            Set(value As String)
                Me.billingStateField = value
            End Set
        End Property

        Public Property BillingZip() As String
            Get
                Return Me.billingZipField
            End Get
            Set(value As String)
                Me.billingZipField = value
            End Set
        End Property

        Public Property BillingCountry() As String
            Get
                Return Me.billingCountryField
            End Get
            Set(value As String)
                Me.billingCountryField = value
            End Set
        End Property

        Public Property BillingAddress2() As String
            Get
                Return Me.billingAddress2Field
            End Get
            Set(value As String)
                Me.billingAddress2Field = value
            End Set
        End Property

    End Class

End Namespace
