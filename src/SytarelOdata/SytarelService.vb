' Defines five client-side entity classes for an OData service: detail rows and schedule rows that
' each carry an AutoOrderID and an AutoOrder reference, and three classes that pair an integer key
' with a description. Attributes on each class name its entity set and key property. Each value
' sits in a private backing field behind a public property. Each setter stores the value and then
' calls that class's own OnPropertyChanged with the property name, so listeners are told after the
' new value is in place. A Shared Create method per class fills the non-Nullable value-type
' properties, while strings, Nullable values and navigation references keep their defaults until
' assigned. The classes share no state and link to each other only through navigation properties.
Imports System.ComponentModel

Namespace SytarelOdata
''' <summary>
''' The entity set attribute ties instances to the AutoOrderDetails set, and the key attribute makes
''' AutoOrderDetailID the only key. The client library builds the entity's address from that one
''' value, so ID 42 is addressed as AutoOrderDetails(42). The name in the key attribute must match a
''' property on this class, so renaming the property means updating the attribute as well.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("AutoOrderDetails"), _
 System.Data.Services.Common.DataServiceKeyAttribute("AutoOrderDetailID")> _
Public Class AutoOrderDetail
    Implements System.ComponentModel.INotifyPropertyChanged

    #Region "Primitive Properties"

    ''' <summary>
    ''' Like every setter in these classes, this one assigns the field and then raises
    ''' PropertyChanged with the exact property name. It does not compare against the old value, so
    ''' assigning the same ID twice notifies twice. Change tracking such as a DataServiceCollection
    ''' relies on these notifications and matches on the name string, so the literal must be kept in
    ''' step if the property is renamed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderDetailID() As Integer
        Get
            Return Me._AutoOrderDetailID
        End Get
        Set(ByVal value As Integer)
            Me._AutoOrderDetailID = value
            ' The event is raised after the assignment, so a handler that reads AutoOrderDetailID
            ' back sees the new value, not the old one.
            Me.OnPropertyChanged("AutoOrderDetailID")
        End Set
    End Property
    ''' <summary>
    ''' The backing field is read and written only through the property above. Assigning the field
    ''' directly from inside the class would change the value without any PropertyChanged
    ''' notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderDetailID As Integer

    ''' <summary>
    ''' AutoOrderID is held independently of the AutoOrder navigation property further down. Setting
    ''' one never updates the other, so code that moves a detail to another order must set both if
    ''' both are to agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderID() As Integer
        Get
            Return Me._AutoOrderID
        End Get
        Set(ByVal value As Integer)
            Me._AutoOrderID = value
            Me.OnPropertyChanged("AutoOrderID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemID() As Integer
        Get
            Return Me._ItemID
        End Get
        Set(ByVal value As Integer)
            Me._ItemID = value
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemID As Integer

    ''' <summary>
    ''' ItemCode is not set by CreateAutoOrderDetail and stays Nothing until assigned. ItemID and
    ''' ItemCode are separate fields, and nothing in this class keeps them consistent with each
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemCode() As String
        Get
            Return Me._ItemCode
        End Get
        Set(ByVal value As String)
            Me._ItemCode = value
            Me.OnPropertyChanged("ItemCode")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemCode As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemDescription() As String
        Get
            Return Me._ItemDescription
        End Get
        Set(ByVal value As String)
            Me._ItemDescription = value
            Me.OnPropertyChanged("ItemDescription")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemDescription As String

    ''' <summary>
    ''' Quantity and the monetary and volume values are Decimal, so fractional amounts such as 0.1
    ''' are kept exactly rather than as binary floating-point approximations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Quantity() As Decimal
        Get
            Return Me._Quantity
        End Get
        Set(ByVal value As Decimal)
            Me._Quantity = value
            Me.OnPropertyChanged("Quantity")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Quantity As Decimal

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PriceEach() As Decimal
        Get
            Return Me._PriceEach
        End Get
        Set(ByVal value As Decimal)
            Me._PriceEach = value
            Me.OnPropertyChanged("PriceEach")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PriceEach As Decimal

    ''' <summary>
    ''' PriceTotal is stored, not computed. With Quantity 3 and PriceEach 2.50, PriceTotal still
    ''' holds whatever was last assigned, or 0 on an object built with New, rather than 7.50.
    ''' BusinessVolume and CommissionableVolume likewise keep their own values, apart from
    ''' BusinessVolumeEach and CommissionableVolumeEach.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PriceTotal() As Decimal
        Get
            Return Me._PriceTotal
        End Get
        Set(ByVal value As Decimal)
            Me._PriceTotal = value
            Me.OnPropertyChanged("PriceTotal")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PriceTotal As Decimal

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property BusinessVolumeEach() As Decimal
        Get
            Return Me._BusinessVolumeEach
        End Get
        Set(ByVal value As Decimal)
            Me._BusinessVolumeEach = value
            Me.OnPropertyChanged("BusinessVolumeEach")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _BusinessVolumeEach As Decimal

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property BusinessVolume() As Decimal
        Get
            Return Me._BusinessVolume
        End Get
        Set(ByVal value As Decimal)
            Me._BusinessVolume = value
            Me.OnPropertyChanged("BusinessVolume")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _BusinessVolume As Decimal

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CommissionableVolumeEach() As Decimal
        Get
            Return Me._CommissionableVolumeEach
        End Get
        Set(ByVal value As Decimal)
            Me._CommissionableVolumeEach = value
            Me.OnPropertyChanged("CommissionableVolumeEach")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CommissionableVolumeEach As Decimal

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CommissionableVolume() As Decimal
        Get
            Return Me._CommissionableVolume
        End Get
        Set(ByVal value As Decimal)
            Me._CommissionableVolume = value
            Me.OnPropertyChanged("CommissionableVolume")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CommissionableVolume As Decimal

    ''' <summary>
    ''' The five override properties are Nullable(Of Decimal), so Nothing and 0 stay
    ''' distinguishable. An explicit 0 is a real value, while Nothing means none was set.
    ''' CreateAutoOrderDetail leaves all five at Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PriceEachOverride() As Nullable(Of Decimal)
        Get
            Return Me._PriceEachOverride
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me._PriceEachOverride = value
            Me.OnPropertyChanged("PriceEachOverride")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PriceEachOverride As Nullable(Of Decimal)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property TaxableEachOverride() As Nullable(Of Decimal)
        Get
            Return Me._TaxableEachOverride
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me._TaxableEachOverride = value
            Me.OnPropertyChanged("TaxableEachOverride")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _TaxableEachOverride As Nullable(Of Decimal)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ShippingPriceEachOverride() As Nullable(Of Decimal)
        Get
            Return Me._ShippingPriceEachOverride
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me._ShippingPriceEachOverride = value
            Me.OnPropertyChanged("ShippingPriceEachOverride")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ShippingPriceEachOverride As Nullable(Of Decimal)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property BusinessVolumeEachOverride() As Nullable(Of Decimal)
        Get
            Return Me._BusinessVolumeEachOverride
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me._BusinessVolumeEachOverride = value
            Me.OnPropertyChanged("BusinessVolumeEachOverride")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _BusinessVolumeEachOverride As Nullable(Of Decimal)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CommissionableVolumeEachOverride() As Nullable(Of Decimal)
        Get
            Return Me._CommissionableVolumeEachOverride
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me._CommissionableVolumeEachOverride = value
            Me.OnPropertyChanged("CommissionableVolumeEachOverride")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CommissionableVolumeEachOverride As Nullable(Of Decimal)

    ''' <summary>
    ''' ParentItemID is Nullable(Of Integer) and ParentItemCode is a String. Both default to Nothing
    ''' and are set independently of each other and of ItemID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ParentItemID() As Nullable(Of Integer)
        Get
            Return Me._ParentItemID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._ParentItemID = value
            Me.OnPropertyChanged("ParentItemID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ParentItemID As Nullable(Of Integer)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ParentItemCode() As String
        Get
            Return Me._ParentItemCode
        End Get
        Set(ByVal value As String)
            Me._ParentItemCode = value
            Me.OnPropertyChanged("ParentItemCode")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ParentItemCode As String

    ''' <summary>
    ''' Reference1 is a free String with no length or content check here, and the factory leaves it
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Reference1() As String
        Get
            Return Me._Reference1
        End Get
        Set(ByVal value As String)
            Me._Reference1 = value
            Me.OnPropertyChanged("Reference1")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Reference1 As String

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' The navigation property holds a reference to another entity object and notifies like a
    ''' primitive property. It starts as Nothing, so code that reads members through AutoOrder must
    ''' check for Nothing unless the reference was assigned or loaded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrder() As AutoOrder
        Get
            Return Me._AutoOrder
        End Get
        Set(ByVal value As AutoOrder)
            Me._AutoOrder = value
            Me.OnPropertyChanged("AutoOrder")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrder As AutoOrder

    #End Region
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new AutoOrderDetail object.
    ''' </summary>
    ''' <param name="autoOrderDetailID">Initial value of the AutoOrderDetailID property.</param>
    ''' <param name="autoOrderID">Initial value of the AutoOrderID property.</param>
    ''' <param name="itemID">Initial value of the ItemID property.</param>
    ''' <param name="quantity">Initial value of the Quantity property.</param>
    ''' <param name="priceEach">Initial value of the PriceEach property.</param>
    ''' <param name="priceTotal">Initial value of the PriceTotal property.</param>
    ''' <param name="businessVolumeEach">Initial value of the BusinessVolumeEach property.</param>
    ''' <param name="businessVolume">Initial value of the BusinessVolume property.</param>
    ''' <param name="commissionableVolumeEach">Initial value of the CommissionableVolumeEach property.</param>
    ''' <param name="commissionableVolume">Initial value of the CommissionableVolume property.</param>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateAutoOrderDetail(ByVal autoOrderDetailID As Integer, ByVal autoOrderID As Integer, ByVal itemID As Integer, ByVal quantity As [Decimal], ByVal priceEach As [Decimal], ByVal priceTotal As [Decimal], ByVal businessVolumeEach As [Decimal], ByVal businessVolume As [Decimal], ByVal commissionableVolumeEach As [Decimal], ByVal commissionableVolume As [Decimal]) As AutoOrderDetail
        ' Each assignment below goes through the public setter and so calls OnPropertyChanged. The
        ' object was created on this line and has no subscribers yet, so RaiseEvent finds no
        ' handlers and nothing is notified during construction.
        Dim detail As New AutoOrderDetail()
        detail.AutoOrderDetailID = autoOrderDetailID
        detail.AutoOrderID = autoOrderID
        detail.ItemID = itemID
        detail.Quantity = quantity
        detail.PriceEach = priceEach
        detail.PriceTotal = priceTotal
        detail.BusinessVolumeEach = businessVolumeEach
        detail.BusinessVolume = businessVolume
        detail.CommissionableVolumeEach = commissionableVolumeEach
        detail.CommissionableVolume = commissionableVolume
        ' The returned detail has ItemCode, ItemDescription, ParentItemCode, Reference1,
        ' ParentItemID, all five override values and AutoOrder at Nothing. Callers that need them
        ' must assign them after this call.
        Return detail
    End Function

    #End Region
    #Region "INotifyPropertyChanged Implementation"

    ''' <summary>
    ''' The PropertyChanged event is raised whenever the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event when the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Being Protected Overridable lets a derived class intercept every notification. The event
        ' carries only the property name, so handlers must read the property back from the sender
        ' to get the new value. When no handler is attached, RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub

    #End Region
End Class
End Namespace
Namespace SytarelOdata

''' <summary>
''' AutoOrderSchedule uses a composite key of AutoOrderID and ScheduledDate. Two schedule entries
''' for the same order are told apart only by their date, and two entries with the same order ID and
''' the same date would share one key. The client addresses an entity using both key values.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("AutoOrderSchedules"), _
 System.Data.Services.Common.DataServiceKeyAttribute("AutoOrderID", "ScheduledDate")> _
Public Class AutoOrderSchedule
    Implements System.ComponentModel.INotifyPropertyChanged

    #Region "Primitive Properties"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderID() As Integer
        Get
            Return Me._AutoOrderID
        End Get
        Set(ByVal value As Integer)
            Me._AutoOrderID = value
            Me.OnPropertyChanged("AutoOrderID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderID As Integer

    ''' <summary>
    ''' ScheduledDate is a Date, not Nullable. A schedule built with New rather than
    ''' CreateAutoOrderSchedule therefore carries DateTime.MinValue as half of its key until it is
    ''' assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ScheduledDate() As Date
        Get
            Return Me._ScheduledDate
        End Get
        Set(ByVal value As Date)
            Me._ScheduledDate = value
            Me.OnPropertyChanged("ScheduledDate")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ScheduledDate As Date

    ''' <summary>
    ''' IsEnabled defaults to False on an object built with New. Only the factory's isEnabled
    ''' argument or an explicit assignment makes it True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property IsEnabled() As Boolean
        Get
            Return Me._IsEnabled
        End Get
        Set(ByVal value As Boolean)
            Me._IsEnabled = value
            Me.OnPropertyChanged("IsEnabled")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _IsEnabled As Boolean

    ''' <summary>
    ''' ProcessedDate and OrderID are both Nullable and not set by the factory, so a new schedule
    ''' has neither. Nothing in this class sets them together, so one can be present without the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ProcessedDate() As Nullable(Of Date)
        Get
            Return Me._ProcessedDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me._ProcessedDate = value
            Me.OnPropertyChanged("ProcessedDate")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ProcessedDate As Nullable(Of Date)

    ''' <summary>
    ''' OrderID as an Integer? allows Nothing, which stays distinct from an ID of 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property OrderID() As Nullable(Of Integer)
        Get
            Return Me._OrderID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me._OrderID = value
            Me.OnPropertyChanged("OrderID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _OrderID As Nullable(Of Integer)

    #End Region
    #Region "Navigation Properties"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrder() As AutoOrder
        Get
            Return Me._AutoOrder
        End Get
        Set(ByVal value As AutoOrder)
            Me._AutoOrder = value
            Me.OnPropertyChanged("AutoOrder")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrder As AutoOrder

    ''' <summary>
    ''' The Order reference is separate from the OrderID value above. Assigning Order leaves OrderID
    ''' unchanged, and assigning OrderID leaves Order unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Order() As Order
        Get
            Return Me._Order
        End Get
        Set(ByVal value As Order)
            Me._Order = value
            Me.OnPropertyChanged("Order")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Order As Order

    #End Region
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new AutoOrderSchedule object.
    ''' </summary>
    ''' <param name="autoOrderID">Initial value of the AutoOrderID property.</param>
    ''' <param name="scheduledDate">Initial value of the ScheduledDate property.</param>
    ''' <param name="isEnabled">Initial value of the IsEnabled property.</param>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateAutoOrderSchedule(ByVal autoOrderID As Integer, ByVal scheduledDate As Date, ByVal isEnabled As Boolean) As AutoOrderSchedule
        ' As in the detail factory, the setters call OnPropertyChanged on an object that has no
        ' handlers yet, so these three assignments notify no one.
        Dim schedule As New AutoOrderSchedule()
        schedule.AutoOrderID = autoOrderID
        schedule.ScheduledDate = scheduledDate
        schedule.IsEnabled = isEnabled
        ' The returned schedule has ProcessedDate, OrderID, AutoOrder and Order all at Nothing.
        Return schedule
    End Function

    #End Region
    #Region "INotifyPropertyChanged Implementation"

    ''' <summary>
    ''' The PropertyChanged event is raised whenever the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event when the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same notification path as the other classes: subscribers receive the sender and the
        ' property name only.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub

    #End Region
End Class
End Namespace
Namespace SytarelOdata
''' <summary>
''' AutoOrderStatus pairs an integer key with a description. AutoOrderStatusID is the single key of
''' the AutoOrderStatuses set, so status 3 is addressed as AutoOrderStatuses(3). The description has
''' no uniqueness rule here.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("AutoOrderStatuses")> _
<System.Data.Services.Common.DataServiceKeyAttribute("AutoOrderStatusID")> _
Public Class AutoOrderStatus
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "Primitive Properties"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderStatusID() As Integer
        Get
            Return Me._AutoOrderStatusID
        End Get
        Set(ByVal value As Integer)
            Me._AutoOrderStatusID = value
            Me.OnPropertyChanged("AutoOrderStatusID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderStatusID As Integer

    ''' <summary>
    ''' The description is a String with no length or null check, and CreateAutoOrderStatus leaves
    ''' it Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderStatusDescription() As String
        Get
            Return Me._AutoOrderStatusDescription
        End Get
        Set(ByVal value As String)
            Me._AutoOrderStatusDescription = value
            Me.OnPropertyChanged("AutoOrderStatusDescription")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderStatusDescription As String

#End Region
#Region "Factory Method"

    ''' <summary>
    ''' Create a new AutoOrderStatus object.
    ''' </summary>
    ''' <param name="autoOrderStatusID">Initial value of the AutoOrderStatusID property.</param>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateAutoOrderStatus(ByVal autoOrderStatusID As Integer) As AutoOrderStatus
        ' Only the key is set, so the returned status has a Nothing description. No handlers are
        ' attached yet, so the setter's notification reaches no one.
        Dim status As New AutoOrderStatus()
        status.AutoOrderStatusID = autoOrderStatusID
        Return status
    End Function

#End Region
#Region "INotifyPropertyChanged Implementation"

    ''' <summary>
    ''' The PropertyChanged event is raised whenever the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event when the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Subscribers get only the sender and the property name and must read the value back
        ' themselves.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub

#End Region
End Class
End Namespace
Namespace SytarelOdata
''' <summary>
''' FrequencyType has the same shape as AutoOrderStatus: FrequencyTypeID is the only key of the
''' FrequencyTypes set, and the description is plain data.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("FrequencyTypes")> _
<System.Data.Services.Common.DataServiceKeyAttribute("FrequencyTypeID")> _
Public Class FrequencyType
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "Primitive Properties"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property FrequencyTypeID() As Integer
        Get
            Return Me._FrequencyTypeID
        End Get
        Set(ByVal value As Integer)
            Me._FrequencyTypeID = value
            Me.OnPropertyChanged("FrequencyTypeID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _FrequencyTypeID As Integer

    ''' <summary>
    ''' FrequencyTypeDescription starts as Nothing on a new object and is never filled by the
    ''' factory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property FrequencyTypeDescription() As String
        Get
            Return Me._FrequencyTypeDescription
        End Get
        Set(ByVal value As String)
            Me._FrequencyTypeDescription = value
            Me.OnPropertyChanged("FrequencyTypeDescription")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _FrequencyTypeDescription As String

#End Region
#Region "Factory Method"

    ''' <summary>
    ''' Create a new FrequencyType object.
    ''' </summary>
    ''' <param name="frequencyTypeID">Initial value of the FrequencyTypeID property.</param>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateFrequencyType(ByVal frequencyTypeID As Integer) As FrequencyType
        ' Only the key is assigned, so the returned object's description stays Nothing until a
        ' caller sets it.
        Dim frequency As New FrequencyType()
        frequency.FrequencyTypeID = frequencyTypeID
        Return frequency
    End Function

#End Region
#Region "INotifyPropertyChanged Implementation"

    ''' <summary>
    ''' The PropertyChanged event is raised whenever the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event when the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' As in the other classes, the notification carries only the name, and a derived class can
        ' override this method to intercept it.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub

#End Region
End Class
End Namespace
Namespace SytarelOdata
''' <summary>
''' AutoOrderPaymentType again pairs a single integer key, AutoOrderPaymentTypeID in the
''' AutoOrderPaymentTypes set, with an optional description string.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("AutoOrderPaymentTypes")> _
<System.Data.Services.Common.DataServiceKeyAttribute("AutoOrderPaymentTypeID")> _
Public Class AutoOrderPaymentType
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "Primitive Properties"

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderPaymentTypeID() As Integer
        Get
            Return Me._AutoOrderPaymentTypeID
        End Get
        Set(ByVal value As Integer)
            Me._AutoOrderPaymentTypeID = value
            Me.OnPropertyChanged("AutoOrderPaymentTypeID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderPaymentTypeID As Integer

    ''' <summary>
    ''' The description is not checked or defaulted, so a payment type created by the factory
    ''' reports Nothing here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property AutoOrderPaymentTypeDescription() As String
        Get
            Return Me._AutoOrderPaymentTypeDescription
        End Get
        Set(ByVal value As String)
            Me._AutoOrderPaymentTypeDescription = value
            Me.OnPropertyChanged("AutoOrderPaymentTypeDescription")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _AutoOrderPaymentTypeDescription As String

#End Region
#Region "Factory Method"

    ''' <summary>
    ''' Create a new AutoOrderPaymentType object.
    ''' </summary>
    ''' <param name="autoOrderPaymentTypeID">Initial value of the AutoOrderPaymentTypeID property.</param>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateAutoOrderPaymentType(ByVal autoOrderPaymentTypeID As Integer) As AutoOrderPaymentType
        ' The key setter runs OnPropertyChanged before any subscriber could exist, so construction
        ' raises no visible notification.
        Dim paymentType As New AutoOrderPaymentType()
        paymentType.AutoOrderPaymentTypeID = autoOrderPaymentTypeID
        Return paymentType
    End Function

#End Region
#Region "INotifyPropertyChanged Implementation"

    ''' <summary>
    ''' The PropertyChanged event is raised whenever the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event when the value of a property is changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Handlers attached later receive every later assignment, including ones that repeat the
        ' current value.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
    End Sub

#End Region
End Class
End Namespace
