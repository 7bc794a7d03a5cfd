' Client-side entity for the "Customers" set of an OData service. It holds a customer's scalar
' fields and references to related entities, and is keyed by CustomerID. Every public property
' follows one pattern: a private backing field is read by the getter, and the setter stores the
' value and then calls OnPropertyChanged with the property's own name. That single notification
' path is how a DataServiceCollection or a data-bound view learns about edits, so changes have to
' go through the setters rather than the fields. CreateCustomer fills the non-nullable fields in
' one call; strings, nullable values and single-entity references start as Nothing, while
' SocialNetworks starts as an empty, untracked collection.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Data.Services.Client
Imports System.Data.Services.Common

Namespace SytarelOdata
    
    ''' <summary>
    ''' EntitySetAttribute names the set that a tracking DataServiceCollection uses when it adds a
    ''' new Customer to its context. DataServiceKeyAttribute makes CustomerID the identity the
    ''' client uses to build the entity's address and to match service responses to instances it
    ''' already tracks. Two Customer objects with the same CustomerID therefore stand for the same
    ''' row on the service. Removing or renaming either attribute changes how the client addresses
    ''' and tracks this type, not just how the class looks.
    ''' </summary>
    <EntitySetAttribute("Customers")>  _
    <DataServiceKeyAttribute("CustomerID")>  _
    Public Class Customer
        Inherits Object
        Implements INotifyPropertyChanged
        
        '''<summary>
        '''Create a new Customer object.
        '''</summary>
        '''<param name="customerID">Initial value of the CustomerID property.</param>
        '''<param name="customerTypeID">Initial value of the CustomerTypeID property.</param>
        '''<param name="customerStatusID">Initial value of the CustomerStatusID property.</param>
        '''<param name="rankID">Initial value of the RankID property.</param>
        '''<param name="defaultWarehouseID">Initial value of the DefaultWarehouseID property.</param>
        '''<param name="payableTypeID">Initial value of the PayableTypeID property.</param>
        '''<param name="checkThreshold">Initial value of the CheckThreshold property.</param>
        '''<param name="languageID">Initial value of the LanguageID property.</param>
        '''<param name="isSalesTaxExempt">Initial value of the IsSalesTaxExempt property.</param>
        '''<param name="useBinaryHoldingTank">Initial value of the UseBinaryHoldingTank property.</param>
        '''<param name="isInBinaryHoldingTank">Initial value of the IsInBinaryHoldingTank property.</param>
        '''<param name="createdDate">Initial value of the CreatedDate property.</param>
        '''<param name="modifiedDate">Initial value of the ModifiedDate property.</param>
        '''<param name="canLogin">Initial value of the CanLogin property.</param>
        '''<param name="binaryPlacementTypeID">Initial value of the BinaryPlacementTypeID property.</param>
        '''<param name="isEmailSubscribed">Initial value of the IsEmailSubscribed property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCustomer(ByVal customerID As Integer, ByVal customerTypeID As Integer, ByVal customerStatusID As Integer, ByVal rankID As Integer, ByVal defaultWarehouseID As Integer, ByVal payableTypeID As Integer, ByVal checkThreshold As Decimal, ByVal languageID As Integer, ByVal isSalesTaxExempt As Boolean, ByVal useBinaryHoldingTank As Boolean, ByVal isInBinaryHoldingTank As Boolean, ByVal createdDate As Date, ByVal modifiedDate As Date, ByVal canLogin As Boolean, ByVal binaryPlacementTypeID As Integer, ByVal isEmailSubscribed As Boolean) As Customer
            ' Builds the object with the implicit parameterless constructor, then assigns through
            ' the public setters in parameter order. Each setter calls OnPropertyChanged, but
            ' nothing can have subscribed to a brand-new instance yet. PropertyChangedEvent is
            ' therefore Nothing, and none of the sixteen assignments raises an event. Example:
            ' CreateCustomer(7, 1, 1, 0, 1, 0, 0D, 0, False, False, False, d, d, True, 0, False)
            ' returns a Customer whose CustomerID is 7 and whose FirstName, Email, EnrollerID and
            ' Rank are all still Nothing.
            Dim newCustomer As Customer = New Customer
            ' The key goes in first, like every other field here; the order does not matter
            ' because no listener exists yet. For a customer that already exists on the service,
            ' this value has to equal the stored ID, or later updates are addressed to a different
            ' row.
            newCustomer.CustomerID = customerID
            ' Only the ID values are filled. The matching navigation properties (CustomerType,
            ' CustomerStatus, Rank) stay Nothing, and nothing in this class derives either side of
            ' a pair from the other.
            newCustomer.CustomerTypeID = customerTypeID
            newCustomer.CustomerStatusID = customerStatusID
            newCustomer.RankID = rankID
            newCustomer.DefaultWarehouseID = defaultWarehouseID
            newCustomer.PayableTypeID = payableTypeID
            ' CheckThreshold is Decimal, so digits such as 25.10 are kept exactly rather than
            ' rounded to the nearest binary fraction. Under Option Strict On, a caller holding a
            ' Double has to convert it explicitly before passing it.
            newCustomer.CheckThreshold = checkThreshold
            newCustomer.LanguageID = languageID
            newCustomer.IsSalesTaxExempt = isSalesTaxExempt
            ' The two holding-tank flags are separate parameters and are stored as given. The
            ' class does not check that IsInBinaryHoldingTank = True comes with
            ' UseBinaryHoldingTank = True.
            newCustomer.UseBinaryHoldingTank = useBinaryHoldingTank
            newCustomer.IsInBinaryHoldingTank = isInBinaryHoldingTank
            ' CreatedDate and ModifiedDate are non-nullable Date values. An object made with New
            ' instead of this factory would leave them at Date's default of 1 January 0001 at
            ' midnight until a caller sets them.
            newCustomer.CreatedDate = createdDate
            newCustomer.ModifiedDate = modifiedDate
            newCustomer.CanLogin = canLogin
            newCustomer.BinaryPlacementTypeID = binaryPlacementTypeID
            newCustomer.IsEmailSubscribed = isEmailSubscribed
            ' The result is not attached to any context. It only reaches the service after the
            ' caller adds it to a context or to a tracking collection and saves.
            Return newCustomer
        End Function
        
        ''' <summary>
        ''' Key property. The setter has no guard, so the key can be changed after the entity is
        ''' tracked, and the change raises PropertyChanged like any other field.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerID As Integer
            Get
                Return Me._CustomerID
            End Get
            Set
                ' The value is stored before the notification because handlers usually read the
                ' property back during PropertyChanged and must see the new value. There is no
                ' equality check: assigning the current value again still raises the event, and a
                ' listener that marks the entity as modified will do so although nothing differs.
                Me._CustomerID = value
                ' The string literal has to match the property name exactly. If the property is
                ' renamed and this text is not, listeners keyed on the new name never hear about
                ' changes. The same holds for every setter below.
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        ''' <summary>
        ''' Backing field. Writing it directly, from inside this class or a subclass, would change
        ''' the value without raising PropertyChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        ''' <summary>
        ''' String properties accept Nothing, empty text and any length alike, with no trimming or
        ''' validation. Whatever limits apply are enforced elsewhere, if at all.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FirstName As String
            Get
                Return Me._FirstName
            End Get
            Set
                Me._FirstName = value
                Me.OnPropertyChanged("FirstName")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FirstName As String
        
        ''' <summary>
        ''' Optional by construction: it is Nothing until set, and CreateCustomer never touches it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MiddleName As String
            Get
                Return Me._MiddleName
            End Get
            Set
                Me._MiddleName = value
                Me.OnPropertyChanged("MiddleName")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MiddleName As String
        
        ''' <summary>
        ''' Nothing in this class combines FirstName, MiddleName, LastName and NameSuffix into a
        ''' display name. Code that formats a name has to cope with any of the four being Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LastName As String
            Get
                Return Me._LastName
            End Get
            Set
                Me._LastName = value
                Me.OnPropertyChanged("LastName")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LastName As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property NameSuffix As String
            Get
                Return Me._NameSuffix
            End Get
            Set
                Me._NameSuffix = value
                Me.OnPropertyChanged("NameSuffix")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _NameSuffix As String
        
        ''' <summary>
        ''' Company is independent of the person-name fields; the class requires neither to be
        ''' filled.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Company As String
            Get
                Return Me._Company
            End Get
            Set
                Me._Company = value
                Me.OnPropertyChanged("Company")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Company As String
        
        ''' <summary>
        ''' The ID is paired with the CustomerType navigation property further down. Setting this ID
        ''' does not clear or reload CustomerType, so after CustomerTypeID = 3 the referenced
        ''' CustomerType object can still describe the previous type until the entity is fetched
        ''' again.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerTypeID As Integer
            Get
                Return Me._CustomerTypeID
            End Get
            Set
                Me._CustomerTypeID = value
                Me.OnPropertyChanged("CustomerTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerTypeID As Integer
        
        ''' <summary>
        ''' CustomerStatusID has the same pairing rule with CustomerStatus: the two are stored and
        ''' notified separately.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerStatusID As Integer
            Get
                Return Me._CustomerStatusID
            End Get
            Set
                Me._CustomerStatusID = value
                Me.OnPropertyChanged("CustomerStatusID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerStatusID As Integer
        
        ''' <summary>
        ''' Email is free text with no format check. Whether the customer wants mail is recorded
        ''' separately in IsEmailSubscribed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Email As String
            Get
                Return Me._Email
            End Get
            Set
                Me._Email = value
                Me.OnPropertyChanged("Email")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Email As String
        
        ''' <summary>
        ''' Phone, Phone2, MobilePhone and Fax are plain strings. Separators, country prefixes and
        ''' spacing are kept exactly as assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Phone As String
            Get
                Return Me._Phone
            End Get
            Set
                Me._Phone = value
                Me.OnPropertyChanged("Phone")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Phone As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Phone2 As String
            Get
                Return Me._Phone2
            End Get
            Set
                Me._Phone2 = value
                Me.OnPropertyChanged("Phone2")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Phone2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MobilePhone As String
            Get
                Return Me._MobilePhone
            End Get
            Set
                Me._MobilePhone = value
                Me.OnPropertyChanged("MobilePhone")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MobilePhone As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Fax As String
            Get
                Return Me._Fax
            End Get
            Set
                Me._Fax = value
                Me.OnPropertyChanged("Fax")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Fax As String
        
        ''' <summary>
        ''' This is the first of three parallel address blocks, Main, Mail and Other. Each block has
        ''' three address lines plus city, state, zip, country and county. The blocks are
        ''' independent: nothing copies Main into Mail when Mail is empty, so any fallback between
        ''' them has to be done by the caller.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainAddress1 As String
            Get
                Return Me._MainAddress1
            End Get
            Set
                Me._MainAddress1 = value
                Me.OnPropertyChanged("MainAddress1")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainAddress1 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainAddress2 As String
            Get
                Return Me._MainAddress2
            End Get
            Set
                Me._MainAddress2 = value
                Me.OnPropertyChanged("MainAddress2")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainAddress2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainAddress3 As String
            Get
                Return Me._MainAddress3
            End Get
            Set
                Me._MainAddress3 = value
                Me.OnPropertyChanged("MainAddress3")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainAddress3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainCity As String
            Get
                Return Me._MainCity
            End Get
            Set
                Me._MainCity = value
                Me.OnPropertyChanged("MainCity")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainCity As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainState As String
            Get
                Return Me._MainState
            End Get
            Set
                Me._MainState = value
                Me.OnPropertyChanged("MainState")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainState As String
        
        ''' <summary>
        ''' The postal code is a String, which keeps leading zeros and letters. "02134" stays five
        ''' characters, where an Integer would turn it into 2134.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainZip As String
            Get
                Return Me._MainZip
            End Get
            Set
                Me._MainZip = value
                Me.OnPropertyChanged("MainZip")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainZip As String
        
        ''' <summary>
        ''' Country and county are stored as given, with no lookup or normalisation. A two-letter
        ''' code and a full country name are equally accepted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainCountry As String
            Get
                Return Me._MainCountry
            End Get
            Set
                Me._MainCountry = value
                Me.OnPropertyChanged("MainCountry")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainCountry As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MainCounty As String
            Get
                Return Me._MainCounty
            End Get
            Set
                Me._MainCounty = value
                Me.OnPropertyChanged("MainCounty")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MainCounty As String
        
        ''' <summary>
        ''' The mailing block has the same nine-field shape as Main, with its own backing fields and
        ''' notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailAddress1 As String
            Get
                Return Me._MailAddress1
            End Get
            Set
                Me._MailAddress1 = value
                Me.OnPropertyChanged("MailAddress1")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailAddress1 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailAddress2 As String
            Get
                Return Me._MailAddress2
            End Get
            Set
                Me._MailAddress2 = value
                Me.OnPropertyChanged("MailAddress2")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailAddress2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailAddress3 As String
            Get
                Return Me._MailAddress3
            End Get
            Set
                Me._MailAddress3 = value
                Me.OnPropertyChanged("MailAddress3")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailAddress3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailCity As String
            Get
                Return Me._MailCity
            End Get
            Set
                Me._MailCity = value
                Me.OnPropertyChanged("MailCity")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailCity As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailState As String
            Get
                Return Me._MailState
            End Get
            Set
                Me._MailState = value
                Me.OnPropertyChanged("MailState")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailState As String
        
        ''' <summary>
        ''' Like MainZip, this is kept as text so non-numeric and zero-led codes survive a round
        ''' trip.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailZip As String
            Get
                Return Me._MailZip
            End Get
            Set
                Me._MailZip = value
                Me.OnPropertyChanged("MailZip")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailZip As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailCountry As String
            Get
                Return Me._MailCountry
            End Get
            Set
                Me._MailCountry = value
                Me.OnPropertyChanged("MailCountry")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailCountry As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailCounty As String
            Get
                Return Me._MailCounty
            End Get
            Set
                Me._MailCounty = value
                Me.OnPropertyChanged("MailCounty")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailCounty As String
        
        ''' <summary>
        ''' The third address block has the same shape and rules as the Main and Mail blocks.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherAddress1 As String
            Get
                Return Me._OtherAddress1
            End Get
            Set
                Me._OtherAddress1 = value
                Me.OnPropertyChanged("OtherAddress1")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherAddress1 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherAddress2 As String
            Get
                Return Me._OtherAddress2
            End Get
            Set
                Me._OtherAddress2 = value
                Me.OnPropertyChanged("OtherAddress2")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherAddress2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherAddress3 As String
            Get
                Return Me._OtherAddress3
            End Get
            Set
                Me._OtherAddress3 = value
                Me.OnPropertyChanged("OtherAddress3")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherAddress3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCity As String
            Get
                Return Me._OtherCity
            End Get
            Set
                Me._OtherCity = value
                Me.OnPropertyChanged("OtherCity")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCity As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherState As String
            Get
                Return Me._OtherState
            End Get
            Set
                Me._OtherState = value
                Me.OnPropertyChanged("OtherState")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherState As String
        
        ''' <summary>
        ''' OtherZip follows the same text rule as the other two zip fields.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherZip As String
            Get
                Return Me._OtherZip
            End Get
            Set
                Me._OtherZip = value
                Me.OnPropertyChanged("OtherZip")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherZip As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCountry As String
            Get
                Return Me._OtherCountry
            End Get
            Set
                Me._OtherCountry = value
                Me.OnPropertyChanged("OtherCountry")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCountry As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCounty As String
            Get
                Return Me._OtherCounty
            End Get
            Set
                Me._OtherCounty = value
                Me.OnPropertyChanged("OtherCounty")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCounty As String
        
        ''' <summary>
        ''' LoginName and CanLogin are independent properties: setting one never touches the other.
        ''' A customer can therefore carry a login name while CanLogin is False.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LoginName As String
            Get
                Return Me._LoginName
            End Get
            Set
                Me._LoginName = value
                Me.OnPropertyChanged("LoginName")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LoginName As String
        
        ''' <summary>
        ''' RankID is a non-nullable Integer, so every customer carries one, and it is 0 when
        ''' nothing was assigned. Compare EnrollerID and SponsorID, which can be Nothing. Changing
        ''' RankID does not update the Rank navigation property.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RankID As Integer
            Get
                Return Me._RankID
            End Get
            Set
                Me._RankID = value
                Me.OnPropertyChanged("RankID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RankID As Integer
        
        ''' <summary>
        ''' Nullable(Of Integer). Nothing means no enroller, which is distinct from an ID of 0.
        ''' Reading .Value while it is Nothing throws InvalidOperationException, so callers test
        ''' HasValue first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EnrollerID As Global.System.Nullable(Of Integer)
            Get
                Return Me._EnrollerID
            End Get
            Set
                Me._EnrollerID = value
                Me.OnPropertyChanged("EnrollerID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EnrollerID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' SponsorID is paired with the Sponsor navigation property but not synchronised with it.
        ''' Setting SponsorID = 12 leaves Sponsor pointing to whatever Customer it referenced
        ''' before.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SponsorID As Global.System.Nullable(Of Integer)
            Get
                Return Me._SponsorID
            End Get
            Set
                Me._SponsorID = value
                Me.OnPropertyChanged("SponsorID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SponsorID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' BirthDate is Nothing when unknown, so age or anniversary arithmetic must handle a
        ''' missing value before using .Value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BirthDate As Global.System.Nullable(Of Date)
            Get
                Return Me._BirthDate
            End Get
            Set
                Me._BirthDate = value
                Me.OnPropertyChanged("BirthDate")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BirthDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' CurrencyCode is plain text with no check against any list of currencies; an empty string
        ''' and Nothing are both accepted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencyCode As String
            Get
                Return Me._CurrencyCode
            End Get
            Set
                Me._CurrencyCode = value
                Me.OnPropertyChanged("CurrencyCode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyCode As String
        
        ''' <summary>
        ''' PayableToName is independent of the name fields above and is not filled from them when
        ''' empty.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PayableToName As String
            Get
                Return Me._PayableToName
            End Get
            Set
                Me._PayableToName = value
                Me.OnPropertyChanged("PayableToName")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PayableToName As String
        
        ''' <summary>
        ''' DefaultWarehouseID is a required Integer, set by CreateCustomer, and has no navigation
        ''' property in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property DefaultWarehouseID As Integer
            Get
                Return Me._DefaultWarehouseID
            End Get
            Set
                Me._DefaultWarehouseID = value
                Me.OnPropertyChanged("DefaultWarehouseID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _DefaultWarehouseID As Integer
        
        ''' <summary>
        ''' PayableTypeID is stored as a raw Integer. This class defines no meaning for its values
        ''' and does not relate it to CheckThreshold.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PayableTypeID As Integer
            Get
                Return Me._PayableTypeID
            End Get
            Set
                Me._PayableTypeID = value
                Me.OnPropertyChanged("PayableTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PayableTypeID As Integer
        
        ''' <summary>
        ''' This is the Decimal stored by the factory's checkThreshold parameter. It is never
        ''' compared with anything inside this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CheckThreshold As Decimal
            Get
                Return Me._CheckThreshold
            End Get
            Set
                Me._CheckThreshold = value
                Me.OnPropertyChanged("CheckThreshold")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CheckThreshold As Decimal
        
        ''' <summary>
        ''' LanguageID is a required Integer with no range check; 0 is stored like any other value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LanguageID As Integer
            Get
                Return Me._LanguageID
            End Get
            Set
                Me._LanguageID = value
                Me.OnPropertyChanged("LanguageID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LanguageID As Integer
        
        ''' <summary>
        ''' Gender is a free string rather than a fixed set of values, so any text, including
        ''' Nothing, is stored unchanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Gender As String
            Get
                Return Me._Gender
            End Get
            Set
                Me._Gender = value
                Me.OnPropertyChanged("Gender")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Gender As String
        
        ''' <summary>
        ''' SalesTaxCode and IsSalesTaxExempt are kept apart: setting the exempt flag does not clear
        ''' the code, and a code does not clear the flag.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SalesTaxCode As String
            Get
                Return Me._SalesTaxCode
            End Get
            Set
                Me._SalesTaxCode = value
                Me.OnPropertyChanged("SalesTaxCode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SalesTaxCode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsSalesTaxExempt As Boolean
            Get
                Return Me._IsSalesTaxExempt
            End Get
            Set
                Me._IsSalesTaxExempt = value
                Me.OnPropertyChanged("IsSalesTaxExempt")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsSalesTaxExempt As Boolean
        
        ''' <summary>
        ''' The two holding-tank Booleans are set and notified independently. No rule here ties the
        ''' second flag to the first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property UseBinaryHoldingTank As Boolean
            Get
                Return Me._UseBinaryHoldingTank
            End Get
            Set
                Me._UseBinaryHoldingTank = value
                Me.OnPropertyChanged("UseBinaryHoldingTank")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _UseBinaryHoldingTank As Boolean
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsInBinaryHoldingTank As Boolean
            Get
                Return Me._IsInBinaryHoldingTank
            End Get
            Set
                Me._IsInBinaryHoldingTank = value
                Me.OnPropertyChanged("IsInBinaryHoldingTank")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsInBinaryHoldingTank As Boolean
        
        ''' <summary>
        ''' Field1 through Field15 are fifteen general-purpose String slots with identical
        ''' behaviour. What each one holds is decided outside this class, and all start as Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field1 As String
            Get
                Return Me._Field1
            End Get
            Set
                Me._Field1 = value
                Me.OnPropertyChanged("Field1")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field1 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field2 As String
            Get
                Return Me._Field2
            End Get
            Set
                Me._Field2 = value
                Me.OnPropertyChanged("Field2")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field3 As String
            Get
                Return Me._Field3
            End Get
            Set
                Me._Field3 = value
                Me.OnPropertyChanged("Field3")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field4 As String
            Get
                Return Me._Field4
            End Get
            Set
                Me._Field4 = value
                Me.OnPropertyChanged("Field4")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field4 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field5 As String
            Get
                Return Me._Field5
            End Get
            Set
                Me._Field5 = value
                Me.OnPropertyChanged("Field5")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field5 As String
        
        ''' <summary>
        ''' The pattern is unchanged for the remaining slots: store, then notify with the slot's own
        ''' name.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field6 As String
            Get
                Return Me._Field6
            End Get
            Set
                Me._Field6 = value
                Me.OnPropertyChanged("Field6")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field6 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field7 As String
            Get
                Return Me._Field7
            End Get
            Set
                Me._Field7 = value
                Me.OnPropertyChanged("Field7")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field7 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field8 As String
            Get
                Return Me._Field8
            End Get
            Set
                Me._Field8 = value
                Me.OnPropertyChanged("Field8")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field8 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field9 As String
            Get
                Return Me._Field9
            End Get
            Set
                Me._Field9 = value
                Me.OnPropertyChanged("Field9")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field9 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field10 As String
            Get
                Return Me._Field10
            End Get
            Set
                Me._Field10 = value
                Me.OnPropertyChanged("Field10")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field10 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field11 As String
            Get
                Return Me._Field11
            End Get
            Set
                Me._Field11 = value
                Me.OnPropertyChanged("Field11")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field11 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field12 As String
            Get
                Return Me._Field12
            End Get
            Set
                Me._Field12 = value
                Me.OnPropertyChanged("Field12")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field12 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field13 As String
            Get
                Return Me._Field13
            End Get
            Set
                Me._Field13 = value
                Me.OnPropertyChanged("Field13")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field13 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field14 As String
            Get
                Return Me._Field14
            End Get
            Set
                Me._Field14 = value
                Me.OnPropertyChanged("Field14")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field14 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field15 As String
            Get
                Return Me._Field15
            End Get
            Set
                Me._Field15 = value
                Me.OnPropertyChanged("Field15")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field15 As String
        
        ''' <summary>
        ''' Date1 through Date5 are five nullable Date slots that mirror the string Field slots.
        ''' Each stays Nothing until assigned, so readers should test HasValue.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Date1 As Global.System.Nullable(Of Date)
            Get
                Return Me._Date1
            End Get
            Set
                Me._Date1 = value
                Me.OnPropertyChanged("Date1")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Date1 As Global.System.Nullable(Of Date)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Date2 As Global.System.Nullable(Of Date)
            Get
                Return Me._Date2
            End Get
            Set
                Me._Date2 = value
                Me.OnPropertyChanged("Date2")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Date2 As Global.System.Nullable(Of Date)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Date3 As Global.System.Nullable(Of Date)
            Get
                Return Me._Date3
            End Get
            Set
                Me._Date3 = value
                Me.OnPropertyChanged("Date3")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Date3 As Global.System.Nullable(Of Date)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Date4 As Global.System.Nullable(Of Date)
            Get
                Return Me._Date4
            End Get
            Set
                Me._Date4 = value
                Me.OnPropertyChanged("Date4")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Date4 As Global.System.Nullable(Of Date)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Date5 As Global.System.Nullable(Of Date)
            Get
                Return Me._Date5
            End Get
            Set
                Me._Date5 = value
                Me.OnPropertyChanged("Date5")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Date5 As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' CreatedDate is non-nullable, which is why CreateCustomer takes it as a parameter. It is
        ''' stored as given, with no time-zone conversion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CreatedDate As Date
            Get
                Return Me._CreatedDate
            End Get
            Set
                Me._CreatedDate = value
                Me.OnPropertyChanged("CreatedDate")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CreatedDate As Date
        
        ''' <summary>
        ''' ModifiedDate is not refreshed when other setters run. If it should change together with
        ''' an edit, the caller has to assign it, and that assignment raises its own
        ''' PropertyChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModifiedDate As Date
            Get
                Return Me._ModifiedDate
            End Get
            Set
                Me._ModifiedDate = value
                Me.OnPropertyChanged("ModifiedDate")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModifiedDate As Date
        
        ''' <summary>
        ''' Notes is unbounded text here; any length limit belongs to the service.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Notes As String
            Get
                Return Me._Notes
            End Get
            Set
                Me._Notes = value
                Me.OnPropertyChanged("Notes")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Notes As String
        
        ''' <summary>
        ''' CreatedBy and ModifiedBy are plain strings that this class never fills in by itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CreatedBy As String
            Get
                Return Me._CreatedBy
            End Get
            Set
                Me._CreatedBy = value
                Me.OnPropertyChanged("CreatedBy")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CreatedBy As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModifiedBy As String
            Get
                Return Me._ModifiedBy
            End Get
            Set
                Me._ModifiedBy = value
                Me.OnPropertyChanged("ModifiedBy")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModifiedBy As String
        
        ''' <summary>
        ''' CanLogin is required by CreateCustomer and defaults to False on an instance made with
        ''' New.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CanLogin As Boolean
            Get
                Return Me._CanLogin
            End Get
            Set
                Me._CanLogin = value
                Me.OnPropertyChanged("CanLogin")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CanLogin As Boolean
        
        ''' <summary>
        ''' BinaryPlacementTypeID is a required Integer stored without interpretation or range
        ''' check.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BinaryPlacementTypeID As Integer
            Get
                Return Me._BinaryPlacementTypeID
            End Get
            Set
                Me._BinaryPlacementTypeID = value
                Me.OnPropertyChanged("BinaryPlacementTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BinaryPlacementTypeID As Integer
        
        ''' <summary>
        ''' VatRegistration is free text with no format validation.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property VatRegistration As String
            Get
                Return Me._VatRegistration
            End Get
            Set
                Me._VatRegistration = value
                Me.OnPropertyChanged("VatRegistration")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _VatRegistration As String
        
        ''' <summary>
        ''' IsEmailSubscribed and EmailSubscribeIP are separate properties. Turning the flag on does
        ''' not record an address, and clearing it does not erase one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsEmailSubscribed As Boolean
            Get
                Return Me._IsEmailSubscribed
            End Get
            Set
                Me._IsEmailSubscribed = value
                Me.OnPropertyChanged("IsEmailSubscribed")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsEmailSubscribed As Boolean
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EmailSubscribeIP As String
            Get
                Return Me._EmailSubscribeIP
            End Get
            Set
                Me._EmailSubscribeIP = value
                Me.OnPropertyChanged("EmailSubscribeIP")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EmailSubscribeIP As String
        
        ''' <summary>
        ''' Rank holds a Rank entity object, not an ID. It is Nothing unless the query expanded it
        ''' or the caller assigned it, and assigning it does not change RankID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Rank As Rank
            Get
                Return Me._Rank
            End Get
            Set
                Me._Rank = value
                Me.OnPropertyChanged("Rank")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Rank As Rank
        
        ''' <summary>
        ''' CustomerType is the navigation side of CustomerTypeID, and it is loaded or assigned
        ''' independently of that ID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerType As CustomerType
            Get
                Return Me._CustomerType
            End Get
            Set
                Me._CustomerType = value
                Me.OnPropertyChanged("CustomerType")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerType As CustomerType
        
        ''' <summary>
        ''' CustomerStatus has the same rule: it is Nothing unless loaded or set, and it is not kept
        ''' in step with CustomerStatusID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerStatus As CustomerStatus
            Get
                Return Me._CustomerStatus
            End Get
            Set
                Me._CustomerStatus = value
                Me.OnPropertyChanged("CustomerStatus")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerStatus As CustomerStatus
        
        ''' <summary>
        ''' Collection-valued navigation property. Replacing the whole collection through this
        ''' setter raises PropertyChanged for "SocialNetworks". Adding or removing items inside the
        ''' collection does not pass through this class's OnPropertyChanged, so listeners on the
        ''' Customer do not see those edits.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SocialNetworks As Global.System.Data.Services.Client.DataServiceCollection(Of CustomerSocialNetwork)
            Get
                Return Me._SocialNetworks
            End Get
            Set
                Me._SocialNetworks = value
                Me.OnPropertyChanged("SocialNetworks")
            End Set
        End Property
        ''' <summary>
        ''' The field starts as an empty DataServiceCollection built with no source items and
        ''' TrackingMode.None. It is therefore never Nothing on a new instance, and Count reads 0.
        ''' Because tracking is off, this collection does not report items added to it to any
        ''' context.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SocialNetworks As Global.System.Data.Services.Client.DataServiceCollection(Of CustomerSocialNetwork) = New Global.System.Data.Services.Client.DataServiceCollection(Of CustomerSocialNetwork)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Self-reference to another Customer. A chain such as customer.Enroller.Enroller can be
        ''' followed only as far as the query loaded it, and each unloaded link is Nothing. The
        ''' property is not kept in step with EnrollerID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Enroller As Customer
            Get
                Return Me._Enroller
            End Get
            Set
                Me._Enroller = value
                Me.OnPropertyChanged("Enroller")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Enroller As Customer
        
        ''' <summary>
        ''' Sponsor is a second self-reference, separate from Enroller. Nothing prevents a cycle
        ''' such as A sponsoring B while B sponsors A, so code that walks Sponsor links should stop
        ''' when it reaches a customer it has already visited.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Sponsor As Customer
            Get
                Return Me._Sponsor
            End Get
            Set
                Me._Sponsor = value
                Me.OnPropertyChanged("Sponsor")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Sponsor As Customer
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged is what lets a DataServiceCollection and data
        ''' binding subscribe to edits. VB keeps this event's handlers in an implicit field named
        ''' PropertyChangedEvent, which OnPropertyChanged reads.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises PropertyChanged when the value for any property on this entity changes.
        '''</summary>
        '''<param name="property">Value identifying the property that was changed.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Overloads Sub OnPropertyChanged(ByVal [property] As String)
            ' Is binds tighter than Not, so the test reads as Not (PropertyChangedEvent Is
            ' Nothing). When no one has subscribed, the field is Nothing and the method returns
            ' without allocating a PropertyChangedEventArgs, which is what happens during
            ' CreateCustomer. The method is Protected Overridable, so a subclass can override it
            ' to intercept every property change in one place. An override that skips the base
            ' call stops all notifications.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, one after another, before the
                ' setter returns. If a handler throws, the exception propagates out of the
                ' property assignment, and the backing field already holds the new value by then.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
End Namespace
