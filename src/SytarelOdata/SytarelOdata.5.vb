' Defines client-side entity classes for an OData data service; their attributes map each class to
' an entity set and a key property or, for CountryRegion, a two-part key. Every class follows the
' same pattern: private fields hold the values, each property setter stores the new value and then
' calls OnPropertyChanged with the property's name, and OnPropertyChanged raises PropertyChanged
' only when a handler is attached. The shared Create functions build an instance and fill its key
' and non-optional values through those same setters. Country exposes its regions as a
' DataServiceCollection of CountryRegion, and each CountryRegion points back to its Country, but
' no code here keeps the two sides consistent.
#Region "Generated code"

Option Strict On
Option Explicit On

Namespace SytarelOdata
    
    '''<summary>
    '''There are no comments for BillStatus in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("BillStatuses"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("BillStatusID")>  _
    Public Class BillStatus
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the entity key named in DataServiceKeyAttribute; as an Integer it is 0 until set,
        ''' so a BillStatus made with New rather than CreateBillStatus has key 0.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BillStatusID As Integer
        
        ''' <summary>
        ''' Nothing until assigned; CreateBillStatus leaves it unset, so it is the optional part of
        ''' the entity.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BillStatusDescription As String
        
        '''<summary>
        '''Create a new BillStatus object.
        '''</summary>
        '''<param name="billStatusID">Initial value of BillStatusID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateBillStatus(ByVal billStatusID As Integer) As BillStatus
            ' The new object has no handlers attached yet, so the setter's call to
            ' OnPropertyChanged finds no subscriber and raises nothing while the key is filled in.
            Dim newBillStatus As BillStatus = New BillStatus()
            newBillStatus.BillStatusID = billStatusID
            Return newBillStatus
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BillStatusID() As Integer
            Get
                Return Me._BillStatusID
            End Get
            Set
                ' Stores first and notifies second, so a handler that reads BillStatusID from the
                ' sender sees the new value; there is no equality check, so assigning the current
                ' value again still raises the event.
                Me._BillStatusID = value
                Me.OnPropertyChanged("BillStatusID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BillStatusDescription() As String
            Get
                Return Me._BillStatusDescription
            End Get
            Set
                Me._BillStatusDescription = value
                Me.OnPropertyChanged("BillStatusDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive the sender and the name of the changed property, taken from the
        ''' string literal each setter passes to OnPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the
            ' PropertyChanged event; it is Nothing while no handler is attached, and in that case
            ' this check skips creating the event arguments.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' The name is passed on exactly as given, so renaming a property also means
                ' updating the string literal in its setter, or listeners will be told about a
                ' name that no longer exists.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''There are no comments for BillType in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("BillTypes"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("BillTypeID")>  _
    Public Class BillType
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BillTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BillTypeDescription As String
        
        '''<summary>
        '''Create a new BillType object.
        '''</summary>
        '''<param name="billTypeID">Initial value of BillTypeID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateBillType(ByVal billTypeID As Integer) As BillType
            ' Same pattern as CreateBillStatus: only the key is set, and BillTypeDescription stays
            ' Nothing until assigned.
            Dim newBillType As BillType = New BillType()
            newBillType.BillTypeID = billTypeID
            Return newBillType
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BillTypeID() As Integer
            Get
                Return Me._BillTypeID
            End Get
            Set
                ' For example, setting BillTypeID to 7 on an object whose ID is already 7 still
                ' stores 7 and raises PropertyChanged with "BillTypeID".
                Me._BillTypeID = value
                Me.OnPropertyChanged("BillTypeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BillTypeDescription() As String
            Get
                Return Me._BillTypeDescription
            End Get
            Set
                Me._BillTypeDescription = value
                Me.OnPropertyChanged("BillTypeDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Overridable, so a subclass can add work for every property change; an override that does
        ''' not call this base version stops the event from being raised.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''There are no comments for Country in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("Countries"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("CountryCode")>  _
    Public Class Country
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String key; nothing here rejects Nothing or an empty string, so a Country can hold
        ''' either as its key.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CountryCode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CountryDescription As String
        
        ''' <summary>
        ''' SortOrder is a non-nullable Integer, which is why CreateCountry takes it alongside the
        ''' key; if it is never set it stays 0.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SortOrder As Integer
        
        ''' <summary>
        ''' Starts as an empty collection in TrackingMode.None, so Regions is never Nothing on a new
        ''' Country and changes to this collection are not tracked by a DataServiceContext.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Regions As Global.System.Data.Services.Client.DataServiceCollection(Of CountryRegion) = New Global.System.Data.Services.Client.DataServiceCollection(Of CountryRegion)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        '''<summary>
        '''Create a new Country object.
        '''</summary>
        '''<param name="countryCode">Initial value of CountryCode.</param>
        '''<param name="sortOrder">Initial value of SortOrder.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCountry(ByVal countryCode As String, ByVal sortOrder As Integer) As Country
            ' For example, CreateCountry("XY", 3) yields CountryCode "XY", SortOrder 3,
            ' CountryDescription Nothing and an empty Regions collection.
            Dim newCountry As Country = New Country()
            newCountry.CountryCode = countryCode
            newCountry.SortOrder = sortOrder
            Return newCountry
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CountryCode() As String
            Get
                Return Me._CountryCode
            End Get
            Set
                Me._CountryCode = value
                Me.OnPropertyChanged("CountryCode")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CountryDescription() As String
            Get
                Return Me._CountryDescription
            End Get
            Set
                Me._CountryDescription = value
                Me.OnPropertyChanged("CountryDescription")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Return Me._SortOrder
            End Get
            Set
                ' Raises "SortOrder" even though CreateCountry sets it right after the key, so
                ' listeners attached later do not see those initial assignments.
                Me._SortOrder = value
                Me.OnPropertyChanged("SortOrder")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Regions() As Global.System.Data.Services.Client.DataServiceCollection(Of CountryRegion)
            Get
                Return Me._Regions
            End Get
            Set
                ' Replacing the collection only swaps the reference and raises "Regions"; the
                ' previous collection and its items are left as they were, and Nothing is
                ' accepted, after which code that enumerates Regions must check for it.
                Me._Regions = value
                Me.OnPropertyChanged("Regions")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Same guard as in the other classes: when no handler is attached, no event arguments
            ' are created.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''There are no comments for CountryRegion in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("CountryRegions"),  _
     System.Data.Services.Common.DataServiceKeyAttribute(New String() {"CountryCode", "RegionCode"})>  _
    Public Class CountryRegion
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Together with _RegionCode it forms the composite key listed in DataServiceKeyAttribute,
        ''' so two regions may share a RegionCode as long as their CountryCode differs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CountryCode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RegionCode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RegionDescription As String
        
        ''' <summary>
        ''' Separate from Country.SortOrder; each region carries its own value, which is 0 unless
        ''' set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SortOrder As Integer
        
        ''' <summary>
        ''' Reference to the owning Country; it starts as Nothing, and CreateCountryRegion does not
        ''' set it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Country As Country
        
        '''<summary>
        '''Create a new CountryRegion object.
        '''</summary>
        '''<param name="countryCode">Initial value of CountryCode.</param>
        '''<param name="regionCode">Initial value of RegionCode.</param>
        '''<param name="sortOrder">Initial value of SortOrder.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCountryRegion(ByVal countryCode As String, ByVal regionCode As String, ByVal sortOrder As Integer) As CountryRegion
            ' For example, CreateCountryRegion("XY", "R1", 2) gives a region keyed by the pair
            ' ("XY", "R1") with SortOrder 2, RegionDescription Nothing and Country Nothing.
            Dim newCountryRegion As CountryRegion = New CountryRegion()
            newCountryRegion.CountryCode = countryCode
            newCountryRegion.RegionCode = regionCode
            newCountryRegion.SortOrder = sortOrder
            Return newCountryRegion
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CountryCode() As String
            Get
                Return Me._CountryCode
            End Get
            Set
                ' Changing CountryCode neither updates Country nor moves this object between any
                ' Country's Regions collections; the key part and the reference are stored
                ' independently.
                Me._CountryCode = value
                Me.OnPropertyChanged("CountryCode")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RegionCode() As String
            Get
                Return Me._RegionCode
            End Get
            Set
                ' Changing a key part of an object that is already in use changes its identity as
                ' seen by the composite key, while the object reference stays the same.
                Me._RegionCode = value
                Me.OnPropertyChanged("RegionCode")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RegionDescription() As String
            Get
                Return Me._RegionDescription
            End Get
            Set
                Me._RegionDescription = value
                Me.OnPropertyChanged("RegionDescription")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Return Me._SortOrder
            End Get
            Set
                Me._SortOrder = value
                Me.OnPropertyChanged("SortOrder")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Country() As Country
            Get
                Return Me._Country
            End Get
            Set
                ' Assigning a Country sets only this back reference; the region is not added to
                ' that Country's Regions collection, and CountryCode is not copied from it.
                Me._Country = value
                Me.OnPropertyChanged("Country")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Listeners registered after creation see only later changes, because the Create
            ' function's assignments ran before any handler could be attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
    End Class
    
End Namespace


#End Region
