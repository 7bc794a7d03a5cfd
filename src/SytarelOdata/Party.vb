' These are client-side entity classes for a WCF Data Services (OData) feed: a Party record and
' three lookup entities it points to, both by integer ID and by object reference. Each class keeps
' a private backing field per value and exposes it through a public property. The property setter
' stores the value and then calls OnPropertyChanged, which raises the INotifyPropertyChanged event
' so bindings and the data service client can see the edit. The EntitySet and DataServiceKey
' attributes tell the client library which entity set a class maps to and which property
' identifies an instance. Shared Create functions give a quick way to build an instance with its
' required scalar values filled in.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Common
Imports System.Data.Services.Client

Namespace SytarelOdata

''' <summary>
''' EntitySetAttribute names the "Parties" set, which a DataServiceContext uses to resolve where a
''' Party belongs. DataServiceKeyAttribute makes PartyID the identity the client uses to build
''' entity URIs and to match responses to tracked objects.
''' </summary>
<EntitySetAttribute("Parties")>  _
<DataServiceKeyAttribute("PartyID")>  _
Public Class Party
    Implements Global.System.ComponentModel.INotifyPropertyChanged
	
    ''' <summary>
    ''' Every field on Party is read and written only through its matching property, so every change
    ''' made through the public API raises a notification.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyID As Integer
    ''' <summary>
    ''' This is the Host's key value. It is stored separately from the Host reference below.
    ''' Changing one never updates the other, so callers must keep the two consistent themselves.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _HostID As Integer
    ''' <summary>
    ''' This is the Distributor's key value. Like HostID, it is independent of the Distributor
    ''' reference, even though both Host and Distributor are Customer objects.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _DistributorID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _StartDate As Date
    ''' <summary>
    ''' CloseDate is Nullable, so it starts as Nothing (no value). CreateParty does not set it.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CloseDate As Nullable(Of Date)
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Description As String
    ''' <summary>
    ''' The event start and end dates are both optional and unrelated in this code. Nothing here
    ''' checks that the start date falls before the end date.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _EventStartDate As Nullable(Of Date)
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _EventEndDate As Nullable(Of Date)
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyTypeID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyStatusID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LanguageID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Information As String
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
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedDate As Date
    ''' <summary>
    ''' The three lookup references below start as Nothing and are filled only by assignment, for
    ''' example when the client loads related entities. Their key counterparts are PartyTypeID,
    ''' PartyStatusID and LanguageID.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyType As PartyType
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyStatus As PartyStatus
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Language As Language
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Distributor As Customer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Host As Customer
    ''' <summary>
    ''' The collection is created with no context and TrackingMode.None. Adding or removing guests
    ''' here does not queue inserts or deletes with any DataServiceContext. It begins empty rather
    ''' than Nothing, so Guests.Add works on a new Party.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Guests As DataServiceCollection(Of Guest) = New DataServiceCollection(Of Guest)(Nothing, TrackingMode.None)
	
    ''' <summary>
    ''' The function sets exactly the Integer and Date values. Strings, nullable dates, navigation
    ''' references and Guests keep their defaults. Each assignment goes through a property setter,
    ''' but no handler can be attached yet, so no event reaches anyone.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateParty(ByVal partyID As Integer, ByVal hostID As Integer, ByVal distributorID As Integer, ByVal startDate As Date, ByVal partyTypeID As Integer, ByVal partyStatusID As Integer, ByVal languageID As Integer, ByVal modifiedDate As Date) As Party
        Dim newParty As New Party()
        newParty.PartyID = partyID
        newParty.HostID = hostID
        newParty.DistributorID = distributorID
        newParty.StartDate = startDate
        newParty.PartyTypeID = partyTypeID
        newParty.PartyStatusID = partyStatusID
        newParty.LanguageID = languageID
        newParty.ModifiedDate = modifiedDate
        Return newParty
    End Function

    ''' <summary>
    ''' The key property. Changing it on an entity the client already tracks changes the identity
    ''' used in later requests.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyID() As Integer
        Get
            Return Me._PartyID
        End Get
        Set(ByVal value As Integer)
            ' The setter stores the value before notifying, so a handler that reads PartyID sees
            ' the new value. It notifies even when the value is unchanged: setting 5 twice raises
            ' two events.
            Me._PartyID = value
            Me.OnPropertyChanged("PartyID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property HostID() As Integer
        Get
            Return Me._HostID
        End Get
        Set(ByVal value As Integer)
            ' The reference in Host is left untouched. If HostID changes from 3 to 4, Host can
            ' still point at customer 3.
            Me._HostID = value
            Me.OnPropertyChanged("HostID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property DistributorID() As Integer
        Get
            Return Me._DistributorID
        End Get
        Set(ByVal value As Integer)
            Me._DistributorID = value
            Me.OnPropertyChanged("DistributorID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property StartDate() As Date
        Get
            Return Me._StartDate
        End Get
        Set(ByVal value As Date)
            ' StartDate is a non-nullable Date. A new Party holds Date's default value until
            ' CreateParty or the caller sets it.
            Me._StartDate = value
            Me.OnPropertyChanged("StartDate")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CloseDate() As Nullable(Of Date)
        Get
            Return Me._CloseDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me._CloseDate = value
            Me.OnPropertyChanged("CloseDate")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            ' The setter does no trimming, length check or null check. Nothing and empty strings
            ' are stored as given.
            Me._Description = value
            Me.OnPropertyChanged("Description")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property EventStartDate() As Nullable(Of Date)
        Get
            Return Me._EventStartDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me._EventStartDate = value
            Me.OnPropertyChanged("EventStartDate")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property EventEndDate() As Nullable(Of Date)
        Get
            Return Me._EventEndDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me._EventEndDate = value
            Me.OnPropertyChanged("EventEndDate")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyTypeID() As Integer
        Get
            Return Me._PartyTypeID
        End Get
        Set(ByVal value As Integer)
            ' Only the integer changes here. The PartyType reference is not looked up or cleared.
            Me._PartyTypeID = value
            Me.OnPropertyChanged("PartyTypeID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyStatusID() As Integer
        Get
            Return Me._PartyStatusID
        End Get
        Set(ByVal value As Integer)
            Me._PartyStatusID = value
            Me.OnPropertyChanged("PartyStatusID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property LanguageID() As Integer
        Get
            Return Me._LanguageID
        End Get
        Set(ByVal value As Integer)
            Me._LanguageID = value
            Me.OnPropertyChanged("LanguageID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Information() As String
        Get
            Return Me._Information
        End Get
        Set(ByVal value As String)
            ' All string setters on this class behave alike: they store the value, then notify
            ' with the property's own name.
            Me._Information = value
            Me.OnPropertyChanged("Information")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set(ByVal value As String)
            ' The address values are stored as independent strings. Nothing ties State, Zip and
            ' Country together or checks their format.
            Me._Address1 = value
            Me.OnPropertyChanged("Address1")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set(ByVal value As String)
            Me._Address2 = value
            Me.OnPropertyChanged("Address2")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set(ByVal value As String)
            Me._City = value
            Me.OnPropertyChanged("City")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set(ByVal value As String)
            Me._State = value
            Me.OnPropertyChanged("State")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Zip() As String
        Get
            Return Me._Zip
        End Get
        Set(ByVal value As String)
            Me._Zip = value
            Me.OnPropertyChanged("Zip")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Country() As String
        Get
            Return Me._Country
        End Get
        Set(ByVal value As String)
            Me._Country = value
            Me.OnPropertyChanged("Country")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set(ByVal value As Date)
            ' The value is stored exactly as passed. Nothing here sets it automatically on other
            ' edits, so the caller must update it.
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyType() As PartyType
        Get
            Return Me._PartyType
        End Get
        Set(ByVal value As PartyType)
            ' Assigning a PartyType object leaves PartyTypeID as it was. If the object's
            ' PartyTypeID is 2 but this Party's PartyTypeID is 1, both values remain.
            Me._PartyType = value
            Me.OnPropertyChanged("PartyType")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyStatus() As PartyStatus
        Get
            Return Me._PartyStatus
        End Get
        Set(ByVal value As PartyStatus)
            Me._PartyStatus = value
            Me.OnPropertyChanged("PartyStatus")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Language() As Language
        Get
            Return Me._Language
        End Get
        Set(ByVal value As Language)
            Me._Language = value
            Me.OnPropertyChanged("Language")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Distributor() As Customer
        Get
            Return Me._Distributor
        End Get
        Set(ByVal value As Customer)
            ' Distributor and Host share the Customer type. The same Customer may be assigned to
            ' both, and nothing here prevents or detects that.
            Me._Distributor = value
            Me.OnPropertyChanged("Distributor")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Host() As Customer
        Get
            Return Me._Host
        End Get
        Set(ByVal value As Customer)
            Me._Host = value
            Me.OnPropertyChanged("Host")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Guests() As DataServiceCollection(Of Guest)
        Get
            Return Me._Guests
        End Get
        Set(ByVal value As DataServiceCollection(Of Guest))
            ' This replaces the whole collection, and Nothing is accepted. After that, Guests
            ' returns Nothing until a new collection is assigned. Subscribers receive one "Guests"
            ' notification, not per-item changes.
            Me._Guests = value
            Me.OnPropertyChanged("Guests")
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
    ''' OnPropertyChanged reads to see whether anyone is listening.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each setter passes its property name as a literal string. If a property is renamed without
    ''' updating that string, bindings listening for the new name will miss the change. Subclasses
    ''' can override this method to react to every property edit in one place.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' When no handler is attached, the method returns without allocating event arguments.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

''' <summary>
''' PartyType is a lookup entity in the "PartyTypes" set, keyed by PartyTypeID. Party refers to it
''' through both its PartyTypeID value and its PartyType reference.
''' </summary>
<EntitySetAttribute("PartyTypes")>  _
<DataServiceKeyAttribute("PartyTypeID")>  _
Public Class PartyType
    Implements Global.System.ComponentModel.INotifyPropertyChanged
	
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyTypeID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyTypeDescription As String
	
    ''' <summary>
    ''' Only the key is set. PartyTypeDescription stays Nothing until assigned or loaded.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePartyType(ByVal partyTypeID As Integer) As PartyType
        Dim newPartyType As New PartyType()
        newPartyType.PartyTypeID = partyTypeID
        Return newPartyType
    End Function

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyTypeID() As Integer
        Get
            Return Me._PartyTypeID
        End Get
        Set(ByVal value As Integer)
            ' Setting the key here does not update any Party that refers to this type by ID.
            Me._PartyTypeID = value
            Me.OnPropertyChanged("PartyTypeID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyTypeDescription() As String
        Get
            Return Me._PartyTypeDescription
        End Get
        Set(ByVal value As String)
            ' The description is stored as given, including Nothing, and then announced under the
            ' name "PartyTypeDescription".
            Me._PartyTypeDescription = value
            Me.OnPropertyChanged("PartyTypeDescription")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This follows the same pattern as Party: it notifies only when a handler exists and passes
    ''' the literal property name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

''' <summary>
''' PartyStatus is the lookup entity for the "PartyStatuses" set, keyed by PartyStatusID. Its shape
''' matches PartyType: a key plus one description string.
''' </summary>
<EntitySetAttribute("PartyStatuses")>  _
<DataServiceKeyAttribute("PartyStatusID")>  _
Public Class PartyStatus
    Implements Global.System.ComponentModel.INotifyPropertyChanged
	
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyStatusID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyStatusDescription As String
	
    ''' <summary>
    ''' Only PartyStatusID is filled in. The description remains Nothing.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePartyStatus(ByVal partyStatusID As Integer) As PartyStatus
        Dim newPartyStatus As New PartyStatus()
        newPartyStatus.PartyStatusID = partyStatusID
        Return newPartyStatus
    End Function

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyStatusID() As Integer
        Get
            Return Me._PartyStatusID
        End Get
        Set(ByVal value As Integer)
            ' The key is stored and then announced. It is not validated against the set, so zero
            ' or negative values are kept unchanged.
            Me._PartyStatusID = value
            Me.OnPropertyChanged("PartyStatusID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyStatusDescription() As String
        Get
            Return Me._PartyStatusDescription
        End Get
        Set(ByVal value As String)
            ' The description is stored as given, including Nothing, and then announced under the
            ' name "PartyStatusDescription".
            Me._PartyStatusDescription = value
            Me.OnPropertyChanged("PartyStatusDescription")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The notification logic matches the other entities. Each class raises its own separate
    ''' PropertyChanged event.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

''' <summary>
''' Language is the lookup entity for the "Languages" set, keyed by LanguageID. It adds a
''' CultureCode string alongside the description.
''' </summary>
<EntitySetAttribute("Languages")>  _
<DataServiceKeyAttribute("LanguageID")>  _
Public Class Language
    Implements Global.System.ComponentModel.INotifyPropertyChanged
	
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LanguageID As Integer
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LanguageDescription As String
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CultureCode As String
	
    ''' <summary>
    ''' Only LanguageID is filled in. LanguageDescription and CultureCode start as Nothing.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateLanguage(ByVal languageID As Integer) As Language
        Dim newLanguage As New Language()
        newLanguage.LanguageID = languageID
        Return newLanguage
    End Function

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property LanguageID() As Integer
        Get
            Return Me._LanguageID
        End Get
        Set(ByVal value As Integer)
            ' The key is stored and then announced. Parties that hold this value in LanguageID are
            ' not notified.
            Me._LanguageID = value
            Me.OnPropertyChanged("LanguageID")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property LanguageDescription() As String
        Get
            Return Me._LanguageDescription
        End Get
        Set(ByVal value As String)
            Me._LanguageDescription = value
            Me.OnPropertyChanged("LanguageDescription")
        End Set
    End Property

    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CultureCode() As String
        Get
            Return Me._CultureCode
        End Get
        Set(ByVal value As String)
            ' CultureCode is stored as a plain string. No culture lookup or format check happens
            ' here, so an unrecognised code is kept as given.
            Me._CultureCode = value
            Me.OnPropertyChanged("CultureCode")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This works the same way as the other entities: it raises the event only when a handler is
    ''' attached, with the property name passed by the setter.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class
End Namespace
