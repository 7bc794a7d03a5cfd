Namespace SytarelOdata
''' <summary>
''' There are no comments for OrderDetail in the schema.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("OrderDetails")> _
<Global.System.Data.Services.Common.DataServiceKeyAttribute("OrderDetailID")> _
Public Class OrderDetail
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new OrderDetail object.
    ''' </summary>
    ''' <param name="orderDetailID">Initial value of OrderDetailID.</param>
    ''' <param name="orderID">Initial value of OrderID.</param>
    ''' <param name="itemID">Initial value of ItemID.</param>
    ''' <param name="quantity">Initial value of Quantity.</param>
    ''' <param name="priceEach">Initial value of PriceEach.</param>
    ''' <param name="priceTotal">Initial value of PriceTotal.</param>
    ''' <param name="tax">Initial value of Tax.</param>
    ''' <param name="weightEach">Initial value of WeightEach.</param>
    ''' <param name="weight">Initial value of Weight.</param>
    ''' <param name="businessVolumeEach">Initial value of BusinessVolumeEach.</param>
    ''' <param name="businessVolume">Initial value of BusinessVolume.</param>
    ''' <param name="commissionableVolumeEach">Initial value of CommissionableVolumeEach.</param>
    ''' <param name="commissionableVolume">Initial value of CommissionableVolume.</param>
    ''' <param name="other1Each">Initial value of Other1Each.</param>
    ''' <param name="other1">Initial value of Other1.</param>
    ''' <param name="other2Each">Initial value of Other2Each.</param>
    ''' <param name="other2">Initial value of Other2.</param>
    ''' <param name="other3Each">Initial value of Other3Each.</param>
    ''' <param name="other3">Initial value of Other3.</param>
    ''' <param name="other4Each">Initial value of Other4Each.</param>
    ''' <param name="other4">Initial value of Other4.</param>
    ''' <param name="other5Each">Initial value of Other5Each.</param>
    ''' <param name="other5">Initial value of Other5.</param>
    ''' <param name="other6Each">Initial value of Other6Each.</param>
    ''' <param name="other6">Initial value of Other6.</param>
    ''' <param name="other7Each">Initial value of Other7Each.</param>
    ''' <param name="other7">Initial value of Other7.</param>
    ''' <param name="other8Each">Initial value of Other8Each.</param>
    ''' <param name="other8">Initial value of Other8.</param>
    ''' <param name="other9Each">Initial value of Other9Each.</param>
    ''' <param name="other9">Initial value of Other9.</param>
    ''' <param name="other10Each">Initial value of Other10Each.</param>
    ''' <param name="other10">Initial value of Other10.</param>
    ''' <param name="taxable">Initial value of Taxable.</param>
    ''' <param name="fedTax">Initial value of FedTax.</param>
    ''' <param name="stateTax">Initial value of StateTax.</param>
    ''' <param name="cityTax">Initial value of CityTax.</param>
    ''' <param name="cityLocalTax">Initial value of CityLocalTax.</param>
    ''' <param name="countyTax">Initial value of CountyTax.</param>
    ''' <param name="countyLocalTax">Initial value of CountyLocalTax.</param>
    ''' <param name="manualTax">Initial value of ManualTax.</param>
    ''' <param name="isStateTaxOverride">Initial value of IsStateTaxOverride.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateOrderDetail(ByVal orderDetailID As Global.System.Int32, ByVal orderID As Global.System.Int32, ByVal itemID As Global.System.Int32, ByVal quantity As Global.System.Decimal, ByVal priceEach As Global.System.Decimal, ByVal priceTotal As Global.System.Decimal, ByVal tax As Global.System.Decimal, ByVal weightEach As Global.System.Decimal, ByVal weight As Global.System.Decimal, ByVal businessVolumeEach As Global.System.Decimal, ByVal businessVolume As Global.System.Decimal, ByVal commissionableVolumeEach As Global.System.Decimal, ByVal commissionableVolume As Global.System.Decimal, ByVal other1Each As Global.System.Decimal, ByVal other1 As Global.System.Decimal, ByVal other2Each As Global.System.Decimal, ByVal other2 As Global.System.Decimal, ByVal other3Each As Global.System.Decimal, ByVal other3 As Global.System.Decimal, ByVal other4Each As Global.System.Decimal, ByVal other4 As Global.System.Decimal, ByVal other5Each As Global.System.Decimal, ByVal other5 As Global.System.Decimal, ByVal other6Each As Global.System.Decimal, ByVal other6 As Global.System.Decimal, ByVal other7Each As Global.System.Decimal, ByVal other7 As Global.System.Decimal, ByVal other8Each As Global.System.Decimal, ByVal other8 As Global.System.Decimal, ByVal other9Each As Global.System.Decimal, ByVal other9 As Global.System.Decimal, ByVal other10Each As Global.System.Decimal, ByVal other10 As Global.System.Decimal, ByVal taxable As Global.System.Decimal, ByVal fedTax As Global.System.Decimal, ByVal stateTax As Global.System.Decimal, ByVal cityTax As Global.System.Decimal, ByVal cityLocalTax As Global.System.Decimal, ByVal countyTax As Global.System.Decimal, ByVal countyLocalTax As Global.System.Decimal, ByVal manualTax As Global.System.Decimal, ByVal isStateTaxOverride As Global.System.Boolean) As OrderDetail
        ' The factory takes every value that cannot be null: 41 non-nullable numbers and
        ' IsStateTaxOverride, 42 parameters in all. It assigns each one through its property
        ' setter, so each assignment raises PropertyChanged. On a freshly constructed object
        ' nothing has subscribed yet, so those 42 events reach no handler. ItemCode,
        ' ItemDescription, ParentItemID, ParentItemCode, Reference1 and Order are not parameters
        ' and stay Nothing. Values are copied as given, with no range or consistency check.
        Dim detail As OrderDetail = New OrderDetail()
        ' OrderDetailID is the key declared for this type, so the client addresses this record by
        ' it within the OrderDetails set; for example, OrderDetailID 5 gives OrderDetails(5). The
        ' factory does not check that the value is unique or nonzero.
        detail.OrderDetailID = orderDetailID
        ' OrderID is set here, but the Order navigation property stays Nothing. This class never
        ' keeps the two in step.
        detail.OrderID = orderID
        detail.ItemID = itemID
        detail.Quantity = quantity
        detail.PriceEach = priceEach
        ' PriceTotal is stored exactly as passed and is not derived from the two values before it.
        ' For example, quantity 3 and priceEach 2.50 with priceTotal 5.00 produce a record that
        ' holds 5.00, not 7.50.
        detail.PriceTotal = priceTotal
        detail.Tax = tax
        detail.WeightEach = weightEach
        detail.Weight = weight
        detail.BusinessVolumeEach = businessVolumeEach
        detail.BusinessVolume = businessVolume
        detail.CommissionableVolumeEach = commissionableVolumeEach
        detail.CommissionableVolume = commissionableVolume
        ' Each OtherNEach and OtherN pair follows the same rule as the price pair: both values are
        ' stored as passed, and neither is computed from Quantity.
        detail.Other1Each = other1Each
        detail.Other1 = other1
        detail.Other2Each = other2Each
        detail.Other2 = other2
        detail.Other3Each = other3Each
        detail.Other3 = other3
        detail.Other4Each = other4Each
        detail.Other4 = other4
        detail.Other5Each = other5Each
        detail.Other5 = other5
        detail.Other6Each = other6Each
        detail.Other6 = other6
        detail.Other7Each = other7Each
        detail.Other7 = other7
        detail.Other8Each = other8Each
        detail.Other8 = other8
        detail.Other9Each = other9Each
        detail.Other9 = other9
        detail.Other10Each = other10Each
        detail.Other10 = other10
        ' Tax and the separate FedTax, StateTax, CityTax, CityLocalTax, CountyTax, CountyLocalTax
        ' and ManualTax values are stored independently. StateTax 1.00 and CityTax 0.25 leave Tax
        ' at whatever was passed for it, because nothing here sums the parts.
        detail.Taxable = taxable
        detail.FedTax = fedTax
        detail.StateTax = stateTax
        detail.CityTax = cityTax
        detail.CityLocalTax = cityLocalTax
        detail.CountyTax = countyTax
        detail.CountyLocalTax = countyLocalTax
        detail.ManualTax = manualTax
        ' IsStateTaxOverride does not change any tax amount inside this class; it is only stored
        ' and reported.
        detail.IsStateTaxOverride = isStateTaxOverride
        ' The returned object holds no reference to any data service context. The service learns
        ' of it only after the caller hands it to a context or a tracked collection.
        Return detail
    End Function
    #End Region
    #Region "Simple Properties"
    
    ''' <summary>
    ''' There are no comments for Property OrderDetailID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OrderDetailID() As Global.System.Int32
        Get
            Return Me._OrderDetailID
        End Get
        Set
            ' Every setter stores the field before raising PropertyChanged, so a handler that
            ' reads the property back sees the new value. There is no check against the old value,
            ' so assigning the same number again still raises the event. If a handler throws, the
            ' exception reaches the caller of the setter, and the field has already changed.
            Me._OrderDetailID = value
            ' The string passed here must match the property name exactly. Listeners use this name
            ' to find which property changed, so a renamed property with a stale string would
            ' report a change to a name that no longer exists.
            Me.OnPropertyChanged("OrderDetailID")
        End Set
    End Property
    ''' <summary>
    ''' Until assigned, this field holds the Int32 default of 0, as do OrderID and ItemID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OrderDetailID As Global.System.Int32
    
    ''' <summary>
    ''' There are no comments for Property OrderID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OrderID() As Global.System.Int32
        Get
            Return Me._OrderID
        End Get
        Set
            Me._OrderID = value
            ' Changing OrderID raises PropertyChanged for OrderID only, not for Order, even though
            ' both describe the same parent.
            Me.OnPropertyChanged("OrderID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OrderID As Global.System.Int32
    
    ''' <summary>
    ''' There are no comments for Property ItemID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemID() As Global.System.Int32
        Get
            Return Me._ItemID
        End Get
        Set
            Me._ItemID = value
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemID As Global.System.Int32
    
    ''' <summary>
    ''' There are no comments for Property ItemCode in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemCode() As Global.System.String
        Get
            Return Me._ItemCode
        End Get
        Set
            ' ItemCode may be Nothing, because the factory does not set it. Code that reads it
            ' must allow for a missing value.
            Me._ItemCode = value
            Me.OnPropertyChanged("ItemCode")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemCode As Global.System.String
    
    ''' <summary>
    ''' There are no comments for Property ItemDescription in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemDescription() As Global.System.String
        Get
            Return Me._ItemDescription
        End Get
        Set
            ' ItemDescription, like ItemCode, is not part of the factory and stays Nothing until a
            ' setter or the service fills it.
            Me._ItemDescription = value
            Me.OnPropertyChanged("ItemDescription")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemDescription As Global.System.String
    
    ''' <summary>
    ''' There are no comments for Property Quantity in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Quantity() As Global.System.Decimal
        Get
            Return Me._Quantity
        End Get
        Set
            ' Quantity is a Decimal, so fractional quantities such as 1.5 can be held. Zero and
            ' negative values are accepted, because the setter checks nothing.
            Me._Quantity = value
            ' Quantity raises PropertyChanged only for itself. A listener that shows PriceTotal,
            ' Weight or the volumes gets no separate event for them when Quantity changes.
            Me.OnPropertyChanged("Quantity")
        End Set
    End Property
    ''' <summary>
    ''' Numeric fields start at the Decimal default of 0 when the object is built with New rather
    ''' than through the factory.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Quantity As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property PriceEach in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PriceEach() As Global.System.Decimal
        Get
            Return Me._PriceEach
        End Get
        Set
            Me._PriceEach = value
            ' Like every other setter, this one raises PropertyChanged with its own property name.
            ' It raises no event for PriceTotal, even though the two values are related.
            Me.OnPropertyChanged("PriceEach")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PriceEach As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property PriceTotal in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PriceTotal() As Global.System.Decimal
        Get
            Return Me._PriceTotal
        End Get
        Set
            ' Setting PriceTotal does not recompute it from Quantity or PriceEach. Setting either
            ' of those later also leaves PriceTotal unchanged. With Quantity changed from 2 to 3
            ' and PriceEach at 2.50, PriceTotal stays at 5.00 until it is set again.
            Me._PriceTotal = value
            Me.OnPropertyChanged("PriceTotal")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PriceTotal As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Tax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Tax() As Global.System.Decimal
        Get
            Return Me._Tax
        End Get
        Set
            Me._Tax = value
            Me.OnPropertyChanged("Tax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Tax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property WeightEach in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property WeightEach() As Global.System.Decimal
        Get
            Return Me._WeightEach
        End Get
        Set
            Me._WeightEach = value
            Me.OnPropertyChanged("WeightEach")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _WeightEach As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Weight in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Weight() As Global.System.Decimal
        Get
            Return Me._Weight
        End Get
        Set
            ' Weight is stored apart from WeightEach and Quantity. A WeightEach of 0.4 with
            ' Quantity 10 does not make Weight 4 unless a caller sets it.
            Me._Weight = value
            Me.OnPropertyChanged("Weight")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Weight As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property BusinessVolumeEach in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property BusinessVolumeEach() As Global.System.Decimal
        Get
            Return Me._BusinessVolumeEach
        End Get
        Set
            Me._BusinessVolumeEach = value
            Me.OnPropertyChanged("BusinessVolumeEach")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _BusinessVolumeEach As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property BusinessVolume in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property BusinessVolume() As Global.System.Decimal
        Get
            Return Me._BusinessVolume
        End Get
        Set
            ' BusinessVolume is stored apart from BusinessVolumeEach. Changing either value or
            ' Quantity leaves the other unchanged.
            Me._BusinessVolume = value
            Me.OnPropertyChanged("BusinessVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _BusinessVolume As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property CommissionableVolumeEach in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CommissionableVolumeEach() As Global.System.Decimal
        Get
            Return Me._CommissionableVolumeEach
        End Get
        Set
            Me._CommissionableVolumeEach = value
            Me.OnPropertyChanged("CommissionableVolumeEach")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CommissionableVolumeEach As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property CommissionableVolume in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CommissionableVolume() As Global.System.Decimal
        Get
            Return Me._CommissionableVolume
        End Get
        Set
            ' CommissionableVolume is stored apart from CommissionableVolumeEach and Quantity,
            ' with the same independence as the other per-unit and total pairs.
            Me._CommissionableVolume = value
            Me.OnPropertyChanged("CommissionableVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CommissionableVolume As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other1Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other1Each() As Global.System.Decimal
        Get
            Return Me._Other1Each
        End Get
        Set
            Me._Other1Each = value
            Me.OnPropertyChanged("Other1Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other1Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other1 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other1() As Global.System.Decimal
        Get
            Return Me._Other1
        End Get
        Set
            Me._Other1 = value
            Me.OnPropertyChanged("Other1")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other1 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other2Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other2Each() As Global.System.Decimal
        Get
            Return Me._Other2Each
        End Get
        Set
            Me._Other2Each = value
            Me.OnPropertyChanged("Other2Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other2Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other2 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other2() As Global.System.Decimal
        Get
            Return Me._Other2
        End Get
        Set
            Me._Other2 = value
            Me.OnPropertyChanged("Other2")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other2 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other3Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other3Each() As Global.System.Decimal
        Get
            Return Me._Other3Each
        End Get
        Set
            Me._Other3Each = value
            Me.OnPropertyChanged("Other3Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other3Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other3 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other3() As Global.System.Decimal
        Get
            Return Me._Other3
        End Get
        Set
            Me._Other3 = value
            Me.OnPropertyChanged("Other3")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other3 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other4Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other4Each() As Global.System.Decimal
        Get
            Return Me._Other4Each
        End Get
        Set
            Me._Other4Each = value
            Me.OnPropertyChanged("Other4Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other4Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other4 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other4() As Global.System.Decimal
        Get
            Return Me._Other4
        End Get
        Set
            Me._Other4 = value
            Me.OnPropertyChanged("Other4")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other4 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other5Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other5Each() As Global.System.Decimal
        Get
            Return Me._Other5Each
        End Get
        Set
            Me._Other5Each = value
            Me.OnPropertyChanged("Other5Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other5Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other5 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other5() As Global.System.Decimal
        Get
            Return Me._Other5
        End Get
        Set
            Me._Other5 = value
            Me.OnPropertyChanged("Other5")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other5 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other6Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other6Each() As Global.System.Decimal
        Get
            Return Me._Other6Each
        End Get
        Set
            Me._Other6Each = value
            Me.OnPropertyChanged("Other6Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other6Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other6 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other6() As Global.System.Decimal
        Get
            Return Me._Other6
        End Get
        Set
            Me._Other6 = value
            Me.OnPropertyChanged("Other6")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other6 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other7Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other7Each() As Global.System.Decimal
        Get
            Return Me._Other7Each
        End Get
        Set
            Me._Other7Each = value
            Me.OnPropertyChanged("Other7Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other7Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other7 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other7() As Global.System.Decimal
        Get
            Return Me._Other7
        End Get
        Set
            Me._Other7 = value
            Me.OnPropertyChanged("Other7")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other7 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other8Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other8Each() As Global.System.Decimal
        Get
            Return Me._Other8Each
        End Get
        Set
            Me._Other8Each = value
            Me.OnPropertyChanged("Other8Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other8Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other8 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other8() As Global.System.Decimal
        Get
            Return Me._Other8
        End Get
        Set
            Me._Other8 = value
            Me.OnPropertyChanged("Other8")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other8 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other9Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other9Each() As Global.System.Decimal
        Get
            Return Me._Other9Each
        End Get
        Set
            Me._Other9Each = value
            Me.OnPropertyChanged("Other9Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other9Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other9 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other9() As Global.System.Decimal
        Get
            Return Me._Other9
        End Get
        Set
            Me._Other9 = value
            Me.OnPropertyChanged("Other9")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other9 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other10Each in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other10Each() As Global.System.Decimal
        Get
            Return Me._Other10Each
        End Get
        Set
            Me._Other10Each = value
            Me.OnPropertyChanged("Other10Each")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other10Each As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Other10 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Other10() As Global.System.Decimal
        Get
            Return Me._Other10
        End Get
        Set
            Me._Other10 = value
            Me.OnPropertyChanged("Other10")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Other10 As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property Taxable in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Taxable() As Global.System.Decimal
        Get
            Return Me._Taxable
        End Get
        Set
            ' Taxable is a Decimal amount, not a flag. Like the other numbers, it starts at 0
            ' until it is set.
            Me._Taxable = value
            Me.OnPropertyChanged("Taxable")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Taxable As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property FedTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property FedTax() As Global.System.Decimal
        Get
            Return Me._FedTax
        End Get
        Set
            Me._FedTax = value
            Me.OnPropertyChanged("FedTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _FedTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property StateTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property StateTax() As Global.System.Decimal
        Get
            Return Me._StateTax
        End Get
        Set
            Me._StateTax = value
            Me.OnPropertyChanged("StateTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _StateTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property CityTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CityTax() As Global.System.Decimal
        Get
            Return Me._CityTax
        End Get
        Set
            Me._CityTax = value
            Me.OnPropertyChanged("CityTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CityTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property CityLocalTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CityLocalTax() As Global.System.Decimal
        Get
            Return Me._CityLocalTax
        End Get
        Set
            Me._CityLocalTax = value
            Me.OnPropertyChanged("CityLocalTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CityLocalTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property CountyTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CountyTax() As Global.System.Decimal
        Get
            Return Me._CountyTax
        End Get
        Set
            Me._CountyTax = value
            Me.OnPropertyChanged("CountyTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CountyTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property CountyLocalTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CountyLocalTax() As Global.System.Decimal
        Get
            Return Me._CountyLocalTax
        End Get
        Set
            Me._CountyLocalTax = value
            Me.OnPropertyChanged("CountyLocalTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CountyLocalTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property ManualTax in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ManualTax() As Global.System.Decimal
        Get
            Return Me._ManualTax
        End Get
        Set
            Me._ManualTax = value
            Me.OnPropertyChanged("ManualTax")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ManualTax As Global.System.Decimal
    
    ''' <summary>
    ''' There are no comments for Property IsStateTaxOverride in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property IsStateTaxOverride() As Global.System.Boolean
        Get
            Return Me._IsStateTaxOverride
        End Get
        Set
            ' IsStateTaxOverride defaults to False on an object built with New. The factory always
            ' assigns it explicitly.
            Me._IsStateTaxOverride = value
            ' Changing IsStateTaxOverride raises PropertyChanged for this property only. No event
            ' is raised for StateTax or Tax.
            Me.OnPropertyChanged("IsStateTaxOverride")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _IsStateTaxOverride As Global.System.Boolean
    
    ''' <summary>
    ''' There are no comments for Property ParentItemID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ParentItemID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' When no value is held, HasValue is False, and reading .Value on the result throws
            ' InvalidOperationException. Check HasValue first, or use GetValueOrDefault.
            Return Me._ParentItemID
        End Get
        Set
            ' Nothing is accepted here and clears the value. The factory never sets this property,
            ' so it stays Nothing until assigned.
            Me._ParentItemID = value
            Me.OnPropertyChanged("ParentItemID")
        End Set
    End Property
    ''' <summary>
    ''' This field starts as an empty Nullable, so ParentItemID reports no value until one is
    ''' assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ParentItemID As Global.System.Nullable(Of Global.System.Int32)
    
    ''' <summary>
    ''' There are no comments for Property ParentItemCode in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ParentItemCode() As Global.System.String
        Get
            Return Me._ParentItemCode
        End Get
        Set
            ' ParentItemCode is stored independently of ParentItemID. Setting one does not set or
            ' clear the other.
            Me._ParentItemCode = value
            Me.OnPropertyChanged("ParentItemCode")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ParentItemCode As Global.System.String
    
    ''' <summary>
    ''' There are no comments for Property Reference1 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Reference1() As Global.System.String
        Get
            Return Me._Reference1
        End Get
        Set
            ' Reference1 accepts any string, including Nothing, with no length check in this
            ' class.
            Me._Reference1 = value
            Me.OnPropertyChanged("Reference1")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Reference1 As Global.System.String
    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' There are no comments for Order in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Order() As Order
        Get
            ' The getter only returns the stored field and never contacts the service. Order reads
            ' as Nothing until it is assigned or filled when the order is loaded.
            Return Me._Order
        End Get
        Set
            ' Assigning Order does not change OrderID, and assigning OrderID does not change
            ' Order. A caller that sets one must set the other if both are read later.
            Me._Order = value
            ' Changing Order raises PropertyChanged for Order only. Listeners watching OrderID are
            ' not told.
            Me.OnPropertyChanged("Order")
        End Set
    End Property
    ''' <summary>
    ''' This field starts as Nothing. Assigning an Order object here stores only the reference and
    ''' sends nothing to the service.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Order As Order
    #End Region
    #Region "INotifyPropertyChanged Members"
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that called the setter. A setter called from a
    ''' worker thread runs every attached handler on that thread, including handlers added by
    ''' Windows Forms data binding.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class routes through this method. An override that does not call
    ''' MyBase.OnPropertyChanged therefore silences every change notification from this object.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As Global.System.String)
        ' RaiseEvent does nothing when no handler is attached, so objects that nothing listens to
        ' need no null check. Each call builds a new PropertyChangedEventArgs holding only the
        ' name, so handlers must read the new value from the object itself.
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
    #End Region
End Class
End Namespace
