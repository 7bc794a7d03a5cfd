' Holds one auto order as a client-side entity of the "AutoOrders" set, keyed on AutoOrderID. It
' carries scalar columns, two child collections (Details and Schedules) and seven single related
' entities. An instance comes either from CreateAutoOrder, which fills every non-nullable scalar
' in one call, or from the parameterless constructor followed by property writes. Every property
' setter stores the value in its private backing field and then calls OnPropertyChanged, which
' raises PropertyChanged with that property's name, so any subscriber sees each write in the order
' it happens. The constructor creates both child collections, so they start empty rather than
' Nothing.
Namespace SytarelOdata
'''<summary>
'''There are no comments for AutoOrder in the schema.
'''</summary>
<Global.System.Data.Services.Common.EntitySetAttribute("AutoOrders"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("AutoOrderID")>  _
Public Class AutoOrder
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new AutoOrder object.
    '''</summary>
    '''<param name="autoOrderID">Initial value of AutoOrderID.</param>
    '''<param name="customerID">Initial value of CustomerID.</param>
    '''<param name="autoOrderStatusID">Initial value of AutoOrderStatusID.</param>
    '''<param name="frequencyTypeID">Initial value of FrequencyTypeID.</param>
    '''<param name="startDate">Initial value of StartDate.</param>
    '''<param name="warehouseID">Initial value of WarehouseID.</param>
    '''<param name="shipMethodID">Initial value of ShipMethodID.</param>
    '''<param name="autoOrderPaymentTypeID">Initial value of AutoOrderPaymentTypeID.</param>
    '''<param name="autoOrderProcessTypeID">Initial value of AutoOrderProcessTypeID.</param>
    '''<param name="total">Initial value of Total.</param>
    '''<param name="subTotal">Initial value of SubTotal.</param>
    '''<param name="taxTotal">Initial value of TaxTotal.</param>
    '''<param name="shippingTotal">Initial value of ShippingTotal.</param>
    '''<param name="discountTotal">Initial value of DiscountTotal.</param>
    '''<param name="businessVolumeTotal">Initial value of BusinessVolumeTotal.</param>
    '''<param name="commissionableVolumeTotal">Initial value of CommissionableVolumeTotal.</param>
    '''<param name="createdDate">Initial value of CreatedDate.</param>
    '''<param name="modifiedDate">Initial value of ModifiedDate.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateAutoOrder(ByVal autoOrderID As Integer, ByVal customerID As Integer, ByVal autoOrderStatusID As Integer, ByVal frequencyTypeID As Integer, ByVal startDate As Date, ByVal warehouseID As Integer, ByVal shipMethodID As Integer, ByVal autoOrderPaymentTypeID As Integer, ByVal autoOrderProcessTypeID As Integer, ByVal total As Decimal, ByVal subTotal As Decimal, ByVal taxTotal As Decimal, ByVal shippingTotal As Decimal, ByVal discountTotal As Decimal, ByVal businessVolumeTotal As Decimal, ByVal commissionableVolumeTotal As Decimal, ByVal createdDate As Date, ByVal modifiedDate As Date) As AutoOrder
        ' New AutoOrder() runs the constructor first, so Details and Schedules already exist
        ' before any scalar is assigned. Each assignment below goes through the property setter
        ' and raises PropertyChanged, but no handler can be attached to an object created one line
        ' earlier, so these events reach no one.
        Dim newOrder As AutoOrder = New AutoOrder()
        ' AutoOrderID is the member named in DataServiceKeyAttribute, so this value is what the
        ' client uses as the entity's key. Nothing here checks it, so 0 or a negative number is
        ' stored as given.
        newOrder.AutoOrderID = autoOrderID
        ' Only the number is stored; the Customer navigation property stays Nothing, and nothing
        ' in this class loads or matches a Customer from this ID.
        newOrder.CustomerID = customerID
        newOrder.AutoOrderStatusID = autoOrderStatusID
        newOrder.FrequencyTypeID = frequencyTypeID
        ' StartDate, CreatedDate and ModifiedDate are non-nullable Date values, so the factory
        ' requires them. An object built with New alone leaves all three at #1/1/0001# until they
        ' are set.
        newOrder.StartDate = startDate
        newOrder.WarehouseID = warehouseID
        newOrder.ShipMethodID = shipMethodID
        newOrder.AutoOrderPaymentTypeID = autoOrderPaymentTypeID
        newOrder.AutoOrderProcessTypeID = autoOrderProcessTypeID
        ' The totals are copied through unchanged and none is derived from another. For example,
        ' subTotal 100, taxTotal 8, shippingTotal 5 and discountTotal 3 may be passed with total
        ' 0, and Total stays 0; nothing computes 110.
        newOrder.Total = total
        newOrder.SubTotal = subTotal
        newOrder.TaxTotal = taxTotal
        newOrder.ShippingTotal = shippingTotal
        newOrder.DiscountTotal = discountTotal
        ' Business volume and commissionable volume are independent Decimal inputs; neither is
        ' derived from SubTotal or from the child Details.
        newOrder.BusinessVolumeTotal = businessVolumeTotal
        newOrder.CommissionableVolumeTotal = commissionableVolumeTotal
        newOrder.CreatedDate = createdDate
        newOrder.ModifiedDate = modifiedDate
        ' StopDate, CancelledDate, LastRunDate and NextRunDate stay Nothing, and every String and
        ' navigation property stays Nothing. The returned object is not attached to any
        ' DataServiceContext by this method.
        Return newOrder
    End Function
    
    ''' <summary>
    ''' A parameterless constructor lets an instance be created with no values, as the client
    ''' library does when it materializes entities from a service response. Scalars then hold their
    ''' type defaults until set.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The collection starts with no items (Nothing) and with TrackingMode.None, so it is a
        ' plain list bound to no DataServiceContext. Adding to it does not schedule inserts or
        ' links on its own. Because it exists from construction, callers can enumerate or Add
        ' without first checking for Nothing.
        _Details = New Global.System.Data.Services.Client.DataServiceCollection(Of AutoOrderDetail)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        ' Created the same way as Details: empty, untracked and never Nothing on a freshly built
        ' instance.
        _Schedules = New Global.System.Data.Services.Client.DataServiceCollection(Of AutoOrderSchedule)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    End Sub
    
    ''' <summary>
    ''' Every property in this class follows the same pattern: the getter returns the backing field,
    ''' and the setter writes the field and then raises PropertyChanged. No setter validates the
    ''' value or compares it with the old one.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderID() As Integer
        Get
            ' Returns 0 until the key is assigned, either by CreateAutoOrder or by a direct write.
            Return Me._AutoOrderID
        End Get
        Set
            ' The old value is not compared, so writing the same key again still raises
            ' PropertyChanged.
            Me._AutoOrderID = value
            ' The string passed here has to match the property name exactly, because subscribers
            ' filter on it. A property renamed without this literal would leave listeners waiting
            ' for the old name.
            Me.OnPropertyChanged("AutoOrderID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CustomerID() As Integer
        Get
            Return Me._CustomerID
        End Get
        Set
            ' Writing CustomerID does not touch the Customer navigation property, and writing
            ' Customer does not touch CustomerID; the class keeps no link between the two.
            Me._CustomerID = value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderStatusID() As Integer
        Get
            Return Me._AutoOrderStatusID
        End Get
        Set
            ' AutoOrderStatusID and the AutoOrderStatus navigation property are stored separately,
            ' and neither updates the other.
            Me._AutoOrderStatusID = value
            Me.OnPropertyChanged("AutoOrderStatusID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FrequencyTypeID() As Integer
        Get
            Return Me._FrequencyTypeID
        End Get
        Set
            ' FrequencyTypeID is only stored. Nothing in this class uses it to compute NextRunDate
            ' or any other value.
            Me._FrequencyTypeID = value
            Me.OnPropertyChanged("FrequencyTypeID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property StartDate() As Date
        Get
            Return Me._StartDate
        End Get
        Set
            ' This is a non-nullable Date, so "no start date" cannot be expressed. An unset value
            ' reads as #1/1/0001#.
            Me._StartDate = value
            Me.OnPropertyChanged("StartDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            ' StopDate is nullable, so Nothing means no value is set. Readers need to check
            ' HasValue before taking Value, or an InvalidOperationException is thrown.
            Return Me._StopDate
        End Get
        Set
            Me._StopDate = value
            Me.OnPropertyChanged("StopDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CancelledDate() As Global.System.Nullable(Of Date)
        Get
            ' Nothing in this class sets CancelledDate when AutoOrderStatusID changes, and nothing
            ' checks it against StartDate.
            Return Me._CancelledDate
        End Get
        Set
            Me._CancelledDate = value
            Me.OnPropertyChanged("CancelledDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property LastRunDate() As Global.System.Nullable(Of Date)
        Get
            ' LastRunDate and NextRunDate are plain stored values. Neither is advanced by
            ' FrequencyTypeID or by the other.
            Return Me._LastRunDate
        End Get
        Set
            Me._LastRunDate = value
            Me.OnPropertyChanged("LastRunDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property NextRunDate() As Global.System.Nullable(Of Date)
        Get
            ' Nullable like LastRunDate. A caller reading it needs to handle Nothing, which is
            ' what CreateAutoOrder leaves here.
            Return Me._NextRunDate
        End Get
        Set
            Me._NextRunDate = value
            Me.OnPropertyChanged("NextRunDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CurrencyCode() As String
        Get
            ' CurrencyCode is not set by CreateAutoOrder, so it stays Nothing until written. Its
            ' format and length are not checked.
            Return Me._CurrencyCode
        End Get
        Set
            Me._CurrencyCode = value
            Me.OnPropertyChanged("CurrencyCode")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseID() As Integer
        Get
            Return Me._WarehouseID
        End Get
        Set
            ' WarehouseID is stored apart from the Warehouse navigation property; keeping the two
            ' consistent is up to the caller.
            Me._WarehouseID = value
            Me.OnPropertyChanged("WarehouseID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ShipMethodID() As Integer
        Get
            Return Me._ShipMethodID
        End Get
        Set
            ' ShipMethodID is independent of ShipMethod; writing one raises an event only for its
            ' own name.
            Me._ShipMethodID = value
            Me.OnPropertyChanged("ShipMethodID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderPaymentTypeID() As Integer
        Get
            Return Me._AutoOrderPaymentTypeID
        End Get
        Set
            ' The payment type ID and the AutoOrderPaymentType navigation property are written
            ' separately, with no cross-update.
            Me._AutoOrderPaymentTypeID = value
            Me.OnPropertyChanged("AutoOrderPaymentTypeID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderProcessTypeID() As Integer
        Get
            Return Me._AutoOrderProcessTypeID
        End Get
        Set
            ' The process type ID and the AutoOrderProcessType navigation property are also kept
            ' separate.
            Me._AutoOrderProcessTypeID = value
            Me.OnPropertyChanged("AutoOrderProcessTypeID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set
            ' The name, company and address strings that follow accept any value, including
            ' Nothing and the empty string. The two stay distinct, because no setter trims or
            ' normalizes them.
            Me._FirstName = value
            Me.OnPropertyChanged("FirstName")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MiddleName() As String
        Get
            Return Me._MiddleName
        End Get
        Set
            Me._MiddleName = value
            Me.OnPropertyChanged("MiddleName")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set
            Me._LastName = value
            Me.OnPropertyChanged("LastName")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property NameSuffix() As String
        Get
            Return Me._NameSuffix
        End Get
        Set
            Me._NameSuffix = value
            Me.OnPropertyChanged("NameSuffix")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Company() As String
        Get
            Return Me._Company
        End Get
        Set
            Me._Company = value
            Me.OnPropertyChanged("Company")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set
            ' Address1, Address2 and Address3 are three separate fields; no setter moves text
            ' between them.
            Me._Address1 = value
            Me.OnPropertyChanged("Address1")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set
            Me._Address2 = value
            Me.OnPropertyChanged("Address2")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address3() As String
        Get
            Return Me._Address3
        End Get
        Set
            Me._Address3 = value
            Me.OnPropertyChanged("Address3")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set
            ' City, State, Zip, Country and County are stored as given, and nothing checks them
            ' against each other.
            Me._City = value
            Me.OnPropertyChanged("City")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set
            Me._State = value
            Me.OnPropertyChanged("State")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Zip() As String
        Get
            Return Me._Zip
        End Get
        Set
            Me._Zip = value
            Me.OnPropertyChanged("Zip")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Country() As String
        Get
            Return Me._Country
        End Get
        Set
            ' Country and County are different properties with similar names, and each raises
            ' PropertyChanged only under its own name.
            Me._Country = value
            Me.OnPropertyChanged("Country")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property County() As String
        Get
            Return Me._County
        End Get
        Set
            Me._County = value
            Me.OnPropertyChanged("County")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            ' Email is kept as given, with no format check.
            Me._Email = value
            Me.OnPropertyChanged("Email")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me._Phone = value
            Me.OnPropertyChanged("Phone")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            ' Notes is free text with no length limit in this class.
            Me._Notes = value
            Me.OnPropertyChanged("Notes")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Total() As Decimal
        Get
            Return Me._Total
        End Get
        Set
            ' Writing SubTotal, TaxTotal, ShippingTotal or DiscountTotal raises only that
            ' property's event. Total is neither recomputed nor notified, so it changes only when
            ' written directly.
            Me._Total = value
            Me.OnPropertyChanged("Total")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SubTotal() As Decimal
        Get
            Return Me._SubTotal
        End Get
        Set
            Me._SubTotal = value
            Me.OnPropertyChanged("SubTotal")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TaxTotal() As Decimal
        Get
            Return Me._TaxTotal
        End Get
        Set
            Me._TaxTotal = value
            Me.OnPropertyChanged("TaxTotal")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ShippingTotal() As Decimal
        Get
            Return Me._ShippingTotal
        End Get
        Set
            Me._ShippingTotal = value
            Me.OnPropertyChanged("ShippingTotal")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property DiscountTotal() As Decimal
        Get
            Return Me._DiscountTotal
        End Get
        Set
            ' No sign rule is enforced here: the class cannot tell whether a discount of 3 is
            ' stored as 3 or -3, and the caller has to follow one convention.
            Me._DiscountTotal = value
            Me.OnPropertyChanged("DiscountTotal")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property BusinessVolumeTotal() As Decimal
        Get
            Return Me._BusinessVolumeTotal
        End Get
        Set
            ' Like the other totals, BusinessVolumeTotal is not summed from the Details
            ' collection.
            Me._BusinessVolumeTotal = value
            Me.OnPropertyChanged("BusinessVolumeTotal")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CommissionableVolumeTotal() As Decimal
        Get
            Return Me._CommissionableVolumeTotal
        End Get
        Set
            Me._CommissionableVolumeTotal = value
            Me.OnPropertyChanged("CommissionableVolumeTotal")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderDescription() As String
        Get
            Return Me._AutoOrderDescription
        End Get
        Set
            Me._AutoOrderDescription = value
            Me.OnPropertyChanged("AutoOrderDescription")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set
            ' CreatedDate is not set automatically on construction; it holds #1/1/0001# unless
            ' CreateAutoOrder or a caller writes it.
            Me._CreatedDate = value
            Me.OnPropertyChanged("CreatedDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set
            ' ModifiedDate is not refreshed when another property changes. For example, writing
            ' Notes leaves ModifiedDate as it was.
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreatedBy() As String
        Get
            Return Me._CreatedBy
        End Get
        Set
            ' CreatedBy and ModifiedBy are strings that no setter fills in automatically; both
            ' stay Nothing until assigned.
            Me._CreatedBy = value
            Me.OnPropertyChanged("CreatedBy")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedBy() As String
        Get
            Return Me._ModifiedBy
        End Get
        Set
            Me._ModifiedBy = value
            Me.OnPropertyChanged("ModifiedBy")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other11() As String
        Get
            Return Me._Other11
        End Get
        Set
            ' Other11 through Other20 are ten string properties with identical behavior: store the
            ' value, then raise PropertyChanged with the property's own name.
            Me._Other11 = value
            Me.OnPropertyChanged("Other11")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other12() As String
        Get
            Return Me._Other12
        End Get
        Set
            Me._Other12 = value
            Me.OnPropertyChanged("Other12")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other13() As String
        Get
            Return Me._Other13
        End Get
        Set
            Me._Other13 = value
            Me.OnPropertyChanged("Other13")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other14() As String
        Get
            Return Me._Other14
        End Get
        Set
            Me._Other14 = value
            ' Like its neighbors, Other14 starts as Nothing and is never set by CreateAutoOrder.
            Me.OnPropertyChanged("Other14")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other15() As String
        Get
            Return Me._Other15
        End Get
        Set
            Me._Other15 = value
            Me.OnPropertyChanged("Other15")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other16() As String
        Get
            Return Me._Other16
        End Get
        Set
            Me._Other16 = value
            Me.OnPropertyChanged("Other16")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other17() As String
        Get
            Return Me._Other17
        End Get
        Set
            Me._Other17 = value
            Me.OnPropertyChanged("Other17")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other18() As String
        Get
            Return Me._Other18
        End Get
        Set
            Me._Other18 = value
            Me.OnPropertyChanged("Other18")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other19() As String
        Get
            Return Me._Other19
        End Get
        Set
            Me._Other19 = value
            ' Other19 follows the same rules: no validation, and an event on every write,
            ' including a repeated value.
            Me.OnPropertyChanged("Other19")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other20() As String
        Get
            Return Me._Other20
        End Get
        Set
            Me._Other20 = value
            Me.OnPropertyChanged("Other20")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Details() As Global.System.Data.Services.Client.DataServiceCollection(Of AutoOrderDetail)
        Get
            ' Returns the same collection instance each time, so items added through this
            ' reference land in the object's own list.
            Return Me._Details
        End Get
        Set
            ' Assigning replaces the whole collection; items in the previous one are not copied
            ' over. Assigning Nothing is accepted, after which the getter returns Nothing and
            ' callers that Add without checking will fail.
            Me._Details = value
            Me.OnPropertyChanged("Details")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Schedules() As Global.System.Data.Services.Client.DataServiceCollection(Of AutoOrderSchedule)
        Get
            Return Me._Schedules
        End Get
        Set
            ' Replacing Schedules follows the same rule as Details: the old instance is dropped,
            ' and Nothing is allowed.
            Me._Schedules = value
            Me.OnPropertyChanged("Schedules")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Customer() As Customer
        Get
            ' Customer is a single related entity. It stays Nothing until a caller assigns it or
            ' the client library fills it from a response.
            Return Me._Customer
        End Get
        Set
            ' Setting Customer leaves CustomerID as it was, so the two can disagree if only one is
            ' written.
            Me._Customer = value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderStatus() As AutoOrderStatus
        Get
            Return Me._AutoOrderStatus
        End Get
        Set
            ' Assigning AutoOrderStatus changes neither AutoOrderStatusID nor any date on this
            ' object.
            Me._AutoOrderStatus = value
            Me.OnPropertyChanged("AutoOrderStatus")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FrequencyType() As FrequencyType
        Get
            Return Me._FrequencyType
        End Get
        Set
            Me._FrequencyType = value
            Me.OnPropertyChanged("FrequencyType")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Warehouse() As Warehouse
        Get
            Return Me._Warehouse
        End Get
        Set
            ' The Warehouse navigation value is held by reference only; its own WarehouseID is not
            ' read here.
            Me._Warehouse = value
            Me.OnPropertyChanged("Warehouse")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ShipMethod() As ShipMethod
        Get
            Return Me._ShipMethod
        End Get
        Set
            Me._ShipMethod = value
            Me.OnPropertyChanged("ShipMethod")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderPaymentType() As AutoOrderPaymentType
        Get
            Return Me._AutoOrderPaymentType
        End Get
        Set
            ' Like the other navigation setters, this stores the reference and raises an event,
            ' with no null check.
            Me._AutoOrderPaymentType = value
            Me.OnPropertyChanged("AutoOrderPaymentType")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AutoOrderProcessType() As AutoOrderProcessType
        Get
            Return Me._AutoOrderProcessType
        End Get
        Set
            Me._AutoOrderProcessType = value
            Me.OnPropertyChanged("AutoOrderProcessType")
        End Set
    End Property
    
    ''' <summary>
    ''' Implementing INotifyPropertyChanged through this event is what lets a DataServiceCollection
    ''' in tracking mode, or a data binding, observe writes to this entity.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Overridable, so a derived class can intercept every notification. An override
    ''' that does not call this base method stops PropertyChanged from being raised for all
    ''' properties.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' In VB, RaiseEvent with no handlers attached does nothing, so no null check is needed.
        ' Handlers run synchronously before the setter returns, and an exception from a handler
        ' leaves the setter after the backing field has already changed.
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
    
    ''' <summary>
    ''' The backing fields below are read and written only through their matching properties within
    ''' this class, which is what guarantees that each change raises PropertyChanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderStatusID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FrequencyTypeID As Integer
    
    ''' <summary>
    ''' As a Date field, this defaults to #1/1/0001# when the object is built without
    ''' CreateAutoOrder.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _StartDate As Date
    
    ''' <summary>
    ''' Defaults to Nothing, which HasValue reports as False.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _StopDate As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CancelledDate As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LastRunDate As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _NextRunDate As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' String fields default to Nothing, not the empty string.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CurrencyCode As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ShipMethodID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderPaymentTypeID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderProcessTypeID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FirstName As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MiddleName As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LastName As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _NameSuffix As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Company As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Address1 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Address2 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Address3 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _City As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _State As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Zip As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Country As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _County As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Email As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Phone As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Notes As String
    
    ''' <summary>
    ''' Decimal fields default to 0D, so an untouched total reads as zero rather than as missing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Total As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SubTotal As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TaxTotal As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ShippingTotal As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _DiscountTotal As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _BusinessVolumeTotal As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CommissionableVolumeTotal As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderDescription As String
    
    ''' <summary>
    ''' Same default as _StartDate; a value of #1/1/0001# means the field was never written.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreatedDate As Date
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedDate As Date
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreatedBy As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedBy As String
    
    ''' <summary>
    ''' _Other11 through _Other20 all default to Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other11 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other12 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other13 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other14 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other15 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other16 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other17 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other18 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other19 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other20 As String
    
    ''' <summary>
    ''' Assigned in the constructor, so it is non-Nothing unless the Details setter is later given
    ''' Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Details As Global.System.Data.Services.Client.DataServiceCollection(Of AutoOrderDetail)
    
    ''' <summary>
    ''' Also created in the constructor, with the same no-tracking collection as _Details.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Schedules As Global.System.Data.Services.Client.DataServiceCollection(Of AutoOrderSchedule)
    
    ''' <summary>
    ''' Navigation fields default to Nothing; nothing in this class populates them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderStatus As AutoOrderStatus
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FrequencyType As FrequencyType
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Warehouse As Warehouse
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ShipMethod As ShipMethod
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderPaymentType As AutoOrderPaymentType
    
    ''' <summary>
    ''' Last of the navigation fields; like the others, it is written only through its property
    ''' setter, which raises PropertyChanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AutoOrderProcessType As AutoOrderProcessType
    
End Class
End Namespace
