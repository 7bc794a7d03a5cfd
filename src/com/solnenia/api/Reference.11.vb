' Plain data classes that XmlSerializer turns into request elements for a SOAP service in the
' api.solnenia.com namespace. Each value sits in a private backing field behind a public
' read/write property. The serializer reads the getters when writing a request and calls the
' setters when rebuilding one, and nothing here checks or transforms the data. Two classes carry
' wallet and direct-deposit settings keyed by a customer number. An abstract order-calculation
' base carries no members of its own and uses its XmlInclude list so the serializer recognises
' three derived order requests and tags them with xsi:type.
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
    ''' XmlSerializer writes this type into the api.solnenia.com namespace and uses each public
    ''' property name as the element name, so renaming a property changes the wire format. Members
    ''' inherited from ApiRequest are serialized along with these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetAccountWalletRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Integer is a value type, so XmlSerializer never omits it: a request whose CustomerID was
        ''' never set still sends the element with the value 0.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes an enum by member name, so a number cast into this field that maps
        ''' to no name cannot be written and makes serialization throw InvalidOperationException.
        ''' </summary>
        Private walletAccountTypeField As AccountWalletType
        
        ''' <summary>
        ''' Kept as a raw Integer, separate from the enum in walletAccountTypeField, and the two are
        ''' stored and sent independently of each other.
        ''' </summary>
        Private walletTypeField As Integer
        
        ''' <summary>
        ''' A String left as Nothing is omitted from the XML entirely rather than written as an
        ''' element.
        ''' </summary>
        Private walletAccountField As String
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                ' The serializer calls this getter when writing the element and emits its result
                ' unchanged.
                Return Me.customerIDField
            End Get
            Set
                ' The value is stored as given, with no range check, so a zero or negative ID
                ' passes straight into the request.
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WalletAccountType() As AccountWalletType
            Get
                Return Me.walletAccountTypeField
            End Get
            Set
                Me.walletAccountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WalletType() As Integer
            Get
                Return Me.walletTypeField
            End Get
            Set
                Me.walletTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WalletAccount() As String
            Get
                Return Me.walletAccountField
            End Get
            Set
                Me.walletAccountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetAccountDirectDepositRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' This is the same customer key as in the wallet request, and it likewise goes out as 0
        ''' when never set.
        ''' </summary>
        Private customerIDField As Integer
        
        Private nameOnAccountField As String
        
        Private bankAccountNumberField As String
        
        Private bankRoutingNumberField As String
        
        ''' <summary>
        ''' This field and bankAccountTypeField are two separate enums. Both are always written
        ''' because value types are never omitted, so an untouched one goes out as whatever its
        ''' type's zero value names.
        ''' </summary>
        Private depositAccountTypeField As DepositAccountType
        
        Private bankNameField As String
        
        ''' <summary>
        ''' The bank name, address, city, state, zip and country fields are all Strings. A caller
        ''' can therefore supply only routing details or only IBAN data, and the fields left as
        ''' Nothing produce no elements.
        ''' </summary>
        Private bankAddressField As String
        
        Private bankCityField As String
        
        Private bankStateField As String
        
        Private bankZipField As String
        
        Private bankCountryField As String
        
        ''' <summary>
        ''' The IBAN and SWIFT values are kept exactly as assigned, with no spacing, casing or
        ''' checksum handling before they are serialized.
        ''' </summary>
        Private ibanField As String
        
        Private swiftCodeField As String
        
        Private bankAccountTypeField As BankAccountType
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NameOnAccount() As String
            Get
                Return Me.nameOnAccountField
            End Get
            Set
                Me.nameOnAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankAccountNumber() As String
            Get
                Return Me.bankAccountNumberField
            End Get
            Set
                ' Account and routing numbers are held as Strings rather than numbers, so a value
                ' such as 0012345 keeps its leading zeros through the XML round trip.
                Me.bankAccountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankRoutingNumber() As String
            Get
                Return Me.bankRoutingNumberField
            End Get
            Set
                Me.bankRoutingNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DepositAccountType() As DepositAccountType
            Get
                Return Me.depositAccountTypeField
            End Get
            Set
                ' XmlSerializer also calls this setter when deserializing, so an enum name in
                ' incoming XML that the type does not define fails there with
                ' InvalidOperationException.
                Me.depositAccountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set
                Me.bankNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankAddress() As String
            Get
                Return Me.bankAddressField
            End Get
            Set
                Me.bankAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankCity() As String
            Get
                Return Me.bankCityField
            End Get
            Set
                Me.bankCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankState() As String
            Get
                Return Me.bankStateField
            End Get
            Set
                Me.bankStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankZip() As String
            Get
                Return Me.bankZipField
            End Get
            Set
                Me.bankZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankCountry() As String
            Get
                Return Me.bankCountryField
            End Get
            Set
                Me.bankCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Iban() As String
            Get
                Return Me.ibanField
            End Get
            Set
                Me.ibanField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SwiftCode() As String
            Get
                Return Me.swiftCodeField
            End Get
            Set
                Me.swiftCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankAccountType() As BankAccountType
            Get
                ' The serializer reads this getter even when the property was never set, which is
                ' why an untouched BankAccountType still appears in the output with its zero
                ' value.
                Return Me.bankAccountTypeField
            End Get
            Set
                Me.bankAccountTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAutoOrderRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalculateOrderRequest)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCalculateOrderRequest
        Inherits ApiRequest
    End Class
End Namespace
