' Defines client-side entity classes for an OData service: two tax lookup types, a customer
' inquiry record, and the three lookup types the inquiry refers to. Each class maps to the entity
' set named in its EntitySet attribute. Each class declares its identity through DataServiceKey,
' whose strings must match property names exactly. Every property setter stores its backing field
' and then raises PropertyChanged with that property's name, so a listener sees each assignment as
' it happens. Shared Create methods build an instance with its key and other required values
' filled in, and every other member stays at its type default until set.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Common

Namespace SytarelOdata
    ''' <summary>
    ''' TaxNameTypeID alone is the key, so to a data service client two instances with the same ID
    ''' are the same entity. The entity set name has to match the server's set for queries and
    ''' updates to reach it.
    ''' </summary>
    <EntitySet("TaxNameTypes"), DataServiceKey("TaxNameTypeID")>
    Public Class TaxNameType
        Implements INotifyPropertyChanged

#Region "Primitive Properties"

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property TaxNameTypeID() As Integer
            Get
                Return _TaxNameTypeID
            End Get
            Set(value As Integer)
                ' The field is written before the notification, so a handler that reads
                ' TaxNameTypeID back already gets the new value.
                _TaxNameTypeID = value
                ' The event fires on every set, even when the value is unchanged. The string must
                ' stay identical to the property name, or listeners that match by name will miss
                ' the change.
                OnPropertyChanged("TaxNameTypeID")
            End Set
        End Property
        ''' <summary>
        ''' An Integer defaults to 0, so an instance made with New rather than the factory has key 0
        ''' until it is assigned.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _TaxNameTypeID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property TaxNameTypeDescription() As String
            Get
                Return _TaxNameTypeDescription
            End Get
            Set(value As String)
                ' This text is optional and stays Nothing unless set, since the factory does not
                ' take it. The setter applies no length or null check.
                _TaxNameTypeDescription = value
                OnPropertyChanged("TaxNameTypeDescription")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _TaxNameTypeDescription As String

#End Region

        ''' <summary>
        ''' Only the key is required here. For example, CreateTaxNameType(3) returns an object with
        ''' TaxNameTypeID 3 and a TaxNameTypeDescription of Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateTaxNameType(ByVal taxNameTypeID As Integer) As TaxNameType
            Dim result As New TaxNameType
            ' Assigning through the property rather than the field raises PropertyChanged, but no
            ' handler can be attached yet on a fresh object, so the event reaches no one.
            result.TaxNameTypeID = taxNameTypeID
            Return result
        End Function

        ''' <summary>
        ''' Handlers attached here receive Me as sender and the changed property's name. RaiseEvent
        ''' in VB does nothing when no handler is attached, so no null check is needed before
        ''' raising.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' A new PropertyChangedEventArgs is allocated on each call and carries only the name,
            ' not the old or new value.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

    End Class

    ''' <summary>
    ''' This has the same shape as TaxNameType: a single integer key TaxCodeTypeID, one optional
    ''' description, and the same notify-on-every-set pattern.
    ''' </summary>
    <EntitySet("TaxCodeTypes"), DataServiceKey("TaxCodeTypeID")>
    Public Class TaxCodeType
        Implements INotifyPropertyChanged

#Region "Primitive Properties"

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property TaxCodeTypeID() As Integer
            Get
                Return _TaxCodeTypeID
            End Get
            Set(value As Integer)
                ' The key can be reassigned at any time after creation. That changes the identity
                ' a data service client sees for this object, not just a stored number.
                _TaxCodeTypeID = value
                OnPropertyChanged("TaxCodeTypeID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _TaxCodeTypeID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property TaxCodeTypeDescription() As String
            Get
                Return _TaxCodeTypeDescription
            End Get
            Set(value As String)
                _TaxCodeTypeDescription = value
                OnPropertyChanged("TaxCodeTypeDescription")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _TaxCodeTypeDescription As String

#End Region

        ''' <summary>
        ''' CreateTaxCodeType(7) yields an object with TaxCodeTypeID 7 and a description of Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateTaxCodeType(ByVal taxCodeTypeID As Integer) As TaxCodeType
            Dim result As New TaxCodeType
            result.TaxCodeTypeID = taxCodeTypeID
            Return result
        End Function

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

    End Class

    ''' <summary>
    ''' The key combines five integer properties, so an inquiry is identified only by all of them
    ''' together. Two objects with the same CustomerInquiryID but a different
    ''' CustomerInquiryStatusID count as different entities. Changing the customer, category, status
    ''' or type ID therefore changes the entity's key. The order of names here is the order of the
    ''' key parts.
    ''' </summary>
    <EntitySet("CustomerInquiries"), DataServiceKey("CustomerInquiryID", "CustomerID", "CustomerInquiryCategoryID", "CustomerInquiryStatusID", "CustomerInquiryTypeID")>
    Public Class CustomerInquiry
        Implements INotifyPropertyChanged

#Region "Primitive Properties"

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryID() As Integer
            Get
                Return _CustomerInquiryID
            End Get
            Set(value As Integer)
                _CustomerInquiryID = value
                OnPropertyChanged("CustomerInquiryID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryID As Integer

        ''' <summary>
        ''' This is the customer's key value. It is stored separately from the Customer navigation
        ''' property below, and setting either one leaves the other untouched.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerID() As Integer
            Get
                Return _CustomerID
            End Get
            Set(value As Integer)
                _CustomerID = value
                OnPropertyChanged("CustomerID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryCategoryID() As Integer
            Get
                Return _CustomerInquiryCategoryID
            End Get
            Set(value As Integer)
                _CustomerInquiryCategoryID = value
                OnPropertyChanged("CustomerInquiryCategoryID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryCategoryID As Integer

        ''' <summary>
        ''' This is a key part, yet its setter is as plain as any other. A status change made here
        ''' alters the inquiry's identity as well as its status.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryStatusID() As Integer
            Get
                Return _CustomerInquiryStatusID
            End Get
            Set(value As Integer)
                _CustomerInquiryStatusID = value
                OnPropertyChanged("CustomerInquiryStatusID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryStatusID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryTypeID() As Integer
            Get
                Return _CustomerInquiryTypeID
            End Get
            Set(value As Integer)
                _CustomerInquiryTypeID = value
                OnPropertyChanged("CustomerInquiryTypeID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryTypeID As Integer

        ''' <summary>
        ''' ParentID is Nullable so that Nothing can be told apart from 0. No navigation property in
        ''' this class resolves it to another object.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property ParentID() As Nullable(Of Integer)
            Get
                Return _ParentID
            End Get
            Set(value As Nullable(Of Integer))
                _ParentID = value
                OnPropertyChanged("ParentID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _ParentID As Nullable(Of Integer)

        ''' <summary>
        ''' CreatedDate is non-nullable, so an instance built with New and never assigned holds
        ''' Date.MinValue. CreateCustomerInquiry takes it as a required argument.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CreatedDate() As Date
            Get
                Return _CreatedDate
            End Get
            Set(value As Date)
                _CreatedDate = value
                OnPropertyChanged("CreatedDate")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CreatedDate As Date

        ''' <summary>
        ''' Description, Detail, CreatedBy, AssignedTo and ClosedBy are plain strings with no checks
        ''' in their setters. Any value, including Nothing or an empty string, is stored and
        ''' announced.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Description() As String
            Get
                Return _Description
            End Get
            Set(value As String)
                _Description = value
                OnPropertyChanged("Description")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Description As String

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Detail() As String
            Get
                Return _Detail
            End Get
            Set(value As String)
                _Detail = value
                OnPropertyChanged("Detail")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Detail As String

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CreatedBy() As String
            Get
                Return _CreatedBy
            End Get
            Set(value As String)
                _CreatedBy = value
                OnPropertyChanged("CreatedBy")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CreatedBy As String

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property AssignedTo() As String
            Get
                Return _AssignedTo
            End Get
            Set(value As String)
                _AssignedTo = value
                OnPropertyChanged("AssignedTo")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _AssignedTo As String

        ''' <summary>
        ''' ClosedDate's HasValue is False until a value is assigned. CreatedDate, by contrast,
        ''' always holds some date.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property ClosedDate() As Nullable(Of Date)
            Get
                Return _ClosedDate
            End Get
            Set(value As Nullable(Of Date))
                _ClosedDate = value
                OnPropertyChanged("ClosedDate")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _ClosedDate As Nullable(Of Date)

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property ClosedBy() As String
            Get
                Return _ClosedBy
            End Get
            Set(value As String)
                _ClosedBy = value
                OnPropertyChanged("ClosedBy")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _ClosedBy As String

#End Region

#Region "Navigation Properties"

        ''' <summary>
        ''' Each navigation property is a plain object reference with the same notify-on-set
        ''' behaviour as the scalar properties. Each starts as Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Customer() As Customer
            Get
                Return _Customer
            End Get
            Set(value As Customer)
                ' Only the reference is stored and CustomerID keeps its old value. A caller that
                ' assigns a different Customer must also set CustomerID to keep the key and the
                ' reference consistent.
                _Customer = value
                OnPropertyChanged("Customer")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Customer As Customer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryCategory() As CustomerInquiryCategory
            Get
                Return _CustomerInquiryCategory
            End Get
            Set(value As CustomerInquiryCategory)
                ' As with Customer, CustomerInquiryCategoryID is not synchronised with this
                ' reference, so the two can disagree.
                _CustomerInquiryCategory = value
                OnPropertyChanged("CustomerInquiryCategory")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryCategory As CustomerInquiryCategory

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryType() As CustomerInquiryType
            Get
                Return _CustomerInquiryType
            End Get
            Set(value As CustomerInquiryType)
                ' Setting this reference does not touch CustomerInquiryTypeID, which remains the
                ' value used in the key.
                _CustomerInquiryType = value
                OnPropertyChanged("CustomerInquiryType")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryType As CustomerInquiryType

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryStatus() As CustomerInquiryStatus
            Get
                Return _CustomerInquiryStatus
            End Get
            Set(value As CustomerInquiryStatus)
                ' Assigning a different status object leaves CustomerInquiryStatusID, and so the
                ' key, unchanged.
                _CustomerInquiryStatus = value
                OnPropertyChanged("CustomerInquiryStatus")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryStatus As CustomerInquiryStatus

#End Region

        ''' <summary>
        ''' The factory requires every key part plus CreatedDate, which are the non-nullable
        ''' members. Strings, ParentID, ClosedDate and the navigation references stay Nothing. For
        ''' example, CreateCustomerInquiry(10, 4, 2, 1, 3, Date.Today) gives an inquiry whose key is
        ''' (10, 4, 2, 1, 3) with no Customer object attached.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateCustomerInquiry(ByVal customerInquiryID As Integer, ByVal customerID As Integer, ByVal customerInquiryCategoryID As Integer, ByVal customerInquiryStatusID As Integer, ByVal customerInquiryTypeID As Integer, ByVal createdDate As Date) As CustomerInquiry
            Dim result As New CustomerInquiry
            result.CustomerInquiryID = customerInquiryID
            result.CustomerID = customerID
            result.CustomerInquiryCategoryID = customerInquiryCategoryID
            result.CustomerInquiryStatusID = customerInquiryStatusID
            result.CustomerInquiryTypeID = customerInquiryTypeID
            ' Each of the six assignments raises PropertyChanged, but none reaches a handler on
            ' this new object.
            result.CreatedDate = createdDate
            Return result
        End Function

        ''' <summary>
        ''' One event serves all seventeen properties, thirteen scalar and four navigation, and
        ''' handlers tell them apart by PropertyName.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

    End Class

    ''' <summary>
    ''' This lookup's single key has the same name as one of CustomerInquiry's key parts.
    ''' CustomerInquiry also holds a reference of this type.
    ''' </summary>
    <EntitySet("CustomerInquiryCategories"), DataServiceKey("CustomerInquiryCategoryID")>
    Public Class CustomerInquiryCategory
        Implements INotifyPropertyChanged

#Region "Primitive Properties"

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryCategoryID() As Integer
            Get
                Return _CustomerInquiryCategoryID
            End Get
            Set(value As Integer)
                _CustomerInquiryCategoryID = value
                OnPropertyChanged("CustomerInquiryCategoryID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryCategoryID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryCategoryDescription() As String
            Get
                Return _CustomerInquiryCategoryDescription
            End Get
            Set(value As String)
                ' Only the description changes here, and the key is unaffected, so editing it
                ' keeps the entity's identity.
                _CustomerInquiryCategoryDescription = value
                OnPropertyChanged("CustomerInquiryCategoryDescription")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryCategoryDescription As String

#End Region

        ''' <summary>
        ''' The factory sets only the key, so the description stays Nothing; for example,
        ''' CreateCustomerInquiryCategory(2) has CustomerInquiryCategoryID 2.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateCustomerInquiryCategory(ByVal customerInquiryCategoryID As Integer) As CustomerInquiryCategory
            Dim result As New CustomerInquiryCategory
            result.CustomerInquiryCategoryID = customerInquiryCategoryID
            Return result
        End Function

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

    End Class

    ''' <summary>
    ''' This is a lookup type with a single integer key. CustomerInquiry both stores that key and
    ''' holds a reference of this type, and the two are not linked in code.
    ''' </summary>
    <EntitySet("CustomerInquiryTypes"), DataServiceKey("CustomerInquiryTypeID")>
    Public Class CustomerInquiryType
        Implements INotifyPropertyChanged

#Region "Primitive Properties"

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryTypeID() As Integer
            Get
                Return _CustomerInquiryTypeID
            End Get
            Set(value As Integer)
                _CustomerInquiryTypeID = value
                OnPropertyChanged("CustomerInquiryTypeID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryTypeID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryTypeDescription() As String
            Get
                Return _CustomerInquiryTypeDescription
            End Get
            Set(value As String)
                _CustomerInquiryTypeDescription = value
                OnPropertyChanged("CustomerInquiryTypeDescription")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryTypeDescription As String

#End Region

        ''' <summary>
        ''' The factory sets only CustomerInquiryTypeID, so the description stays Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateCustomerInquiryType(ByVal customerInquiryTypeID As Integer) As CustomerInquiryType
            Dim result As New CustomerInquiryType
            result.CustomerInquiryTypeID = customerInquiryTypeID
            Return result
        End Function

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

    End Class

    ''' <summary>
    ''' This is the status lookup. Because its ID is one of the five key parts of CustomerInquiry,
    ''' an inquiry's status change moves that inquiry to a different key.
    ''' </summary>
    <EntitySet("CustomerInquiryStatuses"), DataServiceKey("CustomerInquiryStatusID")>
    Public Class CustomerInquiryStatus
        Implements INotifyPropertyChanged

#Region "Primitive Properties"

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryStatusID() As Integer
            Get
                Return _CustomerInquiryStatusID
            End Get
            Set(value As Integer)
                _CustomerInquiryStatusID = value
                OnPropertyChanged("CustomerInquiryStatusID")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryStatusID As Integer

        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerInquiryStatusDescription() As String
            Get
                Return _CustomerInquiryStatusDescription
            End Get
            Set(value As String)
                _CustomerInquiryStatusDescription = value
                OnPropertyChanged("CustomerInquiryStatusDescription")
            End Set
        End Property
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerInquiryStatusDescription As String

#End Region

        ''' <summary>
        ''' CreateCustomerInquiryStatus(1) returns an object with CustomerInquiryStatusID 1 and a
        ''' description of Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateCustomerInquiryStatus(ByVal customerInquiryStatusID As Integer) As CustomerInquiryStatus
            Dim result As New CustomerInquiryStatus
            result.CustomerInquiryStatusID = customerInquiryStatusID
            Return result
        End Function

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' This follows the same notification path as the other classes: the name each setter
        ''' passes in becomes PropertyName on the event args.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

    End Class

End Namespace
