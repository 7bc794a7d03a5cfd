' Defines client-side entity classes for an OData feed consumed through WCF Data Services. Each
' class names its entity set and key properties through attributes, so the client library can map
' feed entries to instances and address them by key. Every property setter writes its backing
' field first and then calls OnPropertyChanged. That method raises
' INotifyPropertyChanged.PropertyChanged only when a handler is attached, and change tracking by a
' bound data service collection depends on that event. Shared Create methods fill only the fields
' passed to them. Navigation properties hold object references that are stored separately from the
' matching ID fields.
Imports System.CodeDom.Compiler
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.ComponentModel

Namespace SytarelOdata
''' <summary>
''' Entity identity is the pair CustomerID and WebAlias, so the client needs both values to address
''' one entry in the CustomerSites set. Two sites with the same CustomerID differ only by WebAlias.
''' </summary>
<EntitySetAttribute("CustomerSites"),  _
 DataServiceKeyAttribute("CustomerID", "WebAlias")>  _
Public Class CustomerSite
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Within this class, backing fields are read and written only through the matching properties
    ''' below. A direct write to a field would skip the change notification that every setter sends.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    ''' <summary>
    ''' _WebAlias is half of the composite key. It starts as Nothing until set through the WebAlias
    ''' property or CreateCustomerSite.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WebAlias As String
    
    ''' <summary>
    ''' The name, contact and address strings are not checked for length or format here; any string,
    ''' including Nothing or empty, is stored as given.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FirstName As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LastName As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Company As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Email As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Phone As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Phone2 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Fax As String
    
    ''' <summary>
    ''' Address1 and Address2 are independent strings; nothing here requires one when the other is
    ''' set.
    ''' </summary>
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
    ''' Notes and URLs are flat, numbered fields rather than collections: four notes, ten URLs and
    ''' ten descriptions. The number of entries is fixed by the shape of the type, and each URL
    ''' pairs with its description only by the shared number in the name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Notes1 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Notes2 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Notes3 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Notes4 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url1 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url2 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url3 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url4 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url5 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url6 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url7 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url8 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url9 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url10 As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url1Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url2Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url3Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url4Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url5Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url6Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url7Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url8Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url9Description As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url10Description As String
    
    ''' <summary>
    ''' _ModifiedDate is a value type, so before any assignment it holds Date.MinValue rather than
    ''' Nothing.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedDate As Date
    
    ''' <summary>
    ''' _Customer holds a reference to the related Customer entity and is independent of
    ''' _CustomerID. Changing one does not update the other.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    '''<summary>
    '''Create a new CustomerSite object.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateCustomerSite(ByVal customerID As Integer, ByVal webAlias As String, ByVal modifiedDate As Date) As CustomerSite
        ' Builds a site with only its two key values and the modified date set; every other field
        ' stays Nothing. For example, CreateCustomerSite(7, "main", d) gives CustomerID 7,
        ' WebAlias "main", ModifiedDate d, and Customer and all note and URL fields Nothing.
        Dim site As CustomerSite = New CustomerSite
        ' These assignments go through the property setters, which call OnPropertyChanged. No
        ' handler can be attached to the new object yet, so no event is raised during
        ' construction.
        site.CustomerID = customerID
        site.WebAlias = webAlias
        site.ModifiedDate = modifiedDate
        Return site
    End Function
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CustomerID() As Integer
        Get
            Return Me._CustomerID
        End Get
        Set
            ' The field is written before notifying, so a handler that reads CustomerID back sees
            ' the new value.
            Me._CustomerID = value
            ' No old-versus-new comparison is made, so the event fires on every assignment, even
            ' when the same value is assigned again.
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WebAlias() As String
        Get
            Return Me._WebAlias
        End Get
        Set
            ' Because WebAlias is part of the key, assigning it changes which entry this object's
            ' key values identify.
            Me._WebAlias = value
            ' The text passed to OnPropertyChanged must match the property name exactly, since
            ' listeners find the changed property by this string. A rename must update both the
            ' property and the string.
            Me.OnPropertyChanged("WebAlias")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set
            ' Setters accept Nothing and the getter returns the stored value unchanged, with no
            ' trimming or defaulting.
            Me._FirstName = value
            Me.OnPropertyChanged("FirstName")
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
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me._Phone = value
            Me.OnPropertyChanged("Phone")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Phone2() As String
        Get
            Return Me._Phone2
        End Get
        Set
            Me._Phone2 = value
            Me.OnPropertyChanged("Phone2")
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
            Me._Country = value
            Me.OnPropertyChanged("Country")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Notes1() As String
        Get
            Return Me._Notes1
        End Get
        Set
            Me._Notes1 = value
            Me.OnPropertyChanged("Notes1")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Notes2() As String
        Get
            Return Me._Notes2
        End Get
        Set
            Me._Notes2 = value
            Me.OnPropertyChanged("Notes2")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Notes3() As String
        Get
            Return Me._Notes3
        End Get
        Set
            Me._Notes3 = value
            Me.OnPropertyChanged("Notes3")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Notes4() As String
        Get
            Return Me._Notes4
        End Get
        Set
            Me._Notes4 = value
            Me.OnPropertyChanged("Notes4")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url1() As String
        Get
            Return Me._Url1
        End Get
        Set
            Me._Url1 = value
            ' The URL setters do not check that the text is a well-formed address; the value is
            ' kept as a plain string.
            Me.OnPropertyChanged("Url1")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url2() As String
        Get
            Return Me._Url2
        End Get
        Set
            Me._Url2 = value
            Me.OnPropertyChanged("Url2")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url3() As String
        Get
            Return Me._Url3
        End Get
        Set
            Me._Url3 = value
            Me.OnPropertyChanged("Url3")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url4() As String
        Get
            Return Me._Url4
        End Get
        Set
            Me._Url4 = value
            Me.OnPropertyChanged("Url4")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url5() As String
        Get
            Return Me._Url5
        End Get
        Set
            Me._Url5 = value
            Me.OnPropertyChanged("Url5")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url6() As String
        Get
            Return Me._Url6
        End Get
        Set
            Me._Url6 = value
            Me.OnPropertyChanged("Url6")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url7() As String
        Get
            Return Me._Url7
        End Get
        Set
            Me._Url7 = value
            Me.OnPropertyChanged("Url7")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url8() As String
        Get
            Return Me._Url8
        End Get
        Set
            Me._Url8 = value
            Me.OnPropertyChanged("Url8")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url9() As String
        Get
            Return Me._Url9
        End Get
        Set
            Me._Url9 = value
            Me.OnPropertyChanged("Url9")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url10() As String
        Get
            Return Me._Url10
        End Get
        Set
            Me._Url10 = value
            Me.OnPropertyChanged("Url10")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url1Description() As String
        Get
            Return Me._Url1Description
        End Get
        Set
            ' Descriptions are stored independently of the URLs, so a description can be set while
            ' its URL is Nothing, and the reverse.
            Me._Url1Description = value
            Me.OnPropertyChanged("Url1Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url2Description() As String
        Get
            Return Me._Url2Description
        End Get
        Set
            Me._Url2Description = value
            Me.OnPropertyChanged("Url2Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url3Description() As String
        Get
            Return Me._Url3Description
        End Get
        Set
            Me._Url3Description = value
            Me.OnPropertyChanged("Url3Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url4Description() As String
        Get
            Return Me._Url4Description
        End Get
        Set
            Me._Url4Description = value
            Me.OnPropertyChanged("Url4Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url5Description() As String
        Get
            Return Me._Url5Description
        End Get
        Set
            Me._Url5Description = value
            Me.OnPropertyChanged("Url5Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url6Description() As String
        Get
            Return Me._Url6Description
        End Get
        Set
            Me._Url6Description = value
            Me.OnPropertyChanged("Url6Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url7Description() As String
        Get
            Return Me._Url7Description
        End Get
        Set
            Me._Url7Description = value
            Me.OnPropertyChanged("Url7Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url8Description() As String
        Get
            Return Me._Url8Description
        End Get
        Set
            Me._Url8Description = value
            Me.OnPropertyChanged("Url8Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url9Description() As String
        Get
            Return Me._Url9Description
        End Get
        Set
            Me._Url9Description = value
            Me.OnPropertyChanged("Url9Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url10Description() As String
        Get
            Return Me._Url10Description
        End Get
        Set
            Me._Url10Description = value
            Me.OnPropertyChanged("Url10Description")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set
            ' ModifiedDate changes only when a caller assigns it; nothing in this class updates it
            ' when other properties change.
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Customer() As Customer
        Get
            Return Me._Customer
        End Get
        Set
            ' Assigning Customer replaces the reference only, and CustomerID keeps its earlier
            ' value unless it is set separately.
            Me._Customer = value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event makes Visual Basic create a hidden delegate field named
    ''' PropertyChangedEvent, which OnPropertyChanged inspects.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is called when a property value is changed.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is Nothing while no handler is attached, so testing it first skips
        ' building a PropertyChangedEventArgs when nobody listens. The method is Protected
        ' Overridable, so a derived class can run extra work on every change; an override that
        ' does not call the base version stops the event.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously inside the setter, after the field was already written.
            ' If a handler throws, the exception reaches the code that assigned the property, and
            ' the new value is still kept. The sender is the entity itself and the args carry the
            ' property name, so one handler can serve every property and instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Keyed by CustomerID alone, so the CustomerPayoutSettings set holds at most one entry per
''' CustomerID value.
''' </summary>
<EntitySetAttribute("CustomerPayoutSettings"),  _
 DataServiceKeyAttribute("CustomerID")>  _
Public Class CustomerPayoutSetting
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    ''' <summary>
    ''' _Produce1099 is False until assigned, and the factory always assigns it.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Produce1099 As Boolean
    
    ''' <summary>
    ''' _TaxAddressTypeID and _TaxNameTypeID are plain integers that default to 0. They are stored
    ''' alongside the TaxAddressType and TaxNameType references, with no check that each ID agrees
    ''' with its reference.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxAddressTypeID As Integer
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxNameTypeID As Integer
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedDate As Date
    
    ''' <summary>
    ''' _ModifiedBy is not a factory parameter, so it stays Nothing unless assigned.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedBy As String
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    ''' <summary>
    ''' _TaxAddressType holds a reference to a TaxAddressType entity, whose own key property is
    ''' TaxAddressTypeID.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxAddressType As TaxAddressType
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxNameType As TaxNameType
    
    '''<summary>
    '''Create a new CustomerPayoutSetting object.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateCustomerPayoutSetting(ByVal customerID As Integer, ByVal produce1099 As Boolean, ByVal taxAddressTypeID As Integer, ByVal taxNameTypeID As Integer, ByVal modifiedDate As Date) As CustomerPayoutSetting
        ' Every value-typed field is passed in here, so a new setting does not rely on the 0 or
        ' False defaults. ModifiedBy and the three navigation references stay Nothing. For
        ' example, (3, True, 2, 1, d) yields CustomerID 3 and TaxAddressTypeID 2, but
        ' TaxAddressType is Nothing.
        Dim setting As CustomerPayoutSetting = New CustomerPayoutSetting
        ' As in the other factories, the setters run before any handler can be attached, so no
        ' events fire here.
        setting.CustomerID = customerID
        setting.Produce1099 = produce1099
        setting.TaxAddressTypeID = taxAddressTypeID
        setting.TaxNameTypeID = taxNameTypeID
        setting.ModifiedDate = modifiedDate
        Return setting
    End Function
    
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
    Public Property Produce1099() As Boolean
        Get
            Return Me._Produce1099
        End Get
        Set
            Me._Produce1099 = value
            ' Like the other setters, this raises the event even when the Boolean does not change;
            ' assigning False twice fires twice.
            Me.OnPropertyChanged("Produce1099")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxAddressTypeID() As Integer
        Get
            Return Me._TaxAddressTypeID
        End Get
        Set
            ' Changing the ID does not reload or clear TaxAddressType. The ID and the reference
            ' can point at different entries until both are assigned.
            Me._TaxAddressTypeID = value
            Me.OnPropertyChanged("TaxAddressTypeID")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxNameTypeID() As Integer
        Get
            Return Me._TaxNameTypeID
        End Get
        Set
            ' The same holds for TaxNameTypeID and TaxNameType: each is assigned on its own.
            Me._TaxNameTypeID = value
            Me.OnPropertyChanged("TaxNameTypeID")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedBy() As String
        Get
            Return Me._ModifiedBy
        End Get
        Set
            ' The caller supplies ModifiedBy; the setter neither stamps nor checks it.
            Me._ModifiedBy = value
            Me.OnPropertyChanged("ModifiedBy")
        End Set
    End Property
    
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
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxAddressType() As TaxAddressType
        Get
            Return Me._TaxAddressType
        End Get
        Set
            ' Setting the reference leaves TaxAddressTypeID as it was, so both must be assigned to
            ' keep them consistent.
            Me._TaxAddressType = value
            Me.OnPropertyChanged("TaxAddressType")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxNameType() As TaxNameType
        Get
            Return Me._TaxNameType
        End Get
        Set
            Me._TaxNameType = value
            Me.OnPropertyChanged("TaxNameType")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is called when a property value is changed.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' This is the same guard as in CustomerSite: no args object is created when no handler is
        ' attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' TaxAddressType is a lookup type keyed by TaxAddressTypeID. CustomerPayoutSetting refers to it
''' both by that integer and by a TaxAddressType reference.
''' </summary>
<EntitySetAttribute("TaxAddressTypes"),  _
 DataServiceKeyAttribute("TaxAddressTypeID")>  _
Public Class TaxAddressType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxAddressTypeID As Integer
    
    ''' <summary>
    ''' The description is not a factory parameter, so it stays Nothing unless set.
    ''' </summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxAddressTypeDescription As String
    
    '''<summary>
    '''Create a new TaxAddressType object.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateTaxAddressType(ByVal taxAddressTypeID As Integer) As TaxAddressType
        ' Creates an entry with only its key. For example, CreateTaxAddressType(2) gives
        ' TaxAddressTypeID 2 and TaxAddressTypeDescription Nothing.
        Dim addressType As TaxAddressType = New TaxAddressType
        addressType.TaxAddressTypeID = taxAddressTypeID
        Return addressType
    End Function
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxAddressTypeID() As Integer
        Get
            Return Me._TaxAddressTypeID
        End Get
        Set
            ' Because TaxAddressTypeID is the key, assigning it changes which entry the object
            ' identifies.
            Me._TaxAddressTypeID = value
            Me.OnPropertyChanged("TaxAddressTypeID")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxAddressTypeDescription() As String
        Get
            Return Me._TaxAddressTypeDescription
        End Get
        Set
            ' Any string, including Nothing, is stored, and the event still fires.
            Me._TaxAddressTypeDescription = value
            Me.OnPropertyChanged("TaxAddressTypeDescription")
        End Set
    End Property
    
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is called when a property value is changed.
    '''</summary>
    <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' This check for subscribers matches the other two classes, so all three entity types
        ' notify in the same way.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

End Namespace
