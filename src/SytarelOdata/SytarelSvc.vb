' Defines two client-side entity classes for an OData feed read through WCF Data Services.
' CustomerAccount holds a customer's card, billing, bank, deposit and licence values, plus
' references to related Customer and CreditCardType objects; SubscriptionStatus is a small pair of
' an ID and a description. The attributes on each class tell the data service client which entity
' set the type belongs to and which property is its key. Every property setter writes its backing
' field and then calls OnPropertyChanged with that property's own name, which raises
' INotifyPropertyChanged.PropertyChanged so that data binding and change-tracking collections can
' react. The shared Create functions fill in only each class's Integer properties, and they do it
' through those same setters.
Imports System.ComponentModel
Imports System.Data.Services.Common

Namespace SytarelOdata
    ''' <summary>
    ''' The entity-set string is the name the client uses for this type in request URIs. The key
    ''' attribute makes CustomerID the identity, so an account with CustomerID 42 is addressed as
    ''' CustomerAccounts(42). Both strings must match what the service exposes, and the key string
    ''' must match a property name in this class, or the client cannot map responses onto these
    ''' objects.
    ''' </summary>
    <EntitySetAttribute("CustomerAccounts"),
     DataServiceKeyAttribute("CustomerID")>
    Public Class CustomerAccount
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields for the public properties below. Integer fields start at 0, and String
        ''' and entity-reference fields start at Nothing, until a setter or CreateCustomerAccount
        ''' assigns them. Nothing in the class reads these fields except the matching property.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _CustomerID As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryCreditCardDisplay As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryExpirationMonth As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryExpirationYear As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryCreditCardTypeID As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryBillingName As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryBillingAddress As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryBillingCity As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryBillingState As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryBillingZip As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryBillingCountry As String
        ''' <summary>
        ''' The secondary card and billing fields match the primary ones one for one. The class
        ''' holds both sets independently, and no code here copies values from one set to the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryCreditCardDisplay As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryExpirationMonth As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryExpirationYear As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryCreditCardTypeID As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryBillingName As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryBillingAddress As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryBillingCity As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryBillingState As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryBillingZip As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryBillingCountry As String
        ''' <summary>
        ''' Bank, licence and deposit values are plain strings. The class applies no format, length
        ''' or presence checks, so whatever a caller or the service supplies is stored exactly as
        ''' given.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankAccountNumber As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankRoutingNumber As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankNameOnAccount As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankAccountAddress As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankAccountCity As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankAccountState As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankAccountZip As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _BankAccountCountry As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DriversLicenseNumber As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositNameOnAcount As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositAccountNumber As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositRoutingNumber As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Iban As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SwiftCode As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositBankName As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositBankAddress As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositBankCity As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositBankState As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositBankZip As String
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _DepositBankCountry As String
        ''' <summary>
        ''' References to related entities are kept apart from the matching numeric ID fields.
        ''' Nothing in this class keeps Customer in step with CustomerID, or either card-type
        ''' reference in step with its TypeID.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Customer As Customer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _PrimaryCreditCardType As CreditCardType
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SecondaryCreditCardType As CreditCardType

        ''' <summary>
        ''' Raised only from OnPropertyChanged, after a setter has stored its value. If no handler
        ''' is attached, RaiseEvent does nothing, so setting properties on a fresh instance only
        ''' stores the values.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Builds an account from the seven Integer values only, leaving every string and all three
        ''' entity references at Nothing. Each value goes through its property setter, so
        ''' PropertyChanged fires once per assignment, although a new instance has no listeners yet.
        ''' For example, CreateCustomerAccount(42, 3, 7, 1, 0, 0, 0) yields CustomerID 42, primary
        ''' month 3, primary year 7 and primary type ID 1, with the secondary values at 0, the same
        ''' as an unset Integer.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateCustomerAccount(ByVal customerID As Integer, ByVal primaryExpirationMonth As Integer, ByVal primaryExpirationYear As Integer, ByVal primaryCreditCardTypeID As Integer, ByVal secondaryExpirationMonth As Integer, ByVal secondaryExpirationYear As Integer, ByVal secondaryCreditCardTypeID As Integer) As CustomerAccount
            Dim customerAccount As CustomerAccount = New CustomerAccount()
            ' Each setter touches only its own field, so the order of these assignments does not
            ' change the result.
            customerAccount.CustomerID = customerID
            customerAccount.PrimaryExpirationMonth = primaryExpirationMonth
            customerAccount.PrimaryExpirationYear = primaryExpirationYear
            customerAccount.PrimaryCreditCardTypeID = primaryCreditCardTypeID
            customerAccount.SecondaryExpirationMonth = secondaryExpirationMonth
            customerAccount.SecondaryExpirationYear = secondaryExpirationYear
            customerAccount.SecondaryCreditCardTypeID = secondaryCreditCardTypeID
            Return customerAccount
        End Function

        ''' <summary>
        ''' This is the key property named by DataServiceKeyAttribute, and its value forms the
        ''' entity's address within the CustomerAccounts set.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerID() As Integer
            Get
                Return Me._CustomerID
            End Get
            Set(ByVal value As Integer)
                ' The field is written before the event is raised, so any handler that reads
                ' CustomerID sees the new value. There is no comparison with the old value, so
                ' assigning the same number still raises PropertyChanged.
                Me._CustomerID = value
                ' The string must match the property name exactly, because listeners use it to
                ' decide which member changed. A misspelled string would notify the wrong member,
                ' or none at all.
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryCreditCardDisplay() As String
            Get
                Return Me._PrimaryCreditCardDisplay
            End Get
            Set(ByVal value As String)
                Me._PrimaryCreditCardDisplay = value
                Me.OnPropertyChanged("PrimaryCreditCardDisplay")
            End Set
        End Property

        ''' <summary>
        ''' The expiration month is stored as given with no range check, so values such as 0 or 13
        ''' are accepted here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryExpirationMonth() As Integer
            Get
                Return Me._PrimaryExpirationMonth
            End Get
            Set(ByVal value As Integer)
                Me._PrimaryExpirationMonth = value
                Me.OnPropertyChanged("PrimaryExpirationMonth")
            End Set
        End Property

        ''' <summary>
        ''' The expiration year is likewise stored without checks; the class never compares it with
        ''' the month or with the current date.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryExpirationYear() As Integer
            Get
                Return Me._PrimaryExpirationYear
            End Get
            Set(ByVal value As Integer)
                Me._PrimaryExpirationYear = value
                Me.OnPropertyChanged("PrimaryExpirationYear")
            End Set
        End Property

        ''' <summary>
        ''' Holds the card type as a number. Assigning it leaves PrimaryCreditCardType untouched,
        ''' and assigning that reference leaves this number unchanged.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryCreditCardTypeID() As Integer
            Get
                Return Me._PrimaryCreditCardTypeID
            End Get
            Set(ByVal value As Integer)
                Me._PrimaryCreditCardTypeID = value
                Me.OnPropertyChanged("PrimaryCreditCardTypeID")
            End Set
        End Property

        ''' <summary>
        ''' Billing name and address strings accept Nothing or an empty string, and either is
        ''' reported through PropertyChanged the same way as any other value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryBillingName() As String
            Get
                Return Me._PrimaryBillingName
            End Get
            Set(ByVal value As String)
                Me._PrimaryBillingName = value
                Me.OnPropertyChanged("PrimaryBillingName")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryBillingAddress() As String
            Get
                Return Me._PrimaryBillingAddress
            End Get
            Set(ByVal value As String)
                Me._PrimaryBillingAddress = value
                Me.OnPropertyChanged("PrimaryBillingAddress")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryBillingCity() As String
            Get
                Return Me._PrimaryBillingCity
            End Get
            Set(ByVal value As String)
                Me._PrimaryBillingCity = value
                Me.OnPropertyChanged("PrimaryBillingCity")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryBillingState() As String
            Get
                Return Me._PrimaryBillingState
            End Get
            Set(ByVal value As String)
                Me._PrimaryBillingState = value
                Me.OnPropertyChanged("PrimaryBillingState")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryBillingZip() As String
            Get
                Return Me._PrimaryBillingZip
            End Get
            Set(ByVal value As String)
                Me._PrimaryBillingZip = value
                Me.OnPropertyChanged("PrimaryBillingZip")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryBillingCountry() As String
            Get
                Return Me._PrimaryBillingCountry
            End Get
            Set(ByVal value As String)
                Me._PrimaryBillingCountry = value
                Me.OnPropertyChanged("PrimaryBillingCountry")
            End Set
        End Property

        ''' <summary>
        ''' The secondary card properties use the same store-then-notify pattern as the primary
        ''' ones, with the same absence of validation.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryCreditCardDisplay() As String
            Get
                Return Me._SecondaryCreditCardDisplay
            End Get
            Set(ByVal value As String)
                Me._SecondaryCreditCardDisplay = value
                Me.OnPropertyChanged("SecondaryCreditCardDisplay")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryExpirationMonth() As Integer
            Get
                Return Me._SecondaryExpirationMonth
            End Get
            Set(ByVal value As Integer)
                Me._SecondaryExpirationMonth = value
                Me.OnPropertyChanged("SecondaryExpirationMonth")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryExpirationYear() As Integer
            Get
                Return Me._SecondaryExpirationYear
            End Get
            Set(ByVal value As Integer)
                Me._SecondaryExpirationYear = value
                Me.OnPropertyChanged("SecondaryExpirationYear")
            End Set
        End Property

        ''' <summary>
        ''' Like PrimaryCreditCardTypeID, this number is independent of the SecondaryCreditCardType
        ''' reference, so a caller who changes one must update the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryCreditCardTypeID() As Integer
            Get
                Return Me._SecondaryCreditCardTypeID
            End Get
            Set(ByVal value As Integer)
                Me._SecondaryCreditCardTypeID = value
                Me.OnPropertyChanged("SecondaryCreditCardTypeID")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryBillingName() As String
            Get
                Return Me._SecondaryBillingName
            End Get
            Set(ByVal value As String)
                Me._SecondaryBillingName = value
                Me.OnPropertyChanged("SecondaryBillingName")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryBillingAddress() As String
            Get
                Return Me._SecondaryBillingAddress
            End Get
            Set(ByVal value As String)
                Me._SecondaryBillingAddress = value
                Me.OnPropertyChanged("SecondaryBillingAddress")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryBillingCity() As String
            Get
                Return Me._SecondaryBillingCity
            End Get
            Set(ByVal value As String)
                Me._SecondaryBillingCity = value
                Me.OnPropertyChanged("SecondaryBillingCity")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryBillingState() As String
            Get
                Return Me._SecondaryBillingState
            End Get
            Set(ByVal value As String)
                Me._SecondaryBillingState = value
                Me.OnPropertyChanged("SecondaryBillingState")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryBillingZip() As String
            Get
                Return Me._SecondaryBillingZip
            End Get
            Set(ByVal value As String)
                Me._SecondaryBillingZip = value
                Me.OnPropertyChanged("SecondaryBillingZip")
            End Set
        End Property

        ''' <summary>
        ''' This is the last of the secondary billing properties; the bank-account group follows
        ''' with the same setter shape.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryBillingCountry() As String
            Get
                Return Me._SecondaryBillingCountry
            End Get
            Set(ByVal value As String)
                Me._SecondaryBillingCountry = value
                Me.OnPropertyChanged("SecondaryBillingCountry")
            End Set
        End Property

        ''' <summary>
        ''' The account and routing numbers are kept as strings rather than numbers, so leading
        ''' zeros survive and any characters are accepted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankAccountNumber() As String
            Get
                Return Me._BankAccountNumber
            End Get
            Set(ByVal value As String)
                Me._BankAccountNumber = value
                Me.OnPropertyChanged("BankAccountNumber")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankRoutingNumber() As String
            Get
                Return Me._BankRoutingNumber
            End Get
            Set(ByVal value As String)
                Me._BankRoutingNumber = value
                Me.OnPropertyChanged("BankRoutingNumber")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankNameOnAccount() As String
            Get
                Return Me._BankNameOnAccount
            End Get
            Set(ByVal value As String)
                Me._BankNameOnAccount = value
                Me.OnPropertyChanged("BankNameOnAccount")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankAccountAddress() As String
            Get
                Return Me._BankAccountAddress
            End Get
            Set(ByVal value As String)
                Me._BankAccountAddress = value
                Me.OnPropertyChanged("BankAccountAddress")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankAccountCity() As String
            Get
                Return Me._BankAccountCity
            End Get
            Set(ByVal value As String)
                Me._BankAccountCity = value
                Me.OnPropertyChanged("BankAccountCity")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankAccountState() As String
            Get
                Return Me._BankAccountState
            End Get
            Set(ByVal value As String)
                Me._BankAccountState = value
                Me.OnPropertyChanged("BankAccountState")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankAccountZip() As String
            Get
                Return Me._BankAccountZip
            End Get
            Set(ByVal value As String)
                Me._BankAccountZip = value
                Me.OnPropertyChanged("BankAccountZip")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property BankAccountCountry() As String
            Get
                Return Me._BankAccountCountry
            End Get
            Set(ByVal value As String)
                Me._BankAccountCountry = value
                Me.OnPropertyChanged("BankAccountCountry")
            End Set
        End Property

        ''' <summary>
        ''' The licence number is stored and announced like every other string, with no
        ''' transformation on get or set.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DriversLicenseNumber() As String
            Get
                Return Me._DriversLicenseNumber
            End Get
            Set(ByVal value As String)
                Me._DriversLicenseNumber = value
                Me.OnPropertyChanged("DriversLicenseNumber")
            End Set
        End Property

        ''' <summary>
        ''' The property name and the string passed to OnPropertyChanged must stay identical letter
        ''' for letter, including the spelling used here, because listeners match on that text.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositNameOnAcount() As String
            Get
                Return Me._DepositNameOnAcount
            End Get
            Set(ByVal value As String)
                Me._DepositNameOnAcount = value
                Me.OnPropertyChanged("DepositNameOnAcount")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositAccountNumber() As String
            Get
                Return Me._DepositAccountNumber
            End Get
            Set(ByVal value As String)
                Me._DepositAccountNumber = value
                Me.OnPropertyChanged("DepositAccountNumber")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositRoutingNumber() As String
            Get
                Return Me._DepositRoutingNumber
            End Get
            Set(ByVal value As String)
                Me._DepositRoutingNumber = value
                Me.OnPropertyChanged("DepositRoutingNumber")
            End Set
        End Property

        ''' <summary>
        ''' Iban and SwiftCode are plain strings. The class applies no checksum, length or character
        ''' test to either.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Iban() As String
            Get
                Return Me._Iban
            End Get
            Set(ByVal value As String)
                Me._Iban = value
                Me.OnPropertyChanged("Iban")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SwiftCode() As String
            Get
                Return Me._SwiftCode
            End Get
            Set(ByVal value As String)
                Me._SwiftCode = value
                Me.OnPropertyChanged("SwiftCode")
            End Set
        End Property

        ''' <summary>
        ''' The deposit bank's name and address fields follow the same unvalidated string pattern as
        ''' the bank-account group above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositBankName() As String
            Get
                Return Me._DepositBankName
            End Get
            Set(ByVal value As String)
                Me._DepositBankName = value
                Me.OnPropertyChanged("DepositBankName")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositBankAddress() As String
            Get
                Return Me._DepositBankAddress
            End Get
            Set(ByVal value As String)
                Me._DepositBankAddress = value
                Me.OnPropertyChanged("DepositBankAddress")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositBankCity() As String
            Get
                Return Me._DepositBankCity
            End Get
            Set(ByVal value As String)
                Me._DepositBankCity = value
                Me.OnPropertyChanged("DepositBankCity")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositBankState() As String
            Get
                Return Me._DepositBankState
            End Get
            Set(ByVal value As String)
                Me._DepositBankState = value
                Me.OnPropertyChanged("DepositBankState")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositBankZip() As String
            Get
                Return Me._DepositBankZip
            End Get
            Set(ByVal value As String)
                Me._DepositBankZip = value
                Me.OnPropertyChanged("DepositBankZip")
            End Set
        End Property

        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property DepositBankCountry() As String
            Get
                Return Me._DepositBankCountry
            End Get
            Set(ByVal value As String)
                Me._DepositBankCountry = value
                Me.OnPropertyChanged("DepositBankCountry")
            End Set
        End Property

        ''' <summary>
        ''' Setting this reference raises PropertyChanged just as the scalar setters do, but
        ''' CustomerID keeps its old value. A caller who links a different customer has to update
        ''' both.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Customer() As Customer
            Get
                Return Me._Customer
            End Get
            Set(ByVal value As Customer)
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property

        ''' <summary>
        ''' This reference can name a different card type from PrimaryCreditCardTypeID, because the
        ''' class never reconciles the two.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property PrimaryCreditCardType() As CreditCardType
            Get
                Return Me._PrimaryCreditCardType
            End Get
            Set(ByVal value As CreditCardType)
                Me._PrimaryCreditCardType = value
                Me.OnPropertyChanged("PrimaryCreditCardType")
            End Set
        End Property

        ''' <summary>
        ''' This setter is the same as PrimaryCreditCardType's but affects only the secondary
        ''' reference and its own notification name.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SecondaryCreditCardType() As CreditCardType
            Get
                Return Me._SecondaryCreditCardType
            End Get
            Set(ByVal value As CreditCardType)
                Me._SecondaryCreditCardType = value
                Me.OnPropertyChanged("SecondaryCreditCardType")
            End Set
        End Property

        ''' <summary>
        ''' Every setter in CustomerAccount reports its changes through this one method. Because it
        ''' is Protected Overridable, a subclass can override it to add work, but the override must
        ''' call the base version or PropertyChanged will no longer be raised.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' A new PropertyChangedEventArgs is created on each call, carrying the name the setter
            ' passed in. The brackets around property escape a VB keyword so it can be used as a
            ' parameter name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub
    End Class

    ''' <summary>
    ''' This class maps to the SubscriptionStatuses entity set and uses SubscriptionStatusID as its
    ''' key. A status with ID 2 is therefore addressed as SubscriptionStatuses(2).
    ''' </summary>
    <EntitySetAttribute("SubscriptionStatuses"),
     DataServiceKeyAttribute("SubscriptionStatusID")>
    Public Class SubscriptionStatus
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The ID starts at 0 and the description starts at Nothing until they are assigned.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SubscriptionStatusID As Integer
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _SubscriptionStatusDescription As String

        ''' <summary>
        ''' This event is separate from CustomerAccount's, since the two classes share no base type.
        ''' Each class raises only its own event.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Sets only the key and leaves SubscriptionStatusDescription at Nothing. For example,
        ''' CreateSubscriptionStatus(2) returns an instance whose ID is 2 and whose description is
        ''' Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateSubscriptionStatus(ByVal subscriptionStatusID As Integer) As SubscriptionStatus
            Dim subscriptionStatus As SubscriptionStatus = New SubscriptionStatus()
            subscriptionStatus.SubscriptionStatusID = subscriptionStatusID
            Return subscriptionStatus
        End Function

        ''' <summary>
        ''' This key property builds the status's address in the SubscriptionStatuses set; the
        ''' setter follows the same store-then-notify order used throughout.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SubscriptionStatusID() As Integer
            Get
                Return Me._SubscriptionStatusID
            End Get
            Set(ByVal value As Integer)
                Me._SubscriptionStatusID = value
                Me.OnPropertyChanged("SubscriptionStatusID")
            End Set
        End Property

        ''' <summary>
        ''' The description string accepts Nothing or an empty value. Assigning it raises
        ''' PropertyChanged even when the text is unchanged.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property SubscriptionStatusDescription() As String
            Get
                Return Me._SubscriptionStatusDescription
            End Get
            Set(ByVal value As String)
                Me._SubscriptionStatusDescription = value
                Me.OnPropertyChanged("SubscriptionStatusDescription")
            End Set
        End Property

        ''' <summary>
        ''' This is the same notification method as CustomerAccount's and the only place this class
        ''' raises PropertyChanged. An override must call the base version to keep listeners
        ''' informed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub
    End Class
End Namespace
