' Defines two client-side entity classes that the WCF Data Services client library maps to the
' OData entity sets BinaryTreePeriodVolumes and CustomerContacts. Each entity is identified by a
' composite key named in its DataServiceKeyAttribute. Every public property wraps a private field:
' its setter stores the value, then calls OnPropertyChanged with the property's own name, which
' raises INotifyPropertyChanged.PropertyChanged when a handler is attached. Each class has a
' shared Create method that fills the key values and any other non-nullable integers, after which
' callers assign the remaining properties directly. The two classes share no state, and
' BinaryNodePeriodVolume reaches other entity types only through its Customer, PeriodVolume and
' Period properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.ComponentModel

Namespace SytarelOdata
    
    ''' <summary>
    ''' Entity of the BinaryTreePeriodVolumes set, keyed by four integers taken together. The client
    ''' library finds the key values by the property names in this list, so renaming TopCustomerID,
    ''' PeriodTypeID, PeriodID or CustomerID without updating it breaks identity tracking and URI
    ''' building. With key values 1, 2, 3 and 4 the entity is addressed as
    ''' BinaryTreePeriodVolumes(TopCustomerID=1,PeriodTypeID=2,PeriodID=3,CustomerID=4).
    ''' </summary>
    <EntitySetAttribute("BinaryTreePeriodVolumes"),  _
     DataServiceKeyAttribute(New String() {"TopCustomerID", "PeriodTypeID", "PeriodID", "CustomerID"})>  _
    Public Class BinaryNodePeriodVolume
        Inherits Object
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold the raw values. Writing a field directly skips OnPropertyChanged, so
        ''' code inside the class should go through the property whenever listeners must see the
        ''' change. Integer fields read as 0 until something sets them.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TopCustomerID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodTypeID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        ''' <summary>
        ''' ParentID, Placement, Level, IndentedSort and ChildCount are plain stored integers.
        ''' Nothing in this class checks them against each other or against other entities, so any
        ''' value, including zero or a negative number, is kept exactly as given.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ParentID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Placement As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Level As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IndentedSort As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ChildCount As Integer
        
        ''' <summary>
        ''' Holds a whole related object rather than an ID. It stays Nothing until a caller assigns
        ''' it or the client library fills it, for example from an expanded query. It is not linked
        ''' to the integer key fields, so setting it leaves CustomerID unchanged.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Customer As Customer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodVolume As PeriodVolume
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Period As Period
        
        ''' <summary>
        ''' Raised after every property write. Listeners such as a DataServiceCollection use it to
        ''' mark the entity as changed, so each notification must carry the exact name of the
        ''' property that was written.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Create a new BinaryNodePeriodVolume object.
        '''</summary>
        '''<param name="topCustomerID">Initial value of the TopCustomerID property.</param>
        '''<param name="periodTypeID">Initial value of the PeriodTypeID property.</param>
        '''<param name="periodID">Initial value of the PeriodID property.</param>
        '''<param name="customerID">Initial value of the CustomerID property.</param>
        '''<param name="parentID">Initial value of the ParentID property.</param>
        '''<param name="placement">Initial value of the Placement property.</param>
        '''<param name="level">Initial value of the Level property.</param>
        '''<param name="indentedSort">Initial value of the IndentedSort property.</param>
        '''<param name="childCount">Initial value of the ChildCount property.</param>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateBinaryNodePeriodVolume(ByVal topCustomerID As Integer, ByVal periodTypeID As Integer, ByVal periodID As Integer, ByVal customerID As Integer, ByVal parentID As Integer, ByVal placement As Integer, ByVal level As Integer, ByVal indentedSort As Integer, ByVal childCount As Integer) As BinaryNodePeriodVolume
            ' Requires all nine integers because none of them can be Nothing, and leaves the three
            ' object properties as Nothing. Every assignment below runs through a setter, but the
            ' new object has no subscribers yet, so no PropertyChanged event actually fires while
            ' it is being built.
            Dim newVolume As BinaryNodePeriodVolume = New BinaryNodePeriodVolume
            ' Keys are assigned first and the other values after. The order has no effect, since
            ' each setter only stores its own field and raises its own notification.
            newVolume.TopCustomerID = topCustomerID
            newVolume.PeriodTypeID = periodTypeID
            newVolume.PeriodID = periodID
            newVolume.CustomerID = customerID
            newVolume.ParentID = parentID
            newVolume.Placement = placement
            newVolume.Level = level
            newVolume.IndentedSort = indentedSort
            newVolume.ChildCount = childCount
            Return newVolume
        End Function
        
        ''' <summary>
        ''' First of the four key properties. Its name must match both the string in
        ''' DataServiceKeyAttribute and the name passed to OnPropertyChanged below, or the key
        ''' lookup and change notification no longer refer to it.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TopCustomerID() As Integer
            Get
                Return Me._TopCustomerID
            End Get
            Set
                ' The new value is stored without being compared to the old one. Assigning 5 when
                ' the field already holds 5 still raises PropertyChanged, which a change-tracking
                ' listener treats as an update.
                Me._TopCustomerID = value
                ' Called after the store so that a handler reading TopCustomerID inside the event
                ' already sees the new value.
                Me.OnPropertyChanged("TopCustomerID")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodTypeID() As Integer
            Get
                Return Me._PeriodTypeID
            End Get
            Set
                Me._PeriodTypeID = value
                Me.OnPropertyChanged("PeriodTypeID")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodID() As Integer
            Get
                Return Me._PeriodID
            End Get
            Set
                Me._PeriodID = value
                Me.OnPropertyChanged("PeriodID")
            End Set
        End Property
        
        ''' <summary>
        ''' Part of this class's four-part key. It is a separate property from
        ''' CustomerContact.CustomerID, and nothing here keeps the two in step.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerID() As Integer
            Get
                Return Me._CustomerID
            End Get
            Set
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ParentID() As Integer
            Get
                Return Me._ParentID
            End Get
            Set
                Me._ParentID = value
                Me.OnPropertyChanged("ParentID")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Placement() As Integer
            Get
                Return Me._Placement
            End Get
            Set
                Me._Placement = value
                Me.OnPropertyChanged("Placement")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given, like the other non-key integers. Level, IndentedSort and the rest carry
        ''' no derived value and are never recalculated when related properties change.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Level() As Integer
            Get
                Return Me._Level
            End Get
            Set
                Me._Level = value
                Me.OnPropertyChanged("Level")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IndentedSort() As Integer
            Get
                Return Me._IndentedSort
            End Get
            Set
                Me._IndentedSort = value
                Me.OnPropertyChanged("IndentedSort")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ChildCount() As Integer
            Get
                Return Me._ChildCount
            End Get
            Set
                Me._ChildCount = value
                Me.OnPropertyChanged("ChildCount")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing clears the reference and still raises PropertyChanged with the name
        ''' "Customer", exactly like assigning an object.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Customer() As Customer
            Get
                Return Me._Customer
            End Get
            Set
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as Customer: an independent object reference, Nothing by default, with a
        ''' notification on every write including Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodVolume() As PeriodVolume
            Get
                Return Me._PeriodVolume
            End Get
            Set
                Me._PeriodVolume = value
                Me.OnPropertyChanged("PeriodVolume")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Period() As Period
            Get
                Return Me._Period
            End Get
            Set
                Me._Period = value
                Me.OnPropertyChanged("Period")
            End Set
        End Property
        
        ''' <summary>
        ''' Single place where a property name becomes a PropertyChanged event. Every setter relies
        ''' on it instead of raising the event itself, so a derived class can override it to react
        ''' to every write in one spot.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the event, and it
            ' is Nothing while no handler is attached. In that case no event arguments are
            ' allocated and the call returns at once.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' The sender is this entity and the arguments carry the exact property name, for
                ' example "Level" right after Level is set.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Entity of the CustomerContacts set, keyed by CustomerID and CustomerEntityID together. Two
    ''' contacts with the same CustomerID but different CustomerEntityID values, such as (7,1) and
    ''' (7,2), are separate entities, while reusing both values refers to the same one.
    ''' </summary>
    <EntitySetAttribute("CustomerContacts"),  _
     DataServiceKeyAttribute(New String() {"CustomerID", "CustomerEntityID"})>  _
    Public Class CustomerContact
        Inherits Object
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' The two key fields are the only non-nullable values in the class. Every other field is a
        ''' string or a nullable date and starts as Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerEntityID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FirstName As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MiddleName As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LastName As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Company As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Email As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BusinessPhone As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _HomePhone As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Fax As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Mobile As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LinkedIn As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Facebook As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Blog As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MySpace As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _GooglePlus As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Twitter As String
        
        ''' <summary>
        ''' Nullable, so a contact without a known birthday holds Nothing rather than a default date
        ''' such as Date.MinValue, and the factory does not have to supply it.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Birthday As Nullable(Of Date)
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Notes As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Address1 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Address2 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _City As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _State As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Zip As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Country As String
        
        ''' <summary>
        ''' Raised after every write, just as in BinaryNodePeriodVolume. The two classes keep
        ''' separate events and separate subscriber lists.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Create a new CustomerContact object.
        '''</summary>
        '''<param name="customerID">Initial value of the CustomerID property.</param>
        '''<param name="customerEntityID">Initial value of the CustomerEntityID property.</param>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCustomerContact(ByVal customerID As Integer, ByVal customerEntityID As Integer) As CustomerContact
            ' Only the two key values are required. Every string and the birthday remain Nothing
            ' until assigned, so code reading them must allow for Nothing.
            Dim newContact As CustomerContact = New CustomerContact
            ' Goes through the property setters, but nothing is subscribed yet, so no notification
            ' leaves the method.
            newContact.CustomerID = customerID
            newContact.CustomerEntityID = customerEntityID
            Return newContact
        End Function
        
        ''' <summary>
        ''' First key property. Its name must stay identical to the first entry in
        ''' DataServiceKeyAttribute and to the string passed to OnPropertyChanged.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerID() As Integer
            Get
                Return Me._CustomerID
            End Get
            Set
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerEntityID() As Integer
            Get
                Return Me._CustomerEntityID
            End Get
            Set
                Me._CustomerEntityID = value
                Me.OnPropertyChanged("CustomerEntityID")
            End Set
        End Property
        
        ''' <summary>
        ''' The string properties accept any text, an empty string or Nothing. No trimming, length
        ''' or format check happens here, so "" and Nothing stay distinct values.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FirstName() As String
            Get
                Return Me._FirstName
            End Get
            Set
                Me._FirstName = value
                Me.OnPropertyChanged("FirstName")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MiddleName() As String
            Get
                Return Me._MiddleName
            End Get
            Set
                Me._MiddleName = value
                Me.OnPropertyChanged("MiddleName")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LastName() As String
            Get
                Return Me._LastName
            End Get
            Set
                Me._LastName = value
                Me.OnPropertyChanged("LastName")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Company() As String
            Get
                Return Me._Company
            End Get
            Set
                Me._Company = value
                Me.OnPropertyChanged("Company")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given. Nothing here checks that the text has the shape of an email address.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set
                Me._Email = value
                Me.OnPropertyChanged("Email")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BusinessPhone() As String
            Get
                Return Me._BusinessPhone
            End Get
            Set
                Me._BusinessPhone = value
                Me.OnPropertyChanged("BusinessPhone")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property HomePhone() As String
            Get
                Return Me._HomePhone
            End Get
            Set
                Me._HomePhone = value
                Me.OnPropertyChanged("HomePhone")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Fax() As String
            Get
                Return Me._Fax
            End Get
            Set
                Me._Fax = value
                Me.OnPropertyChanged("Fax")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Mobile() As String
            Get
                Return Me._Mobile
            End Get
            Set
                Me._Mobile = value
                Me.OnPropertyChanged("Mobile")
            End Set
        End Property
        
        ''' <summary>
        ''' LinkedIn through Twitter are free-text strings. Nothing here checks whether they hold a
        ''' handle, a full link or anything else.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LinkedIn() As String
            Get
                Return Me._LinkedIn
            End Get
            Set
                Me._LinkedIn = value
                Me.OnPropertyChanged("LinkedIn")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Facebook() As String
            Get
                Return Me._Facebook
            End Get
            Set
                Me._Facebook = value
                Me.OnPropertyChanged("Facebook")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Blog() As String
            Get
                Return Me._Blog
            End Get
            Set
                Me._Blog = value
                Me.OnPropertyChanged("Blog")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MySpace() As String
            Get
                Return Me._MySpace
            End Get
            Set
                Me._MySpace = value
                Me.OnPropertyChanged("MySpace")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property GooglePlus() As String
            Get
                Return Me._GooglePlus
            End Get
            Set
                Me._GooglePlus = value
                Me.OnPropertyChanged("GooglePlus")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Twitter() As String
            Get
                Return Me._Twitter
            End Get
            Set
                Me._Twitter = value
                Me.OnPropertyChanged("Twitter")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Birthday to Nothing clears the date and still raises PropertyChanged with the
        ''' name "Birthday".
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Birthday() As Nullable(Of Date)
            Get
                Return Me._Birthday
            End Get
            Set
                Me._Birthday = value
                Me.OnPropertyChanged("Birthday")
            End Set
        End Property
        
        ''' <summary>
        ''' Notes is an unbounded string. This class imposes no size limit, so any limit would come
        ''' from whatever finally stores the value.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Notes() As String
            Get
                Return Me._Notes
            End Get
            Set
                Me._Notes = value
                Me.OnPropertyChanged("Notes")
            End Set
        End Property
        
        ''' <summary>
        ''' Address1 through Country are separate free-text fields. Nothing here combines or
        ''' validates them, so, for example, a Zip with no City is stored as it is.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Address1() As String
            Get
                Return Me._Address1
            End Get
            Set
                Me._Address1 = value
                Me.OnPropertyChanged("Address1")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Address2() As String
            Get
                Return Me._Address2
            End Get
            Set
                Me._Address2 = value
                Me.OnPropertyChanged("Address2")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property City() As String
            Get
                Return Me._City
            End Get
            Set
                Me._City = value
                Me.OnPropertyChanged("City")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property State() As String
            Get
                Return Me._State
            End Get
            Set
                Me._State = value
                Me.OnPropertyChanged("State")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Zip() As String
            Get
                Return Me._Zip
            End Get
            Set
                Me._Zip = value
                Me.OnPropertyChanged("Zip")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Country() As String
            Get
                Return Me._Country
            End Get
            Set
                ' Country is the last property, and it follows the same store-then-notify order as
                ' every other setter in both classes.
                Me._Country = value
                Me.OnPropertyChanged("Country")
            End Set
        End Property
        
        ''' <summary>
        ''' Same contract as BinaryNodePeriodVolume.OnPropertyChanged. Each setter in this class
        ''' passes its own property name, so an override here sees every write to the contact.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Checks the event's hidden backing field so that no event arguments are created when
            ' no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Carries this contact as the sender, and the name of the written property, for
                ' example "Email", as the argument.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
End Namespace
