Option Strict Off

Imports System
Imports System.Data.Services.Common
Imports System.ComponentModel

Namespace SytarelOdata
    
    
    '''<summary>
    '''There are no comments for SytarelOdata.Model.WarehouseCurrency in the schema.
    '''</summary>
    <EntitySetAttribute("WarehouseCurrencies"),  _
     DataServiceKeyAttribute("WarehouseID", "CurrencyCode")>  _
    Public Class WarehouseCurrency
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        '''Create a new WarehouseCurrency object.
        '''</summary>
        '''<param name="warehouseID">Initial value of WarehouseID.</param>
        '''<param name="currencyCode">Initial value of CurrencyCode.</param>
        '''<param name="sortOrder">Initial value of SortOrder.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateWarehouseCurrency(ByVal warehouseID As Integer, ByVal currencyCode As String, ByVal sortOrder As Integer) As WarehouseCurrency
            ' Only the key parts and the non-nullable SortOrder are set here, and Warehouse and
            ' Currency stay Nothing. A fresh object has no handlers yet, so these assignments
            ' raise no PropertyChanged events.
            Dim newWarehouseCurrency As WarehouseCurrency = New WarehouseCurrency()
            ' WarehouseID and CurrencyCode together form the key declared on the class. The data
            ' client builds the record's address from this pair, so changing either one makes the
            ' record refer to a different entity.
            newWarehouseCurrency.WarehouseID = warehouseID
            newWarehouseCurrency.CurrencyCode = currencyCode
            newWarehouseCurrency.SortOrder = sortOrder
            Return newWarehouseCurrency
        End Function
        
        '''<summary>
        '''There are no comments for Property WarehouseID in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WarehouseID() As Integer
            Get
                Return Me._WarehouseID
            End Get
            Set
                Me._WarehouseID = value
                ' The old value is not compared, so assigning the same WarehouseID again still
                ' notifies listeners. Handlers must tolerate repeated notifications that carry no
                ' real change.
                Me.OnPropertyChanged("WarehouseID")
            End Set
        End Property
        ''' <summary>
        ''' Within this class the field is written only by the WarehouseID setter, so every change
        ''' passes through OnPropertyChanged. Writing the field directly would skip the
        ''' notification.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WarehouseID As Integer
        
        '''<summary>
        '''There are no comments for Property CurrencyCode in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencyCode() As String
            Get
                Return Me._CurrencyCode
            End Get
            Set
                ' CurrencyCode is stored as given, with no check for Nothing, empty text or letter
                ' case. Two codes that differ only in case count as different values.
                Me._CurrencyCode = value
                ' The name passed here must match the property name exactly. If CurrencyCode is
                ' renamed without changing this string, listeners receive a name that no longer
                ' exists on the record.
                Me.OnPropertyChanged("CurrencyCode")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyCode As String
        
        '''<summary>
        '''There are no comments for Property SortOrder in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Return Me._SortOrder
            End Get
            Set
                ' Any Integer is accepted, including zero and negative numbers.
                Me._SortOrder = value
                Me.OnPropertyChanged("SortOrder")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SortOrder As Integer
        
        '''<summary>
        '''There are no comments for Warehouse in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Warehouse() As Warehouse
            Get
                Return Me._Warehouse
            End Get
            Set
                ' Setting Warehouse leaves WarehouseID unchanged. The two are stored separately,
                ' and nothing here keeps them in agreement.
                Me._Warehouse = value
                Me.OnPropertyChanged("Warehouse")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Warehouse As Warehouse
        
        '''<summary>
        '''There are no comments for Currency in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Currency() As Currency
            Get
                Return Me._Currency
            End Get
            Set
                ' Setting Currency leaves CurrencyCode unchanged, so the reference and the code
                ' can point at different currencies.
                Me._Currency = value
                Me.OnPropertyChanged("Currency")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Currency As Currency
        
        '''<summary>
        '''There are no comments for PropertyChanged in the schema.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Called by property setters to emit the PropertyChanged event
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates behind the
            ' PropertyChanged event. It stays Nothing until a handler is attached, so no event
            ' arguments are built for a record nobody listens to.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Every setter sends its change through this method, and it is Overridable, so a
                ' derived record can intercept all notifications in one place. The sender is
                ' always this record.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for SytarelOdata.Model.Currency in the schema.
    '''</summary>
    <EntitySetAttribute("Currencies"),  _
     DataServiceKeyAttribute("CurrencyCode")>  _
    Public Class Currency
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        '''Create a new Currency object.
        '''</summary>
        '''<param name="currencyCode">Initial value of CurrencyCode.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCurrency(ByVal currencyCode As String) As Currency
            ' Only the key is required to create a Currency. CurrencyDescription and
            ' CurrencySymbol stay Nothing until set.
            Dim newCurrency As Currency = New Currency()
            ' CurrencyCode is the sole key of Currency, so it alone identifies the record to the
            ' data client.
            newCurrency.CurrencyCode = currencyCode
            Return newCurrency
        End Function
        
        '''<summary>
        '''There are no comments for Property CurrencyCode in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencyCode() As String
            Get
                Return Me._CurrencyCode
            End Get
            Set
                Me._CurrencyCode = value
                ' The string must match the property name exactly, or listeners are told about a
                ' property that does not exist.
                Me.OnPropertyChanged("CurrencyCode")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyCode As String
        
        '''<summary>
        '''There are no comments for Property CurrencyDescription in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencyDescription() As String
            Get
                Return Me._CurrencyDescription
            End Get
            Set
                Me._CurrencyDescription = value
                Me.OnPropertyChanged("CurrencyDescription")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyDescription As String
        
        '''<summary>
        '''There are no comments for Property CurrencySymbol in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencySymbol() As String
            Get
                Return Me._CurrencySymbol
            End Get
            Set
                Me._CurrencySymbol = value
                Me.OnPropertyChanged("CurrencySymbol")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencySymbol As String
        
        '''<summary>
        '''There are no comments for PropertyChanged in the schema.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Called by property setters to emit the PropertyChanged event
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' This is the same check as in WarehouseCurrency: no event arguments are built while
            ' no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for SytarelOdata.Model.ShipMethod in the schema.
    '''</summary>
    <EntitySetAttribute("ShipMethods"),  _
     DataServiceKeyAttribute("ShipMethodID")>  _
    Public Class ShipMethod
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        '''Create a new ShipMethod object.
        '''</summary>
        '''<param name="shipMethodID">Initial value of ShipMethodID.</param>
        '''<param name="warehouseID">Initial value of WarehouseID.</param>
        '''<param name="shipCarrierID">Initial value of ShipCarrierID.</param>
        '''<param name="displayOnWeb">Initial value of DisplayOnWeb.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateShipMethod(ByVal shipMethodID As Integer, ByVal warehouseID As Integer, ByVal shipCarrierID As Integer, ByVal displayOnWeb As Boolean) As ShipMethod
            ' The Integer and Boolean values are required here because those properties cannot
            ' hold Nothing. ShipMethodDescription, ShipCarrier and Warehouse are left Nothing.
            Dim newShipMethod As ShipMethod = New ShipMethod()
            ' ShipMethodID is the sole key of ShipMethod. WarehouseID and ShipCarrierID are plain
            ' values here and do not form part of the key.
            newShipMethod.ShipMethodID = shipMethodID
            newShipMethod.WarehouseID = warehouseID
            newShipMethod.ShipCarrierID = shipCarrierID
            newShipMethod.DisplayOnWeb = displayOnWeb
            Return newShipMethod
        End Function
        
        '''<summary>
        '''There are no comments for Property ShipMethodID in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipMethodID() As Integer
            Get
                Return Me._ShipMethodID
            End Get
            Set
                Me._ShipMethodID = value
                ' Notifying listeners on a key change matters because the key decides which entity
                ' the record stands for. Like every setter here, it fires even when the value is
                ' unchanged.
                Me.OnPropertyChanged("ShipMethodID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipMethodID As Integer
        
        '''<summary>
        '''There are no comments for Property ShipMethodDescription in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipMethodDescription() As String
            Get
                Return Me._ShipMethodDescription
            End Get
            Set
                Me._ShipMethodDescription = value
                Me.OnPropertyChanged("ShipMethodDescription")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipMethodDescription As String
        
        '''<summary>
        '''There are no comments for Property WarehouseID in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WarehouseID() As Integer
            Get
                Return Me._WarehouseID
            End Get
            Set
                Me._WarehouseID = value
                Me.OnPropertyChanged("WarehouseID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WarehouseID As Integer
        
        '''<summary>
        '''There are no comments for Property ShipCarrierID in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipCarrierID() As Integer
            Get
                Return Me._ShipCarrierID
            End Get
            Set
                Me._ShipCarrierID = value
                Me.OnPropertyChanged("ShipCarrierID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipCarrierID As Integer
        
        '''<summary>
        '''There are no comments for Property DisplayOnWeb in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property DisplayOnWeb() As Boolean
            Get
                Return Me._DisplayOnWeb
            End Get
            Set
                ' A ShipMethod built with New rather than CreateShipMethod starts with
                ' DisplayOnWeb set to False, and its Integer fields start at 0.
                Me._DisplayOnWeb = value
                Me.OnPropertyChanged("DisplayOnWeb")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _DisplayOnWeb As Boolean
        
        '''<summary>
        '''There are no comments for ShipCarrier in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipCarrier() As ShipCarrier
            Get
                Return Me._ShipCarrier
            End Get
            Set
                ' Setting ShipCarrier does not update ShipCarrierID. Both must be set if they are
                ' to agree.
                Me._ShipCarrier = value
                Me.OnPropertyChanged("ShipCarrier")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipCarrier As ShipCarrier
        
        '''<summary>
        '''There are no comments for Warehouse in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Warehouse() As Warehouse
            Get
                Return Me._Warehouse
            End Get
            Set
                ' Setting Warehouse does not update WarehouseID on this ship method. The two
                ' values are independent fields.
                Me._Warehouse = value
                Me.OnPropertyChanged("Warehouse")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Warehouse As Warehouse
        
        '''<summary>
        '''There are no comments for PropertyChanged in the schema.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Called by property setters to emit the PropertyChanged event
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' This is the same check as in the other records: no event arguments are built while
            ' no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for SytarelOdata.Model.ShipCarrier in the schema.
    '''</summary>
    <EntitySetAttribute("ShipCarriers"),  _
     DataServiceKeyAttribute("ShipCarrierID")>  _
    Public Class ShipCarrier
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        '''Create a new ShipCarrier object.
        '''</summary>
        '''<param name="shipCarrierID">Initial value of ShipCarrierID.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateShipCarrier(ByVal shipCarrierID As Integer) As ShipCarrier
            ' Only ShipCarrierID is set, and ShipCarrierDescription stays Nothing until assigned.
            Dim newShipCarrier As ShipCarrier = New ShipCarrier()
            newShipCarrier.ShipCarrierID = shipCarrierID
            Return newShipCarrier
        End Function
        
        '''<summary>
        '''There are no comments for Property ShipCarrierID in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipCarrierID() As Integer
            Get
                Return Me._ShipCarrierID
            End Get
            Set
                ' The setter accepts any Integer as ShipCarrierID, including 0, which is also the
                ' value a record built with New starts with.
                Me._ShipCarrierID = value
                Me.OnPropertyChanged("ShipCarrierID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipCarrierID As Integer
        
        '''<summary>
        '''There are no comments for Property ShipCarrierDescription in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipCarrierDescription() As String
            Get
                Return Me._ShipCarrierDescription
            End Get
            Set
                Me._ShipCarrierDescription = value
                Me.OnPropertyChanged("ShipCarrierDescription")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipCarrierDescription As String
        
        '''<summary>
        '''There are no comments for PropertyChanged in the schema.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Called by property setters to emit the PropertyChanged event
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' This is the same check as in the other records: no event arguments are built while
            ' no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for SytarelOdata.Model.OrderType in the schema.
    '''</summary>
    <EntitySetAttribute("OrderTypes"),  _
     DataServiceKeyAttribute("OrderTypeID")>  _
    Public Class OrderType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        '''Create a new OrderType object.
        '''</summary>
        '''<param name="orderTypeID">Initial value of OrderTypeID.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateOrderType(ByVal orderTypeID As Integer) As OrderType
            ' Only OrderTypeID is set, and OrderTypeDescription stays Nothing until assigned.
            Dim newOrderType As OrderType = New OrderType()
            newOrderType.OrderTypeID = orderTypeID
            Return newOrderType
        End Function
        
        '''<summary>
        '''There are no comments for Property OrderTypeID in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderTypeID() As Integer
            Get
                Return Me._OrderTypeID
            End Get
            Set
                ' The setter accepts any Integer as OrderTypeID, including 0, which is also the
                ' value a record built with New starts with.
                Me._OrderTypeID = value
                Me.OnPropertyChanged("OrderTypeID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderTypeID As Integer
        
        '''<summary>
        '''There are no comments for Property OrderTypeDescription in the schema.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderTypeDescription() As String
            Get
                Return Me._OrderTypeDescription
            End Get
            Set
                Me._OrderTypeDescription = value
                Me.OnPropertyChanged("OrderTypeDescription")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderTypeDescription As String
        
        '''<summary>
        '''There are no comments for PropertyChanged in the schema.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Called by property setters to emit the PropertyChanged event
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' This is the same check as in the other records: no event arguments are built while
            ' no handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
End Namespace
