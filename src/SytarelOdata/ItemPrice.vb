' Models one price row of an item as an entity of the ItemPrices set of a data service, keyed by
' item, currency code and price type together. Each property setter stores the value in its
' private field and then calls OnPropertyChanged with that property's name, which raises
' PropertyChanged only when a handler is attached. CreateItemPrice fills every primitive property
' through those same setters and leaves the related Item unset. All state is per instance; the
' factory is the only shared member.
Option Strict On
Option Explicit On


Namespace SytarelOdata
''' <summary>
''' EntitySet names the service set this type belongs to, and DataServiceKey lists the three
''' properties that together identify one row, so ItemID 5, "USD", PriceTypeID 1 and ItemID 5,
''' "USD", PriceTypeID 2 are two distinct entities. Renaming any of these properties means updating
''' the key list as well, since it refers to them by string.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemPrices"),  _
 System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "CurrencyCode", "PriceTypeID"})>  _
Public Class ItemPrice
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' First part of the composite key; as an Integer it defaults to 0 until assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ItemID() As Integer
        Get
            Return Me._ItemID
        End Get
        Set
            Me._ItemID = value
            ' The name passed here must match the property name exactly, because listeners receive
            ' only this string. The setter has no equality check, so assigning the same value
            ' again still raises a change notification.
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ItemID As Integer
    
    ''' <summary>
    ''' Second key part; being a String it can hold Nothing, and neither this setter nor
    ''' CreateItemPrice rejects that or checks its format.
    ''' </summary>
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CurrencyCode As String
    
    ''' <summary>
    ''' Third key part, distinguishing several prices of the same item in the same currency.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PriceTypeID() As Integer
        Get
            Return Me._PriceTypeID
        End Get
        Set
            Me._PriceTypeID = value
            Me.OnPropertyChanged("PriceTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PriceTypeID As Integer
    
    ''' <summary>
    ''' Decimal avoids binary rounding of money amounts; like the other Decimal properties it reads
    ''' 0 until set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Price() As Decimal
        Get
            Return Me._Price
        End Get
        Set
            Me._Price = value
            Me.OnPropertyChanged("Price")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Price As Decimal
    
    ''' <summary>
    ''' Stored and reported exactly like Price, with no link between the two values.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CommissionableVolume() As Decimal
        Get
            Return Me._CommissionableVolume
        End Get
        Set
            Me._CommissionableVolume = value
            Me.OnPropertyChanged("CommissionableVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CommissionableVolume As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property BusinessVolume() As Decimal
        Get
            Return Me._BusinessVolume
        End Get
        Set
            Me._BusinessVolume = value
            Me.OnPropertyChanged("BusinessVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _BusinessVolume As Decimal
    
    ''' <summary>
    ''' Other1Price through Other10Price repeat one pattern; adding another slot needs a property, a
    ''' backing field and a parameter plus an assignment in CreateItemPrice to stay consistent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Other1Price() As Decimal
        Get
            Return Me._Other1Price
        End Get
        Set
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
    ''' Holds the related Item object, if loaded or attached. Setting it does not change ItemID, and
    ''' setting ItemID does not touch it, so the two can disagree unless the caller keeps them
    ''' aligned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Item() As Item
        Get
            Return Me._Item
        End Get
        Set
            Me._Item = value
            Me.OnPropertyChanged("Item")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Item As Item
    
    #End Region
    
    ''' <summary>
    ''' Builds a new instance from all sixteen primitive values in declared order; the parameters
    ''' are positional, so swapping two Decimal arguments compiles silently and stores them in the
    ''' wrong properties.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateItemPrice(ByVal itemID As Integer, ByVal currencyCode As String, ByVal priceTypeID As Integer, ByVal price As Decimal, ByVal commissionableVolume As Decimal, ByVal businessVolume As Decimal, ByVal other1Price As Decimal, ByVal other2Price As Decimal, ByVal other3Price As Decimal, ByVal other4Price As Decimal, ByVal other5Price As Decimal, ByVal other6Price As Decimal, ByVal other7Price As Decimal, ByVal other8Price As Decimal, ByVal other9Price As Decimal, ByVal other10Price As Decimal) As ItemPrice
        ' Values go through the properties rather than the fields, so each assignment calls
        ' OnPropertyChanged, but the fresh object has no handlers yet and nothing is raised.
        Dim newItemPrice As ItemPrice = New ItemPrice()
        newItemPrice.ItemID = itemID
        newItemPrice.CurrencyCode = currencyCode
        newItemPrice.PriceTypeID = priceTypeID
        newItemPrice.Price = price
        newItemPrice.CommissionableVolume = commissionableVolume
        newItemPrice.BusinessVolume = businessVolume
        newItemPrice.Other1Price = other1Price
        newItemPrice.Other2Price = other2Price
        newItemPrice.Other3Price = other3Price
        newItemPrice.Other4Price = other4Price
        newItemPrice.Other5Price = other5Price
        newItemPrice.Other6Price = other6Price
        newItemPrice.Other7Price = other7Price
        newItemPrice.Other8Price = other8Price
        newItemPrice.Other9Price = other9Price
        newItemPrice.Other10Price = other10Price
        ' The returned object has its Item navigation property still Nothing.
        Return newItemPrice
    End Function
    
    ''' <summary>
    ''' Required by INotifyPropertyChanged; any code that wants to observe edits to this entity
    ''' subscribes here.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
        ' PropertyChanged event; when it is Nothing no handler is attached, so no event arguments
        ' are allocated and the call returns.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
End Namespace
