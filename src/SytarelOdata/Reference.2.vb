' Client-side entity types for an OData feed read and written through WCF Data Services, covering
' item group membership, dynamic kit categories with their members, and point accounts linked to
' items. Each class maps to one entity set and key through its attributes. Each keeps private
' backing fields, offers a shared Create factory that fills the key and required values through
' the property setters, and raises PropertyChanged from every setter after storing the value. ID
' properties and the matching navigation properties live in separate fields, so setting one never
' updates the other. No setter compares old and new values, so assigning the same value again
' still raises the event.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Services.Client
Imports System.Data.Services.Common

Namespace SytarelOdata
''' <summary>
''' Entity of the ItemGroupMembers set, identified by the four-part key ItemID, MasterItemID,
''' ItemCode and MasterItemCode. The key strings must match the property names exactly, so renaming
''' a property without updating this list breaks how the client resolves entity identity.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemGroupMembers"),  _
 System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "MasterItemID", "ItemCode", "MasterItemCode"})>  _
Public Class ItemGroupMember
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ItemID As Integer
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MasterItemID As Integer
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ItemCode As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MasterItemCode As String
    
    ''' <summary>
    ''' The only scalar field the factory leaves unset, so it stays Nothing until assigned or filled
    ''' from the feed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MemberDescription As String
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SortOrder As Integer
    
    ''' <summary>
    ''' Navigation reference to the related Item entity, held apart from _ItemID; the two can
    ''' disagree unless callers keep them in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Item As Item
    
    ''' <summary>
    ''' Builds an instance with every key part and SortOrder filled. For example,
    ''' CreateItemGroupMember(10, 3, "X1", "G1", 1) yields ItemID 10, MasterItemID 3, ItemCode "X1",
    ''' MasterItemCode "G1" and SortOrder 1, with MemberDescription and Item left Nothing. Null
    ''' codes are accepted as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateItemGroupMember(ByVal itemID As Integer, ByVal masterItemID As Integer, ByVal itemCode As String, ByVal masterItemCode As String, ByVal sortOrder As Integer) As ItemGroupMember
        ' Values go through the setters rather than the fields, but a fresh object has no handlers
        ' attached yet, so the PropertyChanged calls inside them raise nothing here.
        Dim entity As ItemGroupMember = New ItemGroupMember
        entity.ItemID = itemID
        entity.MasterItemID = masterItemID
        entity.ItemCode = itemCode
        entity.MasterItemCode = masterItemCode
        entity.SortOrder = sortOrder
        Return entity
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ItemID As Integer
        Get
            Return Me._ItemID
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads ItemID back
            ' already sees the new value.
            Me._ItemID = value
            ' The string passed must equal the property name, or bound views and tracking
            ' collections will not match the notification to this property.
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MasterItemID As Integer
        Get
            Return Me._MasterItemID
        End Get
        Set
            Me._MasterItemID = value
            Me.OnPropertyChanged("MasterItemID")
        End Set
    End Property
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ItemCode As String
        Get
            Return Me._ItemCode
        End Get
        Set
            Me._ItemCode = value
            Me.OnPropertyChanged("ItemCode")
        End Set
    End Property
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MasterItemCode As String
        Get
            Return Me._MasterItemCode
        End Get
        Set
            Me._MasterItemCode = value
            Me.OnPropertyChanged("MasterItemCode")
        End Set
    End Property
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MemberDescription As String
        Get
            Return Me._MemberDescription
        End Get
        Set
            Me._MemberDescription = value
            Me.OnPropertyChanged("MemberDescription")
        End Set
    End Property
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SortOrder As Integer
        Get
            Return Me._SortOrder
        End Get
        Set
            ' No range check, so zero, negative or repeated sort values are all stored as given.
            Me._SortOrder = value
            Me.OnPropertyChanged("SortOrder")
        End Set
    End Property
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Item As Item
        Get
            Return Me._Item
        End Get
        Set
            ' Assigning a related entity leaves ItemID unchanged; a caller that changes the link
            ' must set both if they are to agree.
            Me._Item = value
            Me.OnPropertyChanged("Item")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event makes Visual Basic generate the hidden PropertyChangedEvent delegate
    ''' field that OnPropertyChanged tests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter above. The Nothing test on the event's backing field skips building
    ''' event arguments when no one is listening. Because the method is overridable, a subclass that
    ''' overrides it must call the base version or notifications stop.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Entity of the ItemDynamicKitCategoryMembers set keyed by the pair MasterItemID and
''' DynamicKitCategoryID, so each pair identifies one entity. It ties a master item to a dynamic kit
''' category together with a quantity.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemDynamicKitCategoryMembers"), System.Data.Services.Common.DataServiceKeyAttribute(New String() {"MasterItemID", "DynamicKitCategoryID"})> _
Public Class ItemDynamicKitCategoryMember
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _MasterItemID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategoryID As Integer

    ''' <summary>
    ''' Decimal, so a new instance holds 0 until the factory or the feed sets it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Quantity As Decimal

    ''' <summary>
    ''' Navigation to the master item, independent of _MasterItemID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _MasterItem As Item

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategory As ItemDynamicKitCategory

    ''' <summary>
    ''' Sets both key parts and the quantity. CreateItemDynamicKitCategoryMember(4, 9, 2D) gives
    ''' MasterItemID 4, DynamicKitCategoryID 9 and Quantity 2, with MasterItem and
    ''' DynamicKitCategory left Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateItemDynamicKitCategoryMember(ByVal masterItemID As Integer, ByVal dynamicKitCategoryID As Integer, ByVal quantity As Decimal) As ItemDynamicKitCategoryMember
        Dim entity As ItemDynamicKitCategoryMember = New ItemDynamicKitCategoryMember()
        entity.MasterItemID = masterItemID
        entity.DynamicKitCategoryID = dynamicKitCategoryID
        entity.Quantity = quantity
        Return entity
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property MasterItemID As Integer
        Get
            Return Me._MasterItemID
        End Get
        Set
            Me._MasterItemID = value
            Me.OnPropertyChanged("MasterItemID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategoryID As Integer
        Get
            Return Me._DynamicKitCategoryID
        End Get
        Set
            Me._DynamicKitCategoryID = value
            Me.OnPropertyChanged("DynamicKitCategoryID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Quantity As Decimal
        Get
            Return Me._Quantity
        End Get
        Set
            ' No validation here, so zero or negative quantities pass through unchanged.
            Me._Quantity = value
            Me.OnPropertyChanged("Quantity")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property MasterItem As Item
        Get
            Return Me._MasterItem
        End Get
        Set
            ' Replacing the master item reference does not touch MasterItemID, which is the key
            ' part.
            Me._MasterItem = value
            Me.OnPropertyChanged("MasterItem")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategory As ItemDynamicKitCategory
        Get
            Return Me._DynamicKitCategory
        End Get
        Set
            ' Links to the category object only; DynamicKitCategoryID, the other key part, must be
            ' set separately.
            Me._DynamicKitCategory = value
            Me.OnPropertyChanged("DynamicKitCategory")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Entity of the ItemDynamicKitCategories set with the single key DynamicKitCategoryID. It owns the
''' collection of item members that belong to the category.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemDynamicKitCategories"), System.Data.Services.Common.DataServiceKeyAttribute("DynamicKitCategoryID")> _
Public Class ItemDynamicKitCategory
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategoryID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategoryDescription As String

    ''' <summary>
    ''' Created eagerly, so a new instance exposes an empty collection rather than Nothing. It is
    ''' built with no initial items and TrackingMode.None, so adding or removing members is not
    ''' reported to any context automatically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategoryItemMembers As Global.System.Data.Services.Client.DataServiceCollection(Of ItemDynamicKitCategoryItemMember) = New Global.System.Data.Services.Client.DataServiceCollection(Of ItemDynamicKitCategoryItemMember)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)

    ''' <summary>
    ''' Fills only the key. CreateItemDynamicKitCategory(9) gives DynamicKitCategoryID 9,
    ''' DynamicKitCategoryDescription Nothing and an empty DynamicKitCategoryItemMembers collection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateItemDynamicKitCategory(ByVal dynamicKitCategoryID As Integer) As ItemDynamicKitCategory
        Dim entity As ItemDynamicKitCategory = New ItemDynamicKitCategory()
        entity.DynamicKitCategoryID = dynamicKitCategoryID
        Return entity
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategoryID As Integer
        Get
            Return Me._DynamicKitCategoryID
        End Get
        Set
            Me._DynamicKitCategoryID = value
            Me.OnPropertyChanged("DynamicKitCategoryID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategoryDescription As String
        Get
            Return Me._DynamicKitCategoryDescription
        End Get
        Set
            Me._DynamicKitCategoryDescription = value
            Me.OnPropertyChanged("DynamicKitCategoryDescription")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategoryItemMembers As Global.System.Data.Services.Client.DataServiceCollection(Of ItemDynamicKitCategoryItemMember)
        Get
            Return Me._DynamicKitCategoryItemMembers
        End Get
        Set
            ' Replaces the whole collection reference. The old collection's items are not carried
            ' over, and assigning Nothing leaves the property Nothing for later readers.
            Me._DynamicKitCategoryItemMembers = value
            Me.OnPropertyChanged("DynamicKitCategoryItemMembers")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Entity of the ItemDynamicKitCategoryItemMembers set keyed by DynamicKitCategoryID and ItemID.
''' Each instance places one item in one category and carries no other data.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemDynamicKitCategoryItemMembers"), System.Data.Services.Common.DataServiceKeyAttribute(New String() {"DynamicKitCategoryID", "ItemID"})> _
Public Class ItemDynamicKitCategoryItemMember
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategoryID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _DynamicKitCategory As ItemDynamicKitCategory

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Item As Item

    ''' <summary>
    ''' CreateItemDynamicKitCategoryItemMember(9, 15) yields DynamicKitCategoryID 9 and ItemID 15,
    ''' with both navigation references Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateItemDynamicKitCategoryItemMember(ByVal dynamicKitCategoryID As Integer, ByVal itemID As Integer) As ItemDynamicKitCategoryItemMember
        Dim entity As ItemDynamicKitCategoryItemMember = New ItemDynamicKitCategoryItemMember()
        entity.DynamicKitCategoryID = dynamicKitCategoryID
        entity.ItemID = itemID
        Return entity
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategoryID As Integer
        Get
            Return Me._DynamicKitCategoryID
        End Get
        Set
            Me._DynamicKitCategoryID = value
            Me.OnPropertyChanged("DynamicKitCategoryID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemID As Integer
        Get
            Return Me._ItemID
        End Get
        Set
            Me._ItemID = value
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property DynamicKitCategory As ItemDynamicKitCategory
        Get
            Return Me._DynamicKitCategory
        End Get
        Set
            ' Setting the category here does not add this member to that category's
            ' DynamicKitCategoryItemMembers collection; the two sides are maintained separately.
            Me._DynamicKitCategory = value
            Me.OnPropertyChanged("DynamicKitCategory")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Item As Item
        Get
            Return Me._Item
        End Get
        Set
            ' As with the category link, ItemID is not derived from the assigned Item.
            Me._Item = value
            Me.OnPropertyChanged("Item")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Entity of the ItemPointAccounts set keyed by ItemID and PointAccountID. It attaches a decimal
''' increment to one item for one point account.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("ItemPointAccounts"), System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "PointAccountID"})> _
Public Class ItemPointAccount
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ItemID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PointAccountID As Integer

    ''' <summary>
    ''' Decimal keeps the exact value it receives; nothing in this class rounds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Increment As Decimal

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Item As Item

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PointAccount As PointAccount

    ''' <summary>
    ''' Sets both key parts and the increment. CreateItemPointAccount(7, 2, 1.5D) gives ItemID 7,
    ''' PointAccountID 2 and Increment 1.5, with Item and PointAccount Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreateItemPointAccount(ByVal itemID As Integer, ByVal pointAccountID As Integer, ByVal increment As Decimal) As ItemPointAccount
        Dim entity As ItemPointAccount = New ItemPointAccount()
        entity.ItemID = itemID
        entity.PointAccountID = pointAccountID
        entity.Increment = increment
        Return entity
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ItemID As Integer
        Get
            Return Me._ItemID
        End Get
        Set
            Me._ItemID = value
            Me.OnPropertyChanged("ItemID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PointAccountID As Integer
        Get
            Return Me._PointAccountID
        End Get
        Set
            Me._PointAccountID = value
            Me.OnPropertyChanged("PointAccountID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Increment As Decimal
        Get
            Return Me._Increment
        End Get
        Set
            ' Any Decimal is accepted, including zero and negative values.
            Me._Increment = value
            Me.OnPropertyChanged("Increment")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Item As Item
        Get
            Return Me._Item
        End Get
        Set
            Me._Item = value
            Me.OnPropertyChanged("Item")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PointAccount As PointAccount
        Get
            Return Me._PointAccount
        End Get
        Set
            ' The navigation reference and PointAccountID are stored independently, so changing
            ' the account object does not change the key.
            Me._PointAccount = value
            Me.OnPropertyChanged("PointAccount")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Entity of the PointAccounts set with the single key PointAccountID. It has no navigation back to
''' the ItemPointAccount rows that reference it.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("PointAccounts"), System.Data.Services.Common.DataServiceKeyAttribute("PointAccountID")> _
Public Class PointAccount
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PointAccountID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PointAccountDescription As String

    ''' <summary>
    ''' Only the key is filled. CreatePointAccount(2) gives PointAccountID 2 and a Nothing
    ''' description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Shared Function CreatePointAccount(ByVal pointAccountID As Integer) As PointAccount
        Dim entity As PointAccount = New PointAccount()
        entity.PointAccountID = pointAccountID
        Return entity
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PointAccountID As Integer
        Get
            Return Me._PointAccountID
        End Get
        Set
            Me._PointAccountID = value
            Me.OnPropertyChanged("PointAccountID")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PointAccountDescription As String
        Get
            Return Me._PointAccountDescription
        End Get
        Set
            ' Empty strings and Nothing are both stored as given.
            Me._PointAccountDescription = value
            Me.OnPropertyChanged("PointAccountDescription")
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same guard as the other classes: event arguments are built only when at least one
        ' handler is attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
End Namespace
