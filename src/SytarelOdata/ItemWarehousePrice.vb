' Holds one warehouse price row as a client-side entity for a WCF Data Services (OData) feed. Each
' public property wraps a private field, and its setter stores the value, then passes the
' property's name to OnPropertyChanged. OnPropertyChanged raises PropertyChanged only when a
' handler is attached. The shared factory fills every scalar property through those same setters.
' The Item property links to the related item object.
Option Strict On
Option Explicit On


Namespace SytarelOdata
''' <summary>
''' This is the warehouse-specific counterpart of ItemPrice, and its key adds WarehouseID. There is
''' one record per item, warehouse, currency code and price type. For example, item 7 stocked in two
''' warehouses with one currency and one price type gives two records.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemWarehousePrices"),  _
 System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "WarehouseID", "CurrencyCode", "PriceTypeID"})>  _
Public Class ItemWarehousePrice
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' ItemID is the first name listed in DataServiceKeyAttribute. Those key names are plain
    ''' strings matched against property names, so renaming this property without editing the
    ''' attribute breaks the key.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ItemID() As Integer
        Get
            Return Me._ItemID
        End Get
        Set
            ' The field is written before the notification, so a handler that reads ItemID during
            ' PropertyChanged already sees the new value.
            Me._ItemID = value
            ' The string must match the property name exactly. Listeners such as data bindings
            ' match on it, and a typo fails silently with no compile error.
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0, so a new object before assignment carries key part 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ItemID As Integer
    
    ''' <summary>
    ''' WarehouseID is part of the key. No navigation property to a warehouse exists here, so this
    ''' integer is the only link to one.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WarehouseID() As Integer
        Get
            Return Me._WarehouseID
        End Get
        Set
            ' Same store-then-notify order as ItemID, which every setter in this class follows.
            Me._WarehouseID = value
            Me.OnPropertyChanged("WarehouseID")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 like the other Integer key parts.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WarehouseID As Integer
    
    ''' <summary>
    ''' CurrencyCode is a key part held as a String. Nothing here checks its value before it is
    ''' stored.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CurrencyCode() As String
        Get
            Return Me._CurrencyCode
        End Get
        Set
            ' Nothing and the empty string are both stored as given, and PropertyChanged still
            ' fires.
            Me._CurrencyCode = value
            Me.OnPropertyChanged("CurrencyCode")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, the only key part whose default is not 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CurrencyCode As String
    
    ''' <summary>
    ''' PriceTypeID is the fourth and last key part, so it distinguishes records that share item,
    ''' warehouse and currency.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PriceTypeID() As Integer
        Get
            Return Me._PriceTypeID
        End Get
        Set
            ' No range check, so negative or 0 values are accepted.
            Me._PriceTypeID = value
            Me.OnPropertyChanged("PriceTypeID")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 until set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PriceTypeID As Integer
    
    ''' <summary>
    ''' Price is a Decimal that defaults to 0, so an unset price cannot be told apart from a real
    ''' price of 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Price() As Decimal
        Get
            Return Me._Price
        End Get
        Set
            ' Every assignment notifies listeners, even when the value stays the same.
            Me._Price = value
            ' Price is the name reported in PropertyChangedEventArgs.PropertyName for this setter.
            Me.OnPropertyChanged("Price")
        End Set
    End Property
    ''' <summary>
    ''' Decimal keeps exact base-10 fractions, so 0.10 plus 0.20 gives exactly 0.30 with no binary
    ''' rounding.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Price As Decimal
    
    ''' <summary>
    ''' CommissionableVolume is a plain Decimal beside Price. Nothing here derives it from Price or
    ''' checks it against Price.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CommissionableVolume() As Decimal
        Get
            Return Me._CommissionableVolume
        End Get
        Set
            ' Stored as given, so negative values pass.
            Me._CommissionableVolume = value
            Me.OnPropertyChanged("CommissionableVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CommissionableVolume As Decimal
    
    ''' <summary>
    ''' BusinessVolume is independent of CommissionableVolume. Setting one never changes the other.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property BusinessVolume() As Decimal
        Get
            Return Me._BusinessVolume
        End Get
        Set
            ' Stored before notifying, like every setter here.
            Me._BusinessVolume = value
            Me.OnPropertyChanged("BusinessVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _BusinessVolume As Decimal
    
    ''' <summary>
    ''' Other1Price through Other10Price repeat the Price pattern, and each keeps its own
    ''' independent Decimal value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other1Price() As Decimal
        Get
            Return Me._Other1Price
        End Get
        Set
            ' Each OtherNPrice setter reports its own name. Copying this block for a new slot
            ' without changing the string would make listeners think the wrong slot changed.
            Me._Other1Price = value
            Me.OnPropertyChanged("Other1Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other1Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other2Price() As Decimal
        Get
            Return Me._Other2Price
        End Get
        Set
            Me._Other2Price = value
            Me.OnPropertyChanged("Other2Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other2Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other3Price() As Decimal
        Get
            Return Me._Other3Price
        End Get
        Set
            Me._Other3Price = value
            Me.OnPropertyChanged("Other3Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other3Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other4Price() As Decimal
        Get
            Return Me._Other4Price
        End Get
        Set
            Me._Other4Price = value
            Me.OnPropertyChanged("Other4Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other4Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other5Price() As Decimal
        Get
            Return Me._Other5Price
        End Get
        Set
            Me._Other5Price = value
            Me.OnPropertyChanged("Other5Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other5Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other6Price() As Decimal
        Get
            Return Me._Other6Price
        End Get
        Set
            Me._Other6Price = value
            Me.OnPropertyChanged("Other6Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other6Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other7Price() As Decimal
        Get
            Return Me._Other7Price
        End Get
        Set
            Me._Other7Price = value
            Me.OnPropertyChanged("Other7Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other7Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other8Price() As Decimal
        Get
            Return Me._Other8Price
        End Get
        Set
            Me._Other8Price = value
            Me.OnPropertyChanged("Other8Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other8Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other9Price() As Decimal
        Get
            Return Me._Other9Price
        End Get
        Set
            Me._Other9Price = value
            Me.OnPropertyChanged("Other9Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other9Price As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other10Price() As Decimal
        Get
            Return Me._Other10Price
        End Get
        Set
            Me._Other10Price = value
            Me.OnPropertyChanged("Other10Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Other10Price As Decimal
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Item is the only navigation property. Setting it does not change ItemID, so the caller must
    ''' keep the two consistent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Item() As Item
        Get
            ' Returns whatever object was last assigned, or Nothing if none was.
            Return Me._Item
        End Get
        Set
            ' The reference is stored as given, so two prices may point to the same Item object.
            ' Changes made through one are seen through the other.
            Me._Item = value
            Me.OnPropertyChanged("Item")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Item As Item
    
    #End Region
    
    ''' <summary>
    ''' This takes seventeen positional arguments: three Integer, one String and thirteen Decimal.
    ''' Swapping itemID with warehouseID, or any two Decimal arguments, compiles without error and
    ''' stores wrong values, so named arguments are advisable. Item stays Nothing after creation.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateItemWarehousePrice(ByVal itemID As Integer, ByVal warehouseID As Integer, ByVal currencyCode As String, ByVal priceTypeID As Integer, ByVal price As Decimal, ByVal commissionableVolume As Decimal, ByVal businessVolume As Decimal, ByVal other1Price As Decimal, ByVal other2Price As Decimal, ByVal other3Price As Decimal, ByVal other4Price As Decimal, ByVal other5Price As Decimal, ByVal other6Price As Decimal, ByVal other7Price As Decimal, ByVal other8Price As Decimal, ByVal other9Price As Decimal, ByVal other10Price As Decimal) As ItemWarehousePrice
        ' Always builds this exact class, so a derived type's override of OnPropertyChanged never
        ' runs during the factory's assignments.
        Dim newItemWarehousePrice As ItemWarehousePrice = New ItemWarehousePrice()
        ' Assignments go through the property setters rather than the fields, so each one calls
        ' OnPropertyChanged, seventeen calls in all.
        newItemWarehousePrice.ItemID = itemID
        newItemWarehousePrice.WarehouseID = warehouseID
        ' A Nothing currencyCode is stored as Nothing, leaving that key part empty on the returned
        ' object.
        newItemWarehousePrice.CurrencyCode = currencyCode
        newItemWarehousePrice.PriceTypeID = priceTypeID
        ' Passing 0 here is indistinguishable afterwards from never having set a price.
        newItemWarehousePrice.Price = price
        newItemWarehousePrice.CommissionableVolume = commissionableVolume
        newItemWarehousePrice.BusinessVolume = businessVolume
        ' other1Price through other10Price map one to one onto Other1Price through Other10Price in
        ' order. Shifting one argument moves every later value into the wrong slot.
        newItemWarehousePrice.Other1Price = other1Price
        newItemWarehousePrice.Other2Price = other2Price
        newItemWarehousePrice.Other3Price = other3Price
        newItemWarehousePrice.Other4Price = other4Price
        newItemWarehousePrice.Other5Price = other5Price
        newItemWarehousePrice.Other6Price = other6Price
        newItemWarehousePrice.Other7Price = other7Price
        newItemWarehousePrice.Other8Price = other8Price
        newItemWarehousePrice.Other9Price = other9Price
        newItemWarehousePrice.Other10Price = other10Price
        ' The caller receives every scalar property set from the arguments. Anyone listening to
        ' this object must attach after this returns to hear later changes.
        Return newItemWarehousePrice
    End Function
    
    ''' <summary>
    ''' Implements ties this event to INotifyPropertyChanged.PropertyChanged. Code holding the
    ''' object only through that interface still reaches the same handlers.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' PropertyChangedEvent is the field behind the event, and it stays Nothing until a handler is
    ''' attached. Assignments made in CreateItemWarehousePrice therefore raise nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Not applies after the Is comparison, so this reads Not (PropertyChangedEvent Is Nothing)
        ' and is True only when at least one handler is attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously on the caller's thread before the setter returns, with
            ' this object as sender. An exception thrown by a handler propagates out of the setter
            ' after the field has already changed.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
End Namespace
