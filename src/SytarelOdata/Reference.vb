' These classes are client-side entity types for a WCF Data Services (OData) feed.
' AutoOrderProcessType, Item and ItemType each map to one entity set and one key property through
' class attributes. Every property is a private field plus a public property, and each setter
' stores the new value and then calls the class's own OnPropertyChanged. That method raises
' INotifyPropertyChanged.PropertyChanged, so bound collections and UI can see edits. Each Shared
' Create method builds an instance through the parameterless constructor and assigns the values
' that have no null state, leaving strings and references at Nothing.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Common

Namespace SytarelOdata
    
    ''' <summary>
    ''' The entity set name and the key property name are plain strings, so they are not checked
    ''' against the class when it is built. If the AutoOrderProcessTypeID property is renamed, the
    ''' key attribute must change with it, or the data services client will not find a key on this
    ''' type.
    ''' </summary>
    <EntitySetAttribute("AutoOrderProcessTypes"),  _
     DataServiceKeyAttribute("AutoOrderProcessTypeID")>  _
    Public Class AutoOrderProcessType
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' This field holds the key value and stays 0 until a setter or CreateAutoOrderProcessType
        ''' assigns it. So an instance made with New and never assigned carries key 0.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _AutoOrderProcessTypeID As Integer
        
        ''' <summary>
        ''' This field stays Nothing until a value is assigned. No method here checks it for null or
        ''' empty text.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _AutoOrderProcessTypeDescription As String
        
        '''<summary>
        '''Create a new AutoOrderProcessType object.
        '''</summary>
        '''<param name="autoOrderProcessTypeID">Initial value of the AutoOrderProcessTypeID property.</param>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateAutoOrderProcessType(ByVal autoOrderProcessTypeID As Integer) As AutoOrderProcessType
            ' The class declares no constructor, so this uses the implicit public parameterless
            ' one. Adding a constructor with parameters would remove it and break this line unless
            ' a parameterless one is also written.
            Dim newAutoOrderProcessType As AutoOrderProcessType = New AutoOrderProcessType()
            ' The value is assigned through the property, not the field, so OnPropertyChanged
            ' runs. The new object has no handlers yet, so no event reaches anyone. Example:
            ' CreateAutoOrderProcessType(3) returns an object with ID 3 and description Nothing,
            ' and nothing is notified.
            newAutoOrderProcessType.AutoOrderProcessTypeID = autoOrderProcessTypeID
            ' The caller gets an object that no context knows about. Any attaching or adding to a
            ' context must happen outside this method.
            Return newAutoOrderProcessType
        End Function
        
        ''' <summary>
        ''' The setter does not compare the old and new values. Assigning the same number twice
        ''' raises PropertyChanged twice, and handlers must tolerate that.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property AutoOrderProcessTypeID() As Integer
            Get
                Return Me._AutoOrderProcessTypeID
            End Get
            Set
                Me._AutoOrderProcessTypeID = value
                ' The literal passed here must match the property name exactly. Listeners that
                ' filter on PropertyName would otherwise miss the change or look up a property
                ' that does not exist.
                Me.OnPropertyChanged("AutoOrderProcessTypeID")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property AutoOrderProcessTypeDescription() As String
            Get
                Return Me._AutoOrderProcessTypeDescription
            End Get
            Set
                Me._AutoOrderProcessTypeDescription = value
                ' The event is raised even when value is Nothing. Clearing the description
                ' therefore notifies listeners just like setting new text does.
                Me.OnPropertyChanged("AutoOrderProcessTypeDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event makes Visual Basic create a hidden delegate field named
        ''' PropertyChangedEvent. OnPropertyChanged reads that field directly to see whether any
        ''' handler is attached.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class funnels through this single method. Because it is Protected
        ''' Overridable, a derived class can override it to add validation, logging or batching for
        ''' all properties at once, and should call the base method to keep the event firing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' When no handler is attached the method returns at once. In that case no
            ' PropertyChangedEventArgs is allocated, so setters on unbound objects cost only the
            ' field store.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Me is the sender and the argument holds only the property name, not the old or
                ' new value. A handler that needs the new value reads it back from the sender.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Item maps to the "Items" set and is keyed by ItemID. Most of its members are independent
    ''' scalar fields: strings default to Nothing, numbers to 0 and flags to False until assigned.
    ''' Four related-entity collections are created with each instance, alongside one ItemType
    ''' reference.
    ''' </summary>
    <EntitySetAttribute("Items"),  _
     DataServiceKeyAttribute("ItemID")>  _
    Public Class Item
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the key field named in the class attribute. It starts at 0 for instances built
        ''' with New instead of CreateItem.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemID As Integer
        
        ''' <summary>
        ''' Nothing here checks this field for uniqueness, format or length. Whatever text is
        ''' assigned is what gets stored.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemCode As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemDescription As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail2 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail3 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail4 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail2 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail3 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail4 As String
        
        ''' <summary>
        ''' The three image URL fields are plain strings. Nothing here parses them as URIs or checks
        ''' that they are absolute, so any text, including empty text, is kept as given.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TinyImageUrl As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SmallImageUrl As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LargeImageUrl As String
        
        ''' <summary>
        ''' This numeric field and the _ItemType reference below are stored separately. Setting one
        ''' never updates the other, so code that changes an item's type must keep the two in step
        ''' itself.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemTypeID As Integer
        
        ''' <summary>
        ''' Weight uses Decimal, so fractional values such as 1.25 keep their exact decimal digits.
        ''' Its default is 0, and nothing here rejects negative values.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Weight As Decimal
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsVirtual As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _AllowOnAutoOrder As Boolean
        
        ''' <summary>
        ''' Field1 through Field10 are ten unrelated string slots with identical behaviour. Each
        ''' defaults to Nothing and raises PropertyChanged under its own name.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field1 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field2 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field3 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field4 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field5 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field6 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field7 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field8 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field9 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Field10 As String
        
        ''' <summary>
        ''' OtherCheck1 through OtherCheck5 are Boolean flags that default to False. CreateItem
        ''' takes each one explicitly, so callers must pass all five in order.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCheck1 As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCheck2 As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCheck3 As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCheck4 As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OtherCheck5 As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsGroupMaster As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _GroupDescription As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _GroupMembersDescription As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsDynamicKitMaster As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _AvailableAllCountryRegions As Boolean
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _AllowPartialAmounts As Boolean
        
        ''' <summary>
        ''' Auto1 to Auto3 are strings that CreateItem does not set. They stay Nothing until
        ''' assigned.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Auto1 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Auto2 As String
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Auto3 As String
        
        ''' <summary>
        ''' This reference is Nothing until something assigns it. Neither CreateItem nor the
        ''' ItemTypeID setter fills it in, so code that reads ItemType must expect Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemType As ItemType
        
        ''' <summary>
        ''' The collection starts empty. It is built with Nothing items and TrackingMode.None, so it
        ''' is not linked to a context and does not follow changes on its own. Because it is set
        ''' here, GroupMembers never returns Nothing unless a caller assigns Nothing through the
        ''' setter.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _GroupMembers As Global.System.Data.Services.Client.DataServiceCollection(Of ItemGroupMember) = New Global.System.Data.Services.Client.DataServiceCollection(Of ItemGroupMember)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' This follows the same pattern as _GroupMembers: an empty collection with no tracking,
        ''' created with each Item.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _DynamicKitCategoryMembers As Global.System.Data.Services.Client.DataServiceCollection(Of ItemDynamicKitCategoryMember) = New Global.System.Data.Services.Client.DataServiceCollection(Of ItemDynamicKitCategoryMember)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' This is another empty collection with no tracking, created with the instance.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PointAccounts As Global.System.Data.Services.Client.DataServiceCollection(Of ItemPointAccount) = New Global.System.Data.Services.Client.DataServiceCollection(Of ItemPointAccount)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' This empty collection is built the same way as the three before it. It therefore also
        ''' starts with no context and no change tracking.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Subscriptions As Global.System.Data.Services.Client.DataServiceCollection(Of ItemSubscription) = New Global.System.Data.Services.Client.DataServiceCollection(Of ItemSubscription)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        '''<summary>
        '''Create a new Item object.
        '''</summary>
        '''<param name="itemID">Initial value of the ItemID property.</param>
        '''<param name="itemTypeID">Initial value of the ItemTypeID property.</param>
        '''<param name="weight">Initial value of the Weight property.</param>
        '''<param name="isVirtual">Initial value of the IsVirtual property.</param>
        '''<param name="allowOnAutoOrder">Initial value of the AllowOnAutoOrder property.</param>
        '''<param name="otherCheck1">Initial value of the OtherCheck1 property.</param>
        '''<param name="otherCheck2">Initial value of the OtherCheck2 property.</param>
        '''<param name="otherCheck3">Initial value of the OtherCheck3 property.</param>
        '''<param name="otherCheck4">Initial value of the OtherCheck4 property.</param>
        '''<param name="otherCheck5">Initial value of the OtherCheck5 property.</param>
        '''<param name="isGroupMaster">Initial value of the IsGroupMaster property.</param>
        '''<param name="isDynamicKitMaster">Initial value of the IsDynamicKitMaster property.</param>
        '''<param name="availableAllCountryRegions">Initial value of the AvailableAllCountryRegions property.</param>
        '''<param name="allowPartialAmounts">Initial value of the AllowPartialAmounts property.</param>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateItem(ByVal itemID As Integer, ByVal itemTypeID As Integer, ByVal weight As Decimal, ByVal isVirtual As Boolean, ByVal allowOnAutoOrder As Boolean, ByVal otherCheck1 As Boolean, ByVal otherCheck2 As Boolean, ByVal otherCheck3 As Boolean, ByVal otherCheck4 As Boolean, ByVal otherCheck5 As Boolean, ByVal isGroupMaster As Boolean, ByVal isDynamicKitMaster As Boolean, ByVal availableAllCountryRegions As Boolean, ByVal allowPartialAmounts As Boolean) As Item
            ' CreateItem sets only the key, the type id, the weight and the eleven Boolean flags.
            ' All string fields stay Nothing, ItemType stays Nothing, and the four collections
            ' stay empty.
            Dim newItem As Item = New Item()
            ' The assignments are independent, so their order does not matter. Example:
            ' CreateItem(10, 2, 1.5D, False, True, False, False, False, False, False, False,
            ' False, True, False) yields ItemID 10, ItemTypeID 2, Weight 1.5, AllowOnAutoOrder
            ' True, AvailableAllCountryRegions True, and False for every other flag.
            newItem.ItemID = itemID
            newItem.ItemTypeID = itemTypeID
            newItem.Weight = weight
            newItem.IsVirtual = isVirtual
            newItem.AllowOnAutoOrder = allowOnAutoOrder
            newItem.OtherCheck1 = otherCheck1
            newItem.OtherCheck2 = otherCheck2
            newItem.OtherCheck3 = otherCheck3
            newItem.OtherCheck4 = otherCheck4
            newItem.OtherCheck5 = otherCheck5
            newItem.IsGroupMaster = isGroupMaster
            newItem.IsDynamicKitMaster = isDynamicKitMaster
            newItem.AvailableAllCountryRegions = availableAllCountryRegions
            newItem.AllowPartialAmounts = allowPartialAmounts
            ' The item returned is not attached to any context. Its collections also still have
            ' TrackingMode.None.
            Return newItem
        End Function
        
        ''' <summary>
        ''' This is the key property. Like every setter here, it raises PropertyChanged even when
        ''' the value has not changed.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemID() As Integer
            Get
                Return Me._ItemID
            End Get
            Set
                Me._ItemID = value
                Me.OnPropertyChanged("ItemID")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the string exactly as given. Trimming and case rules, if any, must be
        ''' applied by the caller.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemCode() As String
            Get
                Return Me._ItemCode
            End Get
            Set
                Me._ItemCode = value
                Me.OnPropertyChanged("ItemCode")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemDescription() As String
            Get
                Return Me._ItemDescription
            End Get
            Set
                Me._ItemDescription = value
                Me.OnPropertyChanged("ItemDescription")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail() As String
            Get
                Return Me._ShortDetail
            End Get
            Set
                Me._ShortDetail = value
                Me.OnPropertyChanged("ShortDetail")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail2() As String
            Get
                Return Me._ShortDetail2
            End Get
            Set
                Me._ShortDetail2 = value
                Me.OnPropertyChanged("ShortDetail2")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail3() As String
            Get
                Return Me._ShortDetail3
            End Get
            Set
                Me._ShortDetail3 = value
                Me.OnPropertyChanged("ShortDetail3")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail4() As String
            Get
                Return Me._ShortDetail4
            End Get
            Set
                Me._ShortDetail4 = value
                Me.OnPropertyChanged("ShortDetail4")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail() As String
            Get
                Return Me._LongDetail
            End Get
            Set
                Me._LongDetail = value
                Me.OnPropertyChanged("LongDetail")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail2() As String
            Get
                Return Me._LongDetail2
            End Get
            Set
                Me._LongDetail2 = value
                Me.OnPropertyChanged("LongDetail2")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail3() As String
            Get
                Return Me._LongDetail3
            End Get
            Set
                Me._LongDetail3 = value
                Me.OnPropertyChanged("LongDetail3")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail4() As String
            Get
                Return Me._LongDetail4
            End Get
            Set
                Me._LongDetail4 = value
                Me.OnPropertyChanged("LongDetail4")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TinyImageUrl() As String
            Get
                Return Me._TinyImageUrl
            End Get
            Set
                Me._TinyImageUrl = value
                Me.OnPropertyChanged("TinyImageUrl")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SmallImageUrl() As String
            Get
                Return Me._SmallImageUrl
            End Get
            Set
                Me._SmallImageUrl = value
                Me.OnPropertyChanged("SmallImageUrl")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LargeImageUrl() As String
            Get
                Return Me._LargeImageUrl
            End Get
            Set
                Me._LargeImageUrl = value
                Me.OnPropertyChanged("LargeImageUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing this number does not reset or reload the ItemType reference. After the change
        ''' the two can describe different types until the reference is also assigned.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemTypeID() As Integer
            Get
                Return Me._ItemTypeID
            End Get
            Set
                Me._ItemTypeID = value
                Me.OnPropertyChanged("ItemTypeID")
            End Set
        End Property
        
        ''' <summary>
        ''' Only the property name is passed to listeners, so a handler that reacts to weight
        ''' changes reads Weight from the sender to get the new value.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Weight() As Decimal
            Get
                Return Me._Weight
            End Get
            Set
                Me._Weight = value
                Me.OnPropertyChanged("Weight")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag and the ones after it are plain stores with no rules linking them. For
        ''' example, nothing here stops IsVirtual being True while Weight is non-zero.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsVirtual() As Boolean
            Get
                Return Me._IsVirtual
            End Get
            Set
                Me._IsVirtual = value
                Me.OnPropertyChanged("IsVirtual")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property AllowOnAutoOrder() As Boolean
            Get
                Return Me._AllowOnAutoOrder
            End Get
            Set
                Me._AllowOnAutoOrder = value
                Me.OnPropertyChanged("AllowOnAutoOrder")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field1() As String
            Get
                Return Me._Field1
            End Get
            Set
                Me._Field1 = value
                Me.OnPropertyChanged("Field1")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field2() As String
            Get
                Return Me._Field2
            End Get
            Set
                Me._Field2 = value
                Me.OnPropertyChanged("Field2")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field3() As String
            Get
                Return Me._Field3
            End Get
            Set
                Me._Field3 = value
                Me.OnPropertyChanged("Field3")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field4() As String
            Get
                Return Me._Field4
            End Get
            Set
                Me._Field4 = value
                Me.OnPropertyChanged("Field4")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field5() As String
            Get
                Return Me._Field5
            End Get
            Set
                Me._Field5 = value
                Me.OnPropertyChanged("Field5")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field6() As String
            Get
                Return Me._Field6
            End Get
            Set
                Me._Field6 = value
                Me.OnPropertyChanged("Field6")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field7() As String
            Get
                Return Me._Field7
            End Get
            Set
                Me._Field7 = value
                Me.OnPropertyChanged("Field7")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field8() As String
            Get
                Return Me._Field8
            End Get
            Set
                Me._Field8 = value
                Me.OnPropertyChanged("Field8")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field9() As String
            Get
                Return Me._Field9
            End Get
            Set
                Me._Field9 = value
                Me.OnPropertyChanged("Field9")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Field10() As String
            Get
                Return Me._Field10
            End Get
            Set
                Me._Field10 = value
                Me.OnPropertyChanged("Field10")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCheck1() As Boolean
            Get
                Return Me._OtherCheck1
            End Get
            Set
                Me._OtherCheck1 = value
                Me.OnPropertyChanged("OtherCheck1")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCheck2() As Boolean
            Get
                Return Me._OtherCheck2
            End Get
            Set
                Me._OtherCheck2 = value
                Me.OnPropertyChanged("OtherCheck2")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCheck3() As Boolean
            Get
                Return Me._OtherCheck3
            End Get
            Set
                Me._OtherCheck3 = value
                Me.OnPropertyChanged("OtherCheck3")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCheck4() As Boolean
            Get
                Return Me._OtherCheck4
            End Get
            Set
                Me._OtherCheck4 = value
                Me.OnPropertyChanged("OtherCheck4")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OtherCheck5() As Boolean
            Get
                Return Me._OtherCheck5
            End Get
            Set
                Me._OtherCheck5 = value
                Me.OnPropertyChanged("OtherCheck5")
            End Set
        End Property
        
        ''' <summary>
        ''' IsGroupMaster is not tied to the contents of GroupMembers. The flag and the collection
        ''' are set separately and can disagree.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsGroupMaster() As Boolean
            Get
                Return Me._IsGroupMaster
            End Get
            Set
                Me._IsGroupMaster = value
                Me.OnPropertyChanged("IsGroupMaster")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property GroupDescription() As String
            Get
                Return Me._GroupDescription
            End Get
            Set
                Me._GroupDescription = value
                Me.OnPropertyChanged("GroupDescription")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property GroupMembersDescription() As String
            Get
                Return Me._GroupMembersDescription
            End Get
            Set
                Me._GroupMembersDescription = value
                Me.OnPropertyChanged("GroupMembersDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' IsDynamicKitMaster is stored apart from DynamicKitCategoryMembers, so nothing here keeps
        ''' the flag and the collection consistent.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsDynamicKitMaster() As Boolean
            Get
                Return Me._IsDynamicKitMaster
            End Get
            Set
                Me._IsDynamicKitMaster = value
                Me.OnPropertyChanged("IsDynamicKitMaster")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property AvailableAllCountryRegions() As Boolean
            Get
                Return Me._AvailableAllCountryRegions
            End Get
            Set
                Me._AvailableAllCountryRegions = value
                Me.OnPropertyChanged("AvailableAllCountryRegions")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property AllowPartialAmounts() As Boolean
            Get
                Return Me._AllowPartialAmounts
            End Get
            Set
                Me._AllowPartialAmounts = value
                Me.OnPropertyChanged("AllowPartialAmounts")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Auto1() As String
            Get
                Return Me._Auto1
            End Get
            Set
                Me._Auto1 = value
                Me.OnPropertyChanged("Auto1")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Auto2() As String
            Get
                Return Me._Auto2
            End Get
            Set
                Me._Auto2 = value
                Me.OnPropertyChanged("Auto2")
            End Set
        End Property
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Auto3() As String
            Get
                Return Me._Auto3
            End Get
            Set
                Me._Auto3 = value
                Me.OnPropertyChanged("Auto3")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new ItemType object leaves ItemTypeID unchanged. Callers that switch the
        ''' reference should set ItemTypeID too, or the number and the object can name different
        ''' types.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemType() As ItemType
            Get
                Return Me._ItemType
            End Get
            Set
                Me._ItemType = value
                Me.OnPropertyChanged("ItemType")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter replaces the whole collection and raises PropertyChanged for GroupMembers.
        ''' Adding or removing entries inside the existing collection does not pass through this
        ''' setter, so it raises no PropertyChanged on the Item. Assigning Nothing is accepted and
        ''' later reads will return Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property GroupMembers() As Global.System.Data.Services.Client.DataServiceCollection(Of ItemGroupMember)
            Get
                Return Me._GroupMembers
            End Get
            Set
                Me._GroupMembers = value
                Me.OnPropertyChanged("GroupMembers")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing this collection works like GroupMembers: only whole-collection assignment
        ''' notifies through the Item.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property DynamicKitCategoryMembers() As Global.System.Data.Services.Client.DataServiceCollection(Of ItemDynamicKitCategoryMember)
            Get
                Return Me._DynamicKitCategoryMembers
            End Get
            Set
                Me._DynamicKitCategoryMembers = value
                Me.OnPropertyChanged("DynamicKitCategoryMembers")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing here makes later reads of PointAccounts return Nothing instead of an
        ''' empty collection.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PointAccounts() As Global.System.Data.Services.Client.DataServiceCollection(Of ItemPointAccount)
            Get
                Return Me._PointAccounts
            End Get
            Set
                Me._PointAccounts = value
                Me.OnPropertyChanged("PointAccounts")
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that enumerate Subscriptions rely on the initialiser. Only an explicit
        ''' assignment can leave it Nothing.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Subscriptions() As Global.System.Data.Services.Client.DataServiceCollection(Of ItemSubscription)
            Get
                Return Me._Subscriptions
            End Get
            Set
                Me._Subscriptions = value
                Me.OnPropertyChanged("Subscriptions")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with the hidden PropertyChangedEvent field that
        ''' OnPropertyChanged tests. Handlers attached here receive notices from all of Item's
        ''' property setters.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All Item setters call this method. Overriding it in a derived class changes notification
        ''' for every Item property at once.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' With no subscribers the method does nothing, so building items in bulk without
            ' binding raises no events.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' ItemType maps to the "ItemTypes" set, keyed by ItemTypeID. Item links to it both through the
    ''' ItemTypeID number and through the ItemType reference.
    ''' </summary>
    <EntitySetAttribute("ItemTypes"),  _
     DataServiceKeyAttribute("ItemTypeID")>  _
    Public Class ItemType
        Implements INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the key field. It starts at 0 until CreateItemType or the setter assigns it.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemTypeID As Integer
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemTypeDescription As String
        
        '''<summary>
        '''Create a new ItemType object.
        '''</summary>
        '''<param name="itemTypeID">Initial value of the ItemTypeID property.</param>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateItemType(ByVal itemTypeID As Integer) As ItemType
            ' This relies on the implicit parameterless constructor, just like the other two
            ' factory methods.
            Dim newItemType As ItemType = New ItemType()
            ' Example: CreateItemType(2) returns an ItemType with ID 2 and description Nothing.
            ' This is the value an Item with ItemTypeID 2 is meant to point to, but no link is
            ' made here.
            newItemType.ItemTypeID = itemTypeID
            Return newItemType
        End Function
        
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemTypeID() As Integer
            Get
                Return Me._ItemTypeID
            End Get
            Set
                Me._ItemTypeID = value
                Me.OnPropertyChanged("ItemTypeID")
            End Set
        End Property
        
        ''' <summary>
        ''' The description is stored as given, with Nothing allowed. Its setter notifies under the
        ''' name "ItemTypeDescription".
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemTypeDescription() As String
            Get
                Return Me._ItemTypeDescription
            End Get
            Set
                Me._ItemTypeDescription = value
                Me.OnPropertyChanged("ItemTypeDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' The hidden PropertyChangedEvent field created for this declaration is what
        ''' OnPropertyChanged below tests.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is the single notification point for the two ItemType properties. Its
        ''' behaviour matches the other two classes, so an override written for one class can be
        ''' copied to another.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' When no handler is attached, the method skips creating the event arguments and
            ' returns without raising anything.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
End Namespace
