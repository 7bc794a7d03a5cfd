Option Strict Off
Option Explicit On

Namespace SytarelOdata
''' <summary>
''' There are no comments for UpdateIXVARA.SytarelOdata.Payment in the schema.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("Payments"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("PaymentID")>  _
Public Class Payment
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer fields default to 0 until set. CreatePayment sets all of them, but a Payment made
    ''' with New keeps 0 for any ID it is never given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PaymentID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OrderID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PaymentTypeID As Integer
    
    ''' <summary>
    ''' A Date is never Nothing. A Payment made with New instead of CreatePayment starts with the
    ''' default Date value until one is assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PaymentDate As Date
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Amount As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CurrencyCode As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _BillingName As String
    
    ''' <summary>
    ''' This is the only optional ID on a Payment. Nothing means no card type is recorded, and
    ''' CreatePayment never sets it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreditCardTypeID As Global.System.Nullable(Of Integer)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreditCardNumber As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AuthorizationCode As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Memo As String
    
    ''' <summary>
    ''' The navigation references are held apart from the matching ID fields. Setting PaymentType
    ''' does not change PaymentTypeID, and setting the ID does not load or clear the reference. Both
    ''' must be set when they should agree. The same holds for CreditCardType, Customer and Order.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PaymentType As PaymentType
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreditCardType As CreditCardType
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Order As Order
    
    '''<summary>
    '''Create a new Payment object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePayment(ByVal paymentID As Integer, ByVal customerID As Integer, ByVal orderID As Integer, ByVal paymentTypeID As Integer, ByVal paymentDate As Date, ByVal amount As Decimal, ByVal warehouseID As Integer) As Payment
        ' Only the non-nullable fields are filled. The string fields, CreditCardTypeID and the
        ' four navigation properties stay Nothing. Each value passes through its setter, but no
        ' event reaches anyone, since no handler can be attached before the object is returned.
        ' The order of the assignments therefore does not matter.
        Dim newPayment As Payment = New Payment()
        newPayment.PaymentID = paymentID
        newPayment.CustomerID = customerID
        newPayment.OrderID = orderID
        newPayment.PaymentTypeID = paymentTypeID
        newPayment.PaymentDate = paymentDate
        newPayment.Amount = amount
        newPayment.WarehouseID = warehouseID
        Return newPayment
    End Function
    
    '''<summary>
    '''There are no comments for PaymentID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PaymentID() As Integer
        Get
            Return Me._PaymentID
        End Get
        Set
            ' PaymentID is the key named in the DataServiceKey attribute on this class, so it is
            ' the value that identifies this payment to the data service.
            Me._PaymentID = value
            Me.OnPropertyChanged("PaymentID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CustomerID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CustomerID() As Integer
        Get
            Return Me._CustomerID
        End Get
        Set
            Me._CustomerID = value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OrderID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OrderID() As Integer
        Get
            Return Me._OrderID
        End Get
        Set
            Me._OrderID = value
            Me.OnPropertyChanged("OrderID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PaymentTypeID() As Integer
        Get
            Return Me._PaymentTypeID
        End Get
        Set
            Me._PaymentTypeID = value
            Me.OnPropertyChanged("PaymentTypeID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentDate in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PaymentDate() As Date
        Get
            Return Me._PaymentDate
        End Get
        Set
            Me._PaymentDate = value
            Me.OnPropertyChanged("PaymentDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Amount in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Amount() As Decimal
        Get
            Return Me._Amount
        End Get
        Set
            ' The amount is stored as given, with no rounding, range or sign check. It is not tied
            ' to CurrencyCode, which may stay Nothing.
            Me._Amount = value
            Me.OnPropertyChanged("Amount")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CurrencyCode in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CurrencyCode() As String
        Get
            Return Me._CurrencyCode
        End Get
        Set
            Me._CurrencyCode = value
            Me.OnPropertyChanged("CurrencyCode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseID() As Integer
        Get
            Return Me._WarehouseID
        End Get
        Set
            Me._WarehouseID = value
            Me.OnPropertyChanged("WarehouseID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for BillingName in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property BillingName() As String
        Get
            Return Me._BillingName
        End Get
        Set
            Me._BillingName = value
            Me.OnPropertyChanged("BillingName")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CreditCardTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreditCardTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CreditCardTypeID
        End Get
        Set
            ' Assigning Nothing here still raises the event. The CreditCardType reference is left
            ' as it was.
            Me._CreditCardTypeID = value
            Me.OnPropertyChanged("CreditCardTypeID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CreditCardNumber in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreditCardNumber() As String
        Get
            Return Me._CreditCardNumber
        End Get
        Set
            Me._CreditCardNumber = value
            Me.OnPropertyChanged("CreditCardNumber")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for AuthorizationCode in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AuthorizationCode() As String
        Get
            Return Me._AuthorizationCode
        End Get
        Set
            Me._AuthorizationCode = value
            Me.OnPropertyChanged("AuthorizationCode")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Memo in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Memo() As String
        Get
            Return Me._Memo
        End Get
        Set
            Me._Memo = value
            Me.OnPropertyChanged("Memo")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentType in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PaymentType() As PaymentType
        Get
            Return Me._PaymentType
        End Get
        Set
            Me._PaymentType = value
            Me.OnPropertyChanged("PaymentType")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CreditCardType in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreditCardType() As CreditCardType
        Get
            Return Me._CreditCardType
        End Get
        Set
            Me._CreditCardType = value
            Me.OnPropertyChanged("CreditCardType")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Customer in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Customer() As Customer
        Get
            Return Me._Customer
        End Get
        Set
            Me._Customer = value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Order in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Order() As Order
        Get
            Return Me._Order
        End Get
        Set
            Me._Order = value
            Me.OnPropertyChanged("Order")
        End Set
    End Property
    
    ''' <summary>
    ''' Screens and the service connection follow edits through this event. Every setter in this
    ''' class raises it unconditionally, even when the new value equals the old one, so listeners
    ''' get a notice for an assignment that changes nothing.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is invoked from the property setters to raise the PropertyChanged event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' VB keeps the handlers of the PropertyChanged event in the hidden field
        ' PropertyChangedEvent. While no handler is attached, that field is Nothing and no event
        ' args are built. This is always so inside CreatePayment, because a brand-new object
        ' cannot have listeners yet.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' The string passed here must match the property name exactly, because listeners match
            ' changes by this name. Renaming a property without changing its literal would send
            ' notices for a name that no longer exists.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' There are no comments for UpdateIXVARA.SytarelOdata.PaymentType in the schema.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("PaymentTypes"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("PaymentTypeID")>  _
Public Class PaymentType
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PaymentTypeID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PaymentTypeDescription As String
    
    '''<summary>
    '''Create a new PaymentType object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePaymentType(ByVal paymentTypeID As Integer) As PaymentType
        ' Only the key is set. PaymentTypeDescription stays Nothing until assigned.
        Dim newPaymentType As PaymentType = New PaymentType()
        newPaymentType.PaymentTypeID = paymentTypeID
        Return newPaymentType
    End Function
    
    '''<summary>
    '''There are no comments for PaymentTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PaymentTypeID() As Integer
        Get
            ' PaymentTypeID is the key named in the DataServiceKey attribute, and
            ' Payment.PaymentTypeID refers to it.
            Return Me._PaymentTypeID
        End Get
        Set
            Me._PaymentTypeID = value
            Me.OnPropertyChanged("PaymentTypeID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for PaymentTypeDescription in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PaymentTypeDescription() As String
        Get
            Return Me._PaymentTypeDescription
        End Get
        Set
            Me._PaymentTypeDescription = value
            Me.OnPropertyChanged("PaymentTypeDescription")
        End Set
    End Property
    
    ''' <summary>
    ''' The setters in this class raise this event even when the value does not change.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is invoked from the property setters to raise the PropertyChanged event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' The check works as in Payment. With no handler attached, setting a property has no
        ' effect beyond storing the value.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' There are no comments for UpdateIXVARA.SytarelOdata.CreditCardType in the schema.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("CreditCardTypes"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("CreditCardTypeID")>  _
Public Class CreditCardType
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreditCardTypeID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CreditCardTypeDescription As String
    
    '''<summary>
    '''Create a new CreditCardType object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateCreditCardType(ByVal creditCardTypeID As Integer) As CreditCardType
        ' Only the key is set. CreditCardTypeDescription stays Nothing until assigned.
        Dim newCreditCardType As CreditCardType = New CreditCardType()
        newCreditCardType.CreditCardTypeID = creditCardTypeID
        Return newCreditCardType
    End Function
    
    '''<summary>
    '''There are no comments for CreditCardTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreditCardTypeID() As Integer
        Get
            Return Me._CreditCardTypeID
        End Get
        Set
            Me._CreditCardTypeID = value
            Me.OnPropertyChanged("CreditCardTypeID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for CreditCardTypeDescription in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CreditCardTypeDescription() As String
        Get
            Return Me._CreditCardTypeDescription
        End Get
        Set
            Me._CreditCardTypeDescription = value
            Me.OnPropertyChanged("CreditCardTypeDescription")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is invoked from the property setters to raise the PropertyChanged event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' The check works as in Payment. No event args are created while nothing listens.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' There are no comments for UpdateIXVARA.SytarelOdata.OrderStatus in the schema.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("OrderStatuses"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("OrderStatusID")>  _
Public Class OrderStatus
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OrderStatusID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OrderStatusDescription As String
    
    '''<summary>
    '''Create a new OrderStatus object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateOrderStatus(ByVal orderStatusID As Integer) As OrderStatus
        ' Only the key is set. OrderStatusDescription stays Nothing until assigned.
        Dim newOrderStatus As OrderStatus = New OrderStatus()
        newOrderStatus.OrderStatusID = orderStatusID
        Return newOrderStatus
    End Function
    
    '''<summary>
    '''There are no comments for OrderStatusID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OrderStatusID() As Integer
        Get
            Return Me._OrderStatusID
        End Get
        Set
            Me._OrderStatusID = value
            Me.OnPropertyChanged("OrderStatusID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for OrderStatusDescription in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OrderStatusDescription() As String
        Get
            Return Me._OrderStatusDescription
        End Get
        Set
            Me._OrderStatusDescription = value
            Me.OnPropertyChanged("OrderStatusDescription")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is invoked from the property setters to raise the PropertyChanged event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' The check works as in Payment. No event args are created while nothing listens.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' There are no comments for UpdateIXVARA.SytarelOdata.Warehouse in the schema.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("Warehouses"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("WarehouseID")>  _
Public Class Warehouse
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' WarehouseID is the key named in the DataServiceKey attribute, and Payment.WarehouseID refers
    ''' to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseDescription As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseAddress1 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseAddress2 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseCity As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseState As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseZip As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseCountry As String
    
    ''' <summary>
    ''' TimeZoneID is an Integer and is never Nothing. A Warehouse made with New keeps 0 until the
    ''' value is set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TimeZoneID As Integer
    
    ''' <summary>
    ''' Each Warehouse starts with its own empty collection. It is built with no service context and
    ''' TrackingMode.None, so the collection itself does not report items added to or removed from
    ''' it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Currencies As Global.System.Data.Services.Client.DataServiceCollection(Of WarehouseCurrency) = New Global.System.Data.Services.Client.DataServiceCollection(Of WarehouseCurrency)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    '''<summary>
    '''Create a new Warehouse object.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateWarehouse(ByVal warehouseID As Integer, ByVal timeZoneID As Integer) As Warehouse
        ' WarehouseID and TimeZoneID are the only Integer fields, so the factory requires them.
        ' All address fields stay Nothing, and Currencies keeps the empty collection from its
        ' field initializer.
        Dim newWarehouse As Warehouse = New Warehouse()
        newWarehouse.WarehouseID = warehouseID
        newWarehouse.TimeZoneID = timeZoneID
        Return newWarehouse
    End Function
    
    '''<summary>
    '''There are no comments for WarehouseID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseID() As Integer
        Get
            Return Me._WarehouseID
        End Get
        Set
            Me._WarehouseID = value
            Me.OnPropertyChanged("WarehouseID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseDescription in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseDescription() As String
        Get
            Return Me._WarehouseDescription
        End Get
        Set
            Me._WarehouseDescription = value
            Me.OnPropertyChanged("WarehouseDescription")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseAddress1 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseAddress1() As String
        Get
            Return Me._WarehouseAddress1
        End Get
        Set
            Me._WarehouseAddress1 = value
            Me.OnPropertyChanged("WarehouseAddress1")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseAddress2 in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseAddress2() As String
        Get
            Return Me._WarehouseAddress2
        End Get
        Set
            Me._WarehouseAddress2 = value
            Me.OnPropertyChanged("WarehouseAddress2")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseCity in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseCity() As String
        Get
            Return Me._WarehouseCity
        End Get
        Set
            Me._WarehouseCity = value
            Me.OnPropertyChanged("WarehouseCity")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseState in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseState() As String
        Get
            Return Me._WarehouseState
        End Get
        Set
            Me._WarehouseState = value
            Me.OnPropertyChanged("WarehouseState")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseZip in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseZip() As String
        Get
            Return Me._WarehouseZip
        End Get
        Set
            Me._WarehouseZip = value
            Me.OnPropertyChanged("WarehouseZip")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for WarehouseCountry in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseCountry() As String
        Get
            Return Me._WarehouseCountry
        End Get
        Set
            Me._WarehouseCountry = value
            Me.OnPropertyChanged("WarehouseCountry")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for TimeZoneID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TimeZoneID() As Integer
        Get
            Return Me._TimeZoneID
        End Get
        Set
            Me._TimeZoneID = value
            Me.OnPropertyChanged("TimeZoneID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Currencies in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Currencies() As Global.System.Data.Services.Client.DataServiceCollection(Of WarehouseCurrency)
        Get
            Return Me._Currencies
        End Get
        Set
            ' The setter replaces the whole collection and accepts Nothing. After that, Currencies
            ' returns Nothing rather than an empty collection, so callers that loop over it must
            ' check first. Replacing it raises PropertyChanged for Currencies. Adding items to the
            ' current collection does not raise it.
            Me._Currencies = value
            Me.OnPropertyChanged("Currencies")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<summary>
    '''This method is invoked from the property setters to raise the PropertyChanged event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' The check works as in Payment. Setting Currencies, like any other property, notifies
        ' only handlers attached at that moment.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
End Namespace
