' Defines two data service entities: Subscription, keyed by SubscriptionID alone, and
' ItemSubscription, which links an Item to a Subscription with a DaysEach count and is keyed by
' the ItemID and SubscriptionID pair. Both classes follow the same pattern: each setter writes its
' field, then reports the change by name through OnPropertyChanged, which raises PropertyChanged
' only when a handler is attached. The Create functions build instances through those setters and
' never fill the navigation properties, which must be assigned separately when needed.
Option Strict On
Option Explicit On


Namespace SytarelOdata
''' <summary>
''' The key is the pair, so one item can appear under several subscriptions and one subscription
''' under several items, but ItemID 7 with SubscriptionID 2 identifies a single row.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemSubscriptions"),  _
 System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "SubscriptionID"})>  _
Public Class ItemSubscription
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    #Region "Primitive Properties"
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ItemID() As Integer
        Get
            Return Me._ItemID
        End Get
        Set
            Me._ItemID = value
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ItemID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SubscriptionID() As Integer
        Get
            Return Me._SubscriptionID
        End Get
        Set
            Me._SubscriptionID = value
            Me.OnPropertyChanged("SubscriptionID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SubscriptionID As Integer
    
    ''' <summary>
    ''' Any Integer is accepted, including zero or negative values; no range is enforced here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property DaysEach() As Integer
        Get
            Return Me._DaysEach
        End Get
        Set
            Me._DaysEach = value
            ' As with every setter in this document, the notification fires on each assignment,
            ' even when the value is unchanged.
            Me.OnPropertyChanged("DaysEach")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _DaysEach As Integer
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Item and Subscription hold related objects independently of ItemID and SubscriptionID;
    ''' setting one side never updates the other.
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Subscription() As Subscription
        Get
            Return Me._Subscription
        End Get
        Set
            Me._Subscription = value
            Me.OnPropertyChanged("Subscription")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Subscription As Subscription
    
    #End Region
    
    ''' <summary>
    ''' Sets the two key parts and DaysEach positionally; since all three are Integers, passing them
    ''' in the wrong order compiles and produces a wrong key.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateItemSubscription(ByVal itemID As Integer, ByVal subscriptionID As Integer, ByVal daysEach As Integer) As ItemSubscription
        Dim newItemSubscription As ItemSubscription = New ItemSubscription()
        newItemSubscription.ItemID = itemID
        newItemSubscription.SubscriptionID = subscriptionID
        newItemSubscription.DaysEach = daysEach
        Return newItemSubscription
    End Function
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Keyed by SubscriptionID alone, which is the value ItemSubscription rows refer to through their
''' own SubscriptionID.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("Subscriptions"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("SubscriptionID")>  _
Public Class Subscription
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    #Region "Primitive Properties"
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SubscriptionID() As Integer
        Get
            Return Me._SubscriptionID
        End Get
        Set
            Me._SubscriptionID = value
            Me.OnPropertyChanged("SubscriptionID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SubscriptionID As Integer
    
    ''' <summary>
    ''' Optional text; CreateSubscription does not set it, so it stays Nothing until assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SubscriptionDescription() As String
        Get
            Return Me._SubscriptionDescription
        End Get
        Set
            Me._SubscriptionDescription = value
            Me.OnPropertyChanged("SubscriptionDescription")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SubscriptionDescription As String
    
    #End Region
    
    ''' <summary>
    ''' Takes only the key, so the returned object has SubscriptionDescription equal to Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateSubscription(ByVal subscriptionID As Integer) As Subscription
        Dim newSubscription As Subscription = New Subscription()
        newSubscription.SubscriptionID = subscriptionID
        Return newSubscription
    End Function
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Skips building the event arguments when no handler is attached, the same check used by
        ' the other two classes.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
End Namespace
