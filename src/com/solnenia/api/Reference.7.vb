' Plain data classes that hold the results of remote API calls and are read from and written to
' XML by XmlSerializer, all under the one XML namespace named in each XmlType attribute. Each
' property only stores or returns its backing field, so nothing here validates, computes or copies
' a value, and a caller reads exactly what the reply carried. Three abstract bases list their
' subclasses with XmlInclude, so a member declared as the base can carry any listed subclass,
' marked in the XML by an xsi:type attribute. Order values fix the element sequence within each
' class, and inherited elements come before a subclass's own. Instances share no state and need no
' call order.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    '''<summary>
    '''Represents the response to a GetParties API method.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPartiesResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
        
        ''' <summary>
        ''' Nothing until set. While it is Nothing the serializer writes no Parties element, and a
        ''' reply with no Parties wrapper leaves it Nothing, so test for Nothing before looping. An
        ''' empty wrapper element gives a zero-length array instead.
        ''' </summary>
        Private partiesField() As PartyResponse
        
        '''<summary>
        '''The Parties property
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute([Order]:=0)>  _
        Public Property Parties() As PartyResponse()
            Get
                ' Hands back the stored array itself, not a copy, so replacing an item in the
                ' returned array changes what this response holds and what it will serialize.
                Return Me.partiesField
            End Get
            Set
                ' Keeps the caller's array reference as given, so later edits the caller makes to
                ' that array show through here; Nothing is accepted and only drops the element on
                ' output.
                Me.partiesField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to the CreateCustomerBalanceAdjustment API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerBalanceAdjustmentResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
        
        ''' <summary>
        ''' An Integer with no companion Specified member or DefaultValue, so the element is written
        ''' on every output. If a reply lacks it the value stays 0, which cannot be told apart from
        ''' an explicit 0.
        ''' </summary>
        Private transactionIDField As Integer
        
        '''<summary>
        '''The TransactionID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TransactionID() As Integer
            Get
                ' Integer is a value type, so the caller gets its own copy and changing it does
                ' not touch the response.
                Return Me.transactionIDField
            End Get
            Set
                ' Any Integer is stored, zero and negative values included, with no range check.
                Me.transactionIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a GetCustomerBalances API method.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerBalancesResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
        
        ''' <summary>
        ''' XmlArray is used without an XmlArrayItem override, so each item is written as a child
        ''' element named after its type, CustomerBalanceResponse, inside one CustomerBalances
        ''' wrapper.
        ''' </summary>
        Private customerBalancesField() As CustomerBalanceResponse
        
        '''<summary>
        '''The CustomerBalances property
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute([Order]:=0)>  _
        Public Property CustomerBalances() As CustomerBalanceResponse()
            Get
                ' Can return Nothing when the reply had no wrapper element; a zero-length array
                ' means the wrapper was present with no items.
                Return Me.customerBalancesField
            End Get
            Set
                ' A new array replaces the old reference outright; the previous array is neither
                ' merged nor cleared.
                Me.customerBalancesField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Base class for Create Expected Payment calls.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedPaymentResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedCODResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateExpectedBankWireResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCreateExpectedPaymentResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
    End Class
    
    '''<summary>
    '''Represents the response to a CreateExpectedPayment API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateExpectedPaymentResponse
        Inherits BaseCreateExpectedPaymentResponse
        
        ''' <summary>
        ''' This ID is declared on each of the three expected-payment subclasses rather than on
        ''' their shared abstract base, so code that holds only a BaseCreateExpectedPaymentResponse
        ''' must cast to the concrete type to read it.
        ''' </summary>
        Private expectedPaymentIDField As Integer
        
        '''<summary>
        '''The ExpectedPaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ExpectedPaymentID() As Integer
            Get
                ' The abstract base adds no members, so this is the first element written after
                ' any elements inherited from ApiResponse.
                Return Me.expectedPaymentIDField
            End Get
            Set
                ' Setting this property only changes the local object; nothing is sent anywhere
                ' from here.
                Me.expectedPaymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a CreateExpectedCOD API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateExpectedCODResponse
        Inherits BaseCreateExpectedPaymentResponse
        
        ''' <summary>
        ''' Same element name and Order as on CreateExpectedPaymentResponse, so in the XML only the
        ''' xsi:type attribute or the element's type name tells a COD reply from the other two
        ''' expected-payment replies.
        ''' </summary>
        Private expectedPaymentIDField As Integer
        
        '''<summary>
        '''The ExpectedPaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ExpectedPaymentID() As Integer
            Get
                ' Reads the stored ID; 0 stands both for an explicit 0 and for a missing element.
                Return Me.expectedPaymentIDField
            End Get
            Set
                ' No check ties this ID to an existing expected payment; any Integer is kept.
                Me.expectedPaymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a CreateExpectedBankWire API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateExpectedBankWireResponse
        Inherits BaseCreateExpectedPaymentResponse
        
        ''' <summary>
        ''' Third copy of the same field. A change to the type or position of ExpectedPaymentID has
        ''' to be made in all three classes to keep the replies alike.
        ''' </summary>
        Private expectedPaymentIDField As Integer
        
        '''<summary>
        '''The ExpectedPaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ExpectedPaymentID() As Integer
            Get
                ' Declared in this class only, so a cast from BaseCreateExpectedPaymentResponse is
                ' needed before this getter can be reached.
                Return Me.expectedPaymentIDField
            End Get
            Set
                ' Serializable is set on the class, so a binary formatter stores this backing
                ' field by its field name, and renaming the field changes that stored form.
                Me.expectedPaymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Base class for all Create Payment method responses.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCheckResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentPointAccountResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreatePaymentCreditCardResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCreatePaymentResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
    End Class
    
    '''<summary>
    '''Represents the response to a CreatePaymentCheck API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentCheckResponse
        Inherits BaseCreatePaymentResponse
        
        ''' <summary>
        ''' As with the other payment IDs below, the field is declared per subclass, so
        ''' BaseCreatePaymentResponse itself exposes no PaymentID.
        ''' </summary>
        Private paymentIDField As Integer
        
        '''<summary>
        '''The PaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PaymentID() As Integer
            Get
                ' DebuggerStepThrough on the class makes a debugger step over this accessor
                ' instead of stopping inside it.
                Return Me.paymentIDField
            End Get
            Set
                ' Only the field is set; no other member of this class depends on it.
                Me.paymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a CreatePaymentPointAccount API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentPointAccountResponse
        Inherits BaseCreatePaymentResponse
        
        ''' <summary>
        ''' Point-account replies share PaymentID with CreatePaymentResponse by name only. The class
        ''' does not inherit from it, so a TypeOf x Is CreatePaymentResponse test is false for this
        ''' reply.
        ''' </summary>
        Private paymentIDField As Integer
        
        '''<summary>
        '''The PaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PaymentID() As Integer
            Get
                ' Returns the stored value; 0 is also what a reply without a PaymentID element
                ' leaves.
                Return Me.paymentIDField
            End Get
            Set
                ' Any Integer is accepted; nothing here checks that it names a real payment.
                Me.paymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a Virtual CreatePayment... API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeWalletAccountResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DebitBankAccountResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorWalletChargeResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentResponse
        Inherits BaseCreatePaymentResponse
        
        ''' <summary>
        ''' Unlike the other concrete payment replies, this class is itself a base. The wallet
        ''' charge, bank debit and wallet refund replies inherit this field, so PaymentID is written
        ''' first in each of them, before their Amount and AuthorizationCode.
        ''' </summary>
        Private paymentIDField As Integer
        
        '''<summary>
        '''The PaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PaymentID() As Integer
            Get
                ' For a ChargeWalletAccountResponse held as a CreatePaymentResponse, this getter
                ' still returns the inherited PaymentID, so code can read the ID without casting
                ' further down.
                Return Me.paymentIDField
            End Get
            Set
                ' The three subclasses listed in XmlInclude on this class reach this same setter;
                ' none of them overrides it.
                Me.paymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a ChargeWalletAccount API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeWalletAccountResponse
        Inherits CreatePaymentResponse
        
        ''' <summary>
        ''' Output order for a wallet charge: PaymentID (Order 0 in CreatePaymentResponse), then
        ''' Amount (Order 0 here), then AuthorizationCode (Order 1 here). Order numbers restart in
        ''' each class of the hierarchy.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Nothing when the reply has no AuthorizationCode element. A Nothing value is left out on
        ''' output rather than written as an empty element.
        ''' </summary>
        Private authorizationCodeField As String
        
        '''<summary>
        '''The Amount property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Amount() As Decimal
            Get
                ' A Decimal field holds the amount exactly, so a value such as 19.99 keeps its
                ' cents with no binary rounding.
                Return Me.amountField
            End Get
            Set
                ' No sign or range check, so negative and zero amounts are stored as given.
                Me.amountField = value
            End Set
        End Property
        
        '''<summary>
        '''The AuthorizationCode property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AuthorizationCode() As String
            Get
                ' May return Nothing as well as an empty string; both need handling before use.
                Return Me.authorizationCodeField
            End Get
            Set
                ' The string is kept as given, with no trimming or format check.
                Me.authorizationCodeField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a DebitBankAccount API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DebitBankAccountResponse
        Inherits CreatePaymentResponse
        
        ''' <summary>
        ''' Same pair of fields as the wallet charge, declared again because the two classes share
        ''' only CreatePaymentResponse, which lacks them; a missing Amount element leaves 0.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Holds whatever code the service returned; this class never builds or changes it.
        ''' </summary>
        Private authorizationCodeField As String
        
        '''<summary>
        '''The Amount property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Amount() As Decimal
            Get
                ' Amount is written second in this reply, after the inherited PaymentID.
                Return Me.amountField
            End Get
            Set
                ' Only the field changes; PaymentID and AuthorizationCode are left untouched.
                Me.amountField = value
            End Set
        End Property
        
        '''<summary>
        '''The AuthorizationCode property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AuthorizationCode() As String
            Get
                ' The value is not inspected here, so a caller that needs a code present checks
                ' for Nothing itself.
                Return Me.authorizationCodeField
            End Get
            Set
                ' Setting Nothing makes the serializer omit the AuthorizationCode element on
                ' output.
                Me.authorizationCodeField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a RefundPriorWalletCharge API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RefundPriorWalletChargeResponse
        Inherits CreatePaymentResponse
        
        ''' <summary>
        ''' This refund reply differs from ChargeWalletAccountResponse only by its type name, so
        ''' code must branch on the runtime type to tell a refund from a charge.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Carries the code returned for the refund and is independent of any code on the charge
        ''' being refunded.
        ''' </summary>
        Private authorizationCodeField As String
        
        '''<summary>
        '''The Amount property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Amount() As Decimal
            Get
                ' Returned exactly as stored; any sign convention for refund amounts is not
                ' applied here.
                Return Me.amountField
            End Get
            Set
                ' Any Decimal is stored; no limit ties it to the size of an earlier charge.
                Me.amountField = value
            End Set
        End Property
        
        '''<summary>
        '''The AuthorizationCode property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AuthorizationCode() As String
            Get
                ' Follows Amount in the output because of its Order of 1.
                Return Me.authorizationCodeField
            End Get
            Set
                ' The reference is stored without a copy, which is harmless because String is
                ' immutable.
                Me.authorizationCodeField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a CreatePaymentCreditCard API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundPriorCreditCardChargeResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeCreditCardResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentCreditCardResponse
        Inherits BaseCreatePaymentResponse
        
        ''' <summary>
        ''' Base of the card refund and card charge replies below, so this PaymentID is inherited by
        ''' both and written before their own elements.
        ''' </summary>
        Private paymentIDField As Integer
        
        '''<summary>
        '''The PaymentID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PaymentID() As Integer
            Get
                ' Reachable through a CreatePaymentCreditCardResponse reference for either
                ' subclass without a further cast.
                Return Me.paymentIDField
            End Get
            Set
                ' Both card subclasses share this field and setter; neither replaces it.
                Me.paymentIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a RefundPriorCreditCardCharge API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RefundPriorCreditCardChargeResponse
        Inherits CreatePaymentCreditCardResponse
        
        ''' <summary>
        ''' Amount is the first of this class's own elements, written right after the inherited
        ''' PaymentID.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Nothing leaves the element out of the written XML.
        ''' </summary>
        Private authorizationCodeField As String
        
        ''' <summary>
        ''' Written under the element name PaymentID, the same name the inherited PaymentID property
        ''' uses, so a written refund reply carries two PaymentID elements: the inherited one first,
        ''' and this one third among the class's own elements, after Amount and AuthorizationCode.
        ''' </summary>
        Private paymentID1Field As Integer
        
        '''<summary>
        '''The Amount property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Amount() As Decimal
            Get
                ' Returns the stored Decimal; 0 also results when the element is absent.
                Return Me.amountField
            End Get
            Set
                ' The value is kept as given and has no link to the inherited PaymentID.
                Me.amountField = value
            End Set
        End Property
        
        '''<summary>
        '''The AuthorizationCode property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AuthorizationCode() As String
            Get
                ' Returns the code as stored, which may be Nothing.
                Return Me.authorizationCodeField
            End Get
            Set
                ' Only this field changes; nothing else in the reply reacts to it.
                Me.authorizationCodeField = value
            End Set
        End Property
        
        '''<summary>
        '''The PaymentID1 property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("PaymentID", Order:=2)>  _
        Public Property PaymentID1() As Integer
            Get
                ' Reads the second field. The inherited PaymentID property is a separate value,
                ' and nothing keeps the two in step.
                Return Me.paymentID1Field
            End Get
            Set
                ' Setting this leaves the inherited PaymentID unchanged; each of the two PaymentID
                ' elements is written from its own field.
                Me.paymentID1Field = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a ChargeCreditCard API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeCreditCardResponse
        Inherits CreatePaymentCreditCardResponse
        
        ''' <summary>
        ''' This card charge has no second ID field, so its XML holds one PaymentID (inherited),
        ''' then Amount, then AuthorizationCode.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Holds the code from the card charge reply, or Nothing when the reply omits it.
        ''' </summary>
        Private authorizationCodeField As String
        
        '''<summary>
        '''The Amount property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Amount() As Decimal
            Get
                ' Returned as stored; the class does no currency handling or rounding.
                Return Me.amountField
            End Get
            Set
                ' Any Decimal is accepted, including 0.
                Me.amountField = value
            End Set
        End Property
        
        '''<summary>
        '''The AuthorizationCode property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property AuthorizationCode() As String
            Get
                ' Callers should allow for Nothing as well as an empty string.
                Return Me.authorizationCodeField
            End Get
            Set
                ' Stores the reference as given; no format is enforced.
                Me.authorizationCodeField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to an API transaction that contain multiple API methods.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class TransactionalResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
        
        ''' <summary>
        ''' Declared as ApiResponse, so each item may be any response class. An item whose runtime
        ''' type is a subclass is written as an ApiResponse element with an xsi:type attribute
        ''' naming its type, which the serializer can only do for types it has been told about, for
        ''' example through XmlInclude.
        ''' </summary>
        Private transactionResponsesField() As ApiResponse
        
        '''<summary>
        '''The TransactionResponses property
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute([Order]:=0)>  _
        Public Property TransactionResponses() As ApiResponse()
            Get
                ' Items come back typed as ApiResponse; cast each one, for example with TryCast,
                ' to the concrete reply expected. Array order follows the order of the child
                ' elements in the reply.
                Return Me.transactionResponsesField
            End Get
            Set
                ' The array reference is stored as is; its items are not checked or copied.
                Me.transactionResponsesField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a CreateOrderImport API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateOrderImportResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
        
        ''' <summary>
        ''' This OrderID is unrelated to CreateOrderResponse.OrderID; the two classes share no base
        ''' other than ApiResponse.
        ''' </summary>
        Private orderIDField As Integer
        
        '''<summary>
        '''The OrderID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property OrderID() As Integer
            Get
                ' 0 is returned both for an explicit 0 and for a reply without an OrderID element.
                Return Me.orderIDField
            End Get
            Set
                ' No check is made that the ID is positive.
                Me.orderIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the response to a CreateCustomer API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
        
        ''' <summary>
        ''' The only element this reply adds; like the other Integer IDs here it is written on every
        ''' output, even when 0.
        ''' </summary>
        Private customerIDField As Integer
        
        '''<summary>
        '''The CustomerID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CustomerID() As Integer
            Get
                ' Returns the stored Integer as a copy.
                Return Me.customerIDField
            End Get
            Set
                ' Any Integer is stored as given.
                Me.customerIDField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Base class for Calculate Order calls.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAutoOrderResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateOrderResponse)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCalculateOrderResponse
        Inherits UpdateIXVARA.com.solnenia.api.ApiResponse
    End Class
    
    '''<summary>
    '''Represents the response to a CreateOrder API call.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateOrderResponse
        Inherits BaseCalculateOrderResponse
        
        ''' <summary>
        ''' CreateOrderResponse is one of the three types listed by XmlInclude on
        ''' BaseCalculateOrderResponse. Its members carry Order 0 to 22, 23 elements in all; a new
        ''' member needs its own Order value, because XmlSerializer rejects a class in which some
        ''' element members have Order and others do not.
        ''' </summary>
        Private orderIDField As Integer
        
        ''' <summary>
        ''' Kept as received. Nothing here adds SubTotal, TaxTotal, ShippingTotal or DiscountTotal,
        ''' so Total is never derived from them in this class.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' Independent of Total; changing one does not change the other.
        ''' </summary>
        Private subTotalField As Decimal
        
        ''' <summary>
        ''' Not computed from ShippingTax and OrderTax; all three are stored separately.
        ''' </summary>
        Private taxTotalField As Decimal
        
        ''' <summary>
        ''' Holds the shipping amount as sent, separate from ShippingTax.
        ''' </summary>
        Private shippingTotalField As Decimal
        
        ''' <summary>
        ''' Stored with whatever sign the reply uses; no sign is applied here.
        ''' </summary>
        Private discountTotalField As Decimal
        
        ''' <summary>
        ''' A Decimal like the money totals, so a fractional weight such as 2.5 is kept exactly.
        ''' </summary>
        Private weightTotalField As Decimal
        
        ''' <summary>
        ''' Stored as received with no link to SubTotal.
        ''' </summary>
        Private businessVolumeTotalField As Decimal
        
        ''' <summary>
        ''' Kept separately from BusinessVolumeTotal; neither is derived from the other.
        ''' </summary>
        Private commissionableVolumeTotalField As Decimal
        
        ''' <summary>
        ''' First of ten numbered totals, Other1 to Other10, which take Order 9 to 18; this class
        ''' gives them no meaning.
        ''' </summary>
        Private other1TotalField As Decimal
        
        ''' <summary>
        ''' Order 10 in the element sequence.
        ''' </summary>
        Private other2TotalField As Decimal
        
        ''' <summary>
        ''' Order 11 in the element sequence.
        ''' </summary>
        Private other3TotalField As Decimal
        
        ''' <summary>
        ''' Order 12 in the element sequence.
        ''' </summary>
        Private other4TotalField As Decimal
        
        ''' <summary>
        ''' Order 13 in the element sequence.
        ''' </summary>
        Private other5TotalField As Decimal
        
        ''' <summary>
        ''' Order 14 in the element sequence.
        ''' </summary>
        Private other6TotalField As Decimal
        
        ''' <summary>
        ''' Order 15 in the element sequence.
        ''' </summary>
        Private other7TotalField As Decimal
        
        ''' <summary>
        ''' Order 16 in the element sequence.
        ''' </summary>
        Private other8TotalField As Decimal
        
        ''' <summary>
        ''' Order 17 in the element sequence.
        ''' </summary>
        Private other9TotalField As Decimal
        
        ''' <summary>
        ''' Last numbered total at Order 18; ShippingTax follows it.
        ''' </summary>
        Private other10TotalField As Decimal
        
        ''' <summary>
        ''' Written at Order 19, after all the Other totals.
        ''' </summary>
        Private shippingTaxField As Decimal
        
        ''' <summary>
        ''' Written at Order 20, the last Decimal before the two arrays.
        ''' </summary>
        Private orderTaxField As Decimal
        
        ''' <summary>
        ''' Line-level results, one OrderDetailResponse element per item inside a Details wrapper;
        ''' Nothing when the reply has no wrapper.
        ''' </summary>
        Private detailsField() As OrderDetailResponse
        
        ''' <summary>
        ''' Each warning is written as a child element named string inside the Warnings wrapper, the
        ''' default item name XmlSerializer uses for String.
        ''' </summary>
        Private warningsField() As String
        
        '''<summary>
        '''The OrderID property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property OrderID() As Integer
            Get
                ' Returns a copy of the Integer; 0 when the element is missing.
                Return Me.orderIDField
            End Get
            Set
                ' Only the field changes; no total is recalculated.
                Me.orderIDField = value
            End Set
        End Property
        
        '''<summary>
        '''The Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Total() As Decimal
            Get
                ' Returns the stored Total exactly as received.
                Return Me.totalField
            End Get
            Set
                ' Setting Total leaves SubTotal and the other totals as they were.
                Me.totalField = value
            End Set
        End Property
        
        '''<summary>
        '''The SubTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property SubTotal() As Decimal
            Get
                ' Returns the stored value, with no tax, shipping or discount applied.
                Return Me.subTotalField
            End Get
            Set
                ' Stores the value; Total is not updated to match.
                Me.subTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The TaxTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property TaxTotal() As Decimal
            Get
                ' Returned as stored, not as ShippingTax plus OrderTax.
                Return Me.taxTotalField
            End Get
            Set
                ' Changing this leaves ShippingTax and OrderTax as they were.
                Me.taxTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The ShippingTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ShippingTotal() As Decimal
            Get
                ' Returns the stored Decimal, 0 when the element was absent.
                Return Me.shippingTotalField
            End Get
            Set
                ' Any Decimal is accepted, including negative values.
                Me.shippingTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The DiscountTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DiscountTotal() As Decimal
            Get
                ' Returned as received, with its sign unchanged.
                Return Me.discountTotalField
            End Get
            Set
                ' No check relates this to SubTotal; a discount larger than the subtotal is stored
                ' as given.
                Me.discountTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The WeightTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property WeightTotal() As Decimal
            Get
                ' Returned as stored; no unit is attached by this class.
                Return Me.weightTotalField
            End Get
            Set
                ' Stores any Decimal without a range check.
                Me.weightTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The BusinessVolumeTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property BusinessVolumeTotal() As Decimal
            Get
                ' Returned exactly as the reply gave it.
                Return Me.businessVolumeTotalField
            End Get
            Set
                ' Only this field changes.
                Me.businessVolumeTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The CommissionableVolumeTotal property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CommissionableVolumeTotal() As Decimal
            Get
                ' Returned exactly as the reply gave it.
                Return Me.commissionableVolumeTotalField
            End Get
            Set
                ' Stored independently of BusinessVolumeTotal.
                Me.commissionableVolumeTotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other1Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property Other1Total() As Decimal
            Get
                ' Returns the stored Decimal, 0 if the element was absent.
                Return Me.other1TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other1TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other2Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property Other2Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other2TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other2TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other3Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Other3Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other3TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other3TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other4Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property Other4Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other4TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other4TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other5Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property Other5Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other5TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other5TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other6Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property Other6Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other6TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other6TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other7Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property Other7Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other7TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other7TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other8Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property Other8Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other8TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other8TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other9Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property Other9Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other9TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other9TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The Other10Total property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property Other10Total() As Decimal
            Get
                ' Returned as stored.
                Return Me.other10TotalField
            End Get
            Set
                ' Any Decimal is stored.
                Me.other10TotalField = value
            End Set
        End Property
        
        '''<summary>
        '''The ShippingTax property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property ShippingTax() As Decimal
            Get
                ' Returned as received; TaxTotal does not feed it.
                Return Me.shippingTaxField
            End Get
            Set
                ' Stored without changing TaxTotal.
                Me.shippingTaxField = value
            End Set
        End Property
        
        '''<summary>
        '''The OrderTax property
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property OrderTax() As Decimal
            Get
                ' Returned as received; TaxTotal does not feed it.
                Return Me.orderTaxField
            End Get
            Set
                ' Stored without changing TaxTotal.
                Me.orderTaxField = value
            End Set
        End Property
        
        '''<summary>
        '''The Details property
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute([Order]:=21)>  _
        Public Property Details() As OrderDetailResponse()
            Get
                ' Returns the stored array reference, so edits to its items change this response.
                Return Me.detailsField
            End Get
            Set
                ' Replaces the whole array; Nothing makes the serializer omit Details.
                Me.detailsField = value
            End Set
        End Property
        
        '''<summary>
        '''The Warnings property
        '''</summary>
        <System.Xml.Serialization.XmlArrayAttribute([Order]:=22)>  _
        Public Property Warnings() As String()
            Get
                ' May return Nothing or an empty array; both mean no warnings to show.
                Return Me.warningsField
            End Get
            Set
                ' The array is stored as given; a Nothing item inside it is kept as it is.
                Me.warningsField = value
            End Set
        End Property
    End Class
End Namespace
