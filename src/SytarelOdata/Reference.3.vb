' Defines five client-side entity classes for an OData service, each mapped to an entity set by
' EntitySetAttribute and identified by the composite key listed in DataServiceKeyAttribute. Every
' class has the same shape: private backing fields, a public parameterless constructor, a shared
' Create factory that fills the key and other numeric values, and properties whose setters store
' the value and then call OnPropertyChanged with the property's own name. OnPropertyChanged raises
' the INotifyPropertyChanged event only when a handler is attached, so listeners hear of changes
' in the order the setters run. Integer ID properties and object references such as Item or
' Customer are kept in separate fields, and this code does not keep them in step with each other.
Namespace SytarelOdata
    
    '''<summary>
    '''There are no comments for ItemLanguage in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("ItemLanguages"),  _
     System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "LanguageID"})>  _
    Public Class ItemLanguage
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First half of the composite key (ItemID, LanguageID); it stays 0 until set, so an
        ''' instance made with New() has key (0, 0) until both IDs are assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemID As Integer
        
        ''' <summary>
        ''' Second key part; each item and language pair is its own entity, so item 7 in language 1
        ''' and item 7 in language 2 are two separate ItemLanguage objects.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LanguageID As Integer
        
        ''' <summary>
        ''' String fields start as Nothing; neither the constructor nor CreateItemLanguage assigns
        ''' them, so callers must handle Nothing until a value is loaded or set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemDescription As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail As String
        
        ''' <summary>
        ''' The numbered ShortDetail and LongDetail fields are independent values; nothing here
        ''' links ShortDetail2 to ShortDetail or enforces an order among them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShortDetail4 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LongDetail4 As String
        
        ''' <summary>
        ''' Reference to the related Item object, held apart from _ItemID; assigning one does not
        ''' change the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Item As Item
        
        ''' <summary>
        ''' Related Language object, likewise independent of _LanguageID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Language As Language
        
        ''' <summary>
        ''' Leaves every field at its default (0 or Nothing) and raises no event; the public
        ''' parameterless constructor lets code build an empty instance and fill it through the
        ''' setters.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''Create a new ItemLanguage object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateItemLanguage(ByVal itemID As Integer, ByVal languageID As Integer) As ItemLanguage
            ' Fills only the two key values; each assignment goes through its property setter, but
            ' the new object has no handlers yet, so OnPropertyChanged finds PropertyChangedEvent
            ' empty and raises nothing.
            Dim newItemLanguage As ItemLanguage = New ItemLanguage
            newItemLanguage.ItemID = itemID
            newItemLanguage.LanguageID = languageID
            Return newItemLanguage
        End Function
        
        '''<summary>
        '''There are no comments for Property ItemID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemID() As Integer
            Get
                Return Me._ItemID
            End Get
            Set
                ' The setter stores the value without comparing it to the old one, so assigning
                ' the same value again still raises PropertyChanged.
                Me._ItemID = value
                ' The string must equal the property name exactly because listeners match on it;
                ' renaming the property means updating this literal and the key list in
                ' DataServiceKeyAttribute as well.
                Me.OnPropertyChanged("ItemID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property LanguageID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LanguageID() As Integer
            Get
                Return Me._LanguageID
            End Get
            Set
                Me._LanguageID = value
                Me.OnPropertyChanged("LanguageID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ItemDescription in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ItemDescription() As String
            Get
                Return Me._ItemDescription
            End Get
            Set
                ' No trimming or length check: the value, including Nothing, is stored as given
                ' and then announced.
                Me._ItemDescription = value
                Me.OnPropertyChanged("ItemDescription")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ShortDetail in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail() As String
            Get
                Return Me._ShortDetail
            End Get
            Set
                ' Every setter in this class stores first and notifies second, so the field
                ' already holds the new value when handlers run and a handler reading ShortDetail
                ' sees the updated text.
                Me._ShortDetail = value
                Me.OnPropertyChanged("ShortDetail")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ShortDetail2 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail2() As String
            Get
                Return Me._ShortDetail2
            End Get
            Set
                Me._ShortDetail2 = value
                Me.OnPropertyChanged("ShortDetail2")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ShortDetail3 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail3() As String
            Get
                Return Me._ShortDetail3
            End Get
            Set
                Me._ShortDetail3 = value
                Me.OnPropertyChanged("ShortDetail3")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ShortDetail4 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShortDetail4() As String
            Get
                Return Me._ShortDetail4
            End Get
            Set
                Me._ShortDetail4 = value
                Me.OnPropertyChanged("ShortDetail4")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property LongDetail in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail() As String
            Get
                Return Me._LongDetail
            End Get
            Set
                ' The detail setters apply no length limit, so text of any length is accepted
                ' here.
                Me._LongDetail = value
                Me.OnPropertyChanged("LongDetail")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property LongDetail2 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail2() As String
            Get
                Return Me._LongDetail2
            End Get
            Set
                Me._LongDetail2 = value
                Me.OnPropertyChanged("LongDetail2")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property LongDetail3 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail3() As String
            Get
                Return Me._LongDetail3
            End Get
            Set
                Me._LongDetail3 = value
                Me.OnPropertyChanged("LongDetail3")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property LongDetail4 in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LongDetail4() As String
            Get
                Return Me._LongDetail4
            End Get
            Set
                Me._LongDetail4 = value
                Me.OnPropertyChanged("LongDetail4")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Item in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Item() As Item
            Get
                Return Me._Item
            End Get
            Set
                ' Setting Item leaves ItemID unchanged; with ItemID at 5, assigning a different
                ' Item object still leaves ItemID at 5, so a caller wanting both in step must set
                ' both.
                Me._Item = value
                Me.OnPropertyChanged("Item")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Language in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Language() As Language
            Get
                Return Me._Language
            End Get
            Set
                ' The notification names "Language", the reference property, not LanguageID; a
                ' listener interested in the key must watch LanguageID separately.
                Me._Language = value
                Me.OnPropertyChanged("Language")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so code holding the object only as INotifyPropertyChanged can
        ''' subscribe; all seven setters in this class publish through this one event.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''This method is invoked when a property of this instance has changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the delegate field Visual Basic declares implicitly for the
            ' PropertyChanged event; it is Nothing while no handler is attached, and the check
            ' then skips allocating the event arguments.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Passes Me as sender and the given name unchanged; handlers run synchronously on
                ' the thread that called the setter, before the setter returns.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for ItemStaticKitMember in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("ItemStaticKitMembers"),  _
     System.Data.Services.Common.DataServiceKeyAttribute(New String() {"MasterItemID", "ItemID"})>  _
    Public Class ItemStaticKitMember
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key part one; together with _ItemID it forms the identity, so (100, 5) and (100, 6) are
        ''' two entities, while a second (100, 5) would share identity with the first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MasterItemID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemID As Integer
        
        ''' <summary>
        ''' Decimal keeps the quantity exact; it defaults to 0D, and the setter applies no sign or
        ''' range check.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Quantity As Decimal
        
        ''' <summary>
        ''' Only one reference is declared, and it is not synchronized with either MasterItemID or
        ''' ItemID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Item As Item
        
        ''' <summary>
        ''' The parameterless constructor leaves both key parts at 0 and Quantity at 0D.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''Create a new ItemStaticKitMember object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateItemStaticKitMember(ByVal masterItemID As Integer, ByVal itemID As Integer, ByVal quantity As Decimal) As ItemStaticKitMember
            ' Besides the two key parts, this factory also takes quantity; Item stays Nothing.
            Dim newItemStaticKitMember As ItemStaticKitMember = New ItemStaticKitMember
            newItemStaticKitMember.MasterItemID = masterItemID
            newItemStaticKitMember.ItemID = itemID
            ' Quantity is passed through untouched, so 2.5D is stored as 2.5D with no rounding.
            newItemStaticKitMember.Quantity = quantity
            Return newItemStaticKitMember
        End Function
        
        '''<summary>
        '''There are no comments for Property MasterItemID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MasterItemID() As Integer
            Get
                Return Me._MasterItemID
            End Get
            Set
                ' Changing MasterItemID changes one part of the composite key; the setter does
                ' nothing beyond storing and notifying.
                Me._MasterItemID = value
                Me.OnPropertyChanged("MasterItemID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ItemID in the schema.
        '''</summary>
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
        
        '''<summary>
        '''There are no comments for Property Quantity in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return Me._Quantity
            End Get
            Set
                ' Zero or negative values are accepted; the event fires after the new quantity is
                ' stored.
                Me._Quantity = value
                Me.OnPropertyChanged("Quantity")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Item in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Item() As Item
            Get
                Return Me._Item
            End Get
            Set
                ' Setting Item raises a change named "Item" only; MasterItemID and ItemID keep
                ' their values.
                Me._Item = value
                Me.OnPropertyChanged("Item")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entity class declares its own PropertyChanged event with no shared base class, so
        ''' handlers must subscribe per instance.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''This method is invoked when a property of this instance has changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Because this method is Protected Overridable, a subclass can override it to add work
            ' on every change; the override must still call this base method for handlers to be
            ' notified.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' The arguments carry only the property name, not old or new values; handlers read
                ' the current value from the sender.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for ItemWarehouse in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("ItemWarehouses"),  _
     System.Data.Services.Common.DataServiceKeyAttribute(New String() {"ItemID", "WarehouseID"})>  _
    Public Class ItemWarehouse
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key part one of (ItemID, WarehouseID); there is one entity per item and warehouse pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ItemID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WarehouseID As Integer
        
        ''' <summary>
        ''' Plain Integer defaulting to 0; the class enforces no relation between this limit and any
        ''' other value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MaxAllowedOnOrder As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Item As Item
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Warehouse As Warehouse
        
        ''' <summary>
        ''' Empty constructor: both IDs and MaxAllowedOnOrder start at 0, Item and Warehouse at
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''Create a new ItemWarehouse object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateItemWarehouse(ByVal itemID As Integer, ByVal warehouseID As Integer, ByVal maxAllowedOnOrder As Integer) As ItemWarehouse
            ' Fills both key parts and then MaxAllowedOnOrder; each setter runs, but no event
            ' reaches anyone because the instance was just created.
            Dim newItemWarehouse As ItemWarehouse = New ItemWarehouse
            newItemWarehouse.ItemID = itemID
            newItemWarehouse.WarehouseID = warehouseID
            ' The limit is stored as given, so passing -1 stores -1; no validation happens here.
            newItemWarehouse.MaxAllowedOnOrder = maxAllowedOnOrder
            Return newItemWarehouse
        End Function
        
        '''<summary>
        '''There are no comments for Property ItemID in the schema.
        '''</summary>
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
        
        '''<summary>
        '''There are no comments for Property WarehouseID in the schema.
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
        '''There are no comments for Property MaxAllowedOnOrder in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MaxAllowedOnOrder() As Integer
            Get
                Return Me._MaxAllowedOnOrder
            End Get
            Set
                ' Assigning 0 is accepted like any other Integer, and the event fires even when
                ' the value did not change.
                Me._MaxAllowedOnOrder = value
                Me.OnPropertyChanged("MaxAllowedOnOrder")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Item in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Item() As Item
            Get
                Return Me._Item
            End Get
            Set
                ' The Item and Warehouse references each raise their own named change and leave
                ' the integer IDs untouched.
                Me._Item = value
                Me.OnPropertyChanged("Item")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Warehouse in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Warehouse() As Warehouse
            Get
                Return Me._Warehouse
            End Get
            Set
                Me._Warehouse = value
                Me.OnPropertyChanged("Warehouse")
            End Set
        End Property
        
        ''' <summary>
        ''' All five property setters in this class raise this event with their own names.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''This method is invoked when a property of this instance has changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' With no handler attached, a setter's only effect is the field assignment.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Handlers run before the setter returns, so an exception thrown by a handler
                ' propagates out of the property assignment even though the field already holds
                ' the new value.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for EnrollerNode in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("EnrollerTree"),  _
     System.Data.Services.Common.DataServiceKeyAttribute(New String() {"TopCustomerID", "CustomerID"})>  _
    Public Class EnrollerNode
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The key is (TopCustomerID, CustomerID), so the same CustomerID can appear once under
        ''' each TopCustomerID; (1, 42) and (3, 42) are different entities in the EnrollerTree set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TopCustomerID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        ''' <summary>
        ''' EnrollerID is an ordinary value, not part of the key; nothing here checks it against
        ''' CustomerID or against any other node.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EnrollerID As Integer
        
        ''' <summary>
        ''' Level, IndentedSort and ChildCount are stored exactly as provided; this class computes
        ''' none of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Level As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IndentedSort As Integer
        
        ''' <summary>
        ''' ChildCount is not derived from other loaded nodes; it keeps whatever value was set, even
        ''' if that disagrees with the nodes a caller holds.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ChildCount As Integer
        
        ''' <summary>
        ''' Reference to the related Customer; assigning it does not change CustomerID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Customer As Customer
        
        ''' <summary>
        ''' All six integers start at 0, so an instance built this way has key (0, 0) until the key
        ''' properties are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''Create a new EnrollerNode object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateEnrollerNode(ByVal topCustomerID As Integer, ByVal customerID As Integer, ByVal enrollerID As Integer, ByVal level As Integer, ByVal indentedSort As Integer, ByVal childCount As Integer) As EnrollerNode
            ' Takes all six Integer properties as arguments in declaration order; Customer remains
            ' Nothing.
            Dim newEnrollerNode As EnrollerNode = New EnrollerNode
            ' The setter calls run in this order, but with no handlers attached yet none of them
            ' raises an event.
            newEnrollerNode.TopCustomerID = topCustomerID
            newEnrollerNode.CustomerID = customerID
            newEnrollerNode.EnrollerID = enrollerID
            newEnrollerNode.Level = level
            newEnrollerNode.IndentedSort = indentedSort
            newEnrollerNode.ChildCount = childCount
            Return newEnrollerNode
        End Function
        
        '''<summary>
        '''There are no comments for Property TopCustomerID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TopCustomerID() As Integer
            Get
                Return Me._TopCustomerID
            End Get
            Set
                ' TopCustomerID is the first key part, so changing it gives the node a different
                ' identity, though the setter itself only stores and notifies.
                Me._TopCustomerID = value
                Me.OnPropertyChanged("TopCustomerID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property CustomerID in the schema.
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
        '''There are no comments for Property EnrollerID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EnrollerID() As Integer
            Get
                Return Me._EnrollerID
            End Get
            Set
                Me._EnrollerID = value
                Me.OnPropertyChanged("EnrollerID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property Level in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Level() As Integer
            Get
                Return Me._Level
            End Get
            Set
                ' Level takes any Integer, including 0 or negative values; no bound is enforced.
                Me._Level = value
                Me.OnPropertyChanged("Level")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property IndentedSort in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IndentedSort() As Integer
            Get
                Return Me._IndentedSort
            End Get
            Set
                ' IndentedSort is stored as given; the class neither sorts by it nor checks that
                ' values are unique.
                Me._IndentedSort = value
                Me.OnPropertyChanged("IndentedSort")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ChildCount in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ChildCount() As Integer
            Get
                Return Me._ChildCount
            End Get
            Set
                ' Changing ChildCount touches no other node, and changes to other nodes do not
                ' update this value.
                Me._ChildCount = value
                Me.OnPropertyChanged("ChildCount")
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
                ' The Customer reference and the integer IDs are announced under different names,
                ' so a listener must watch both to see every customer-related change.
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements the interface event; handlers attach per EnrollerNode instance.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''This method is invoked when a property of this instance has changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The name passed in is not checked; a string that matches no property still raises
            ' the event with that string.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' The sender is the node itself, so one handler can serve many nodes by inspecting
                ' sender.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for EnrollerNodePeriodVolume in the schema.
    '''</summary>
    <System.Data.Services.Common.EntitySetAttribute("EnrollerTreePeriodVolumes"),  _
     System.Data.Services.Common.DataServiceKeyAttribute(New String() {"TopCustomerID", "PeriodTypeID", "PeriodID", "CustomerID"})>  _
    Public Class EnrollerNodePeriodVolume
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of four key parts (TopCustomerID, PeriodTypeID, PeriodID, CustomerID); changing
        ''' any one gives a different identity, so (1, 1, 5, 42) and (1, 1, 6, 42) are separate
        ''' entities that differ only in PeriodID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TopCustomerID As Integer
        
        ''' <summary>
        ''' This class repeats the fields of EnrollerNode and adds PeriodTypeID and PeriodID to the
        ''' key; the two classes share no code, so a change made in one does not carry over to the
        ''' other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        ''' <summary>
        ''' The non-key values start here; EnrollerID through ChildCount mirror the EnrollerNode
        ''' fields of the same names.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EnrollerID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Level As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IndentedSort As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ChildCount As Integer
        
        ''' <summary>
        ''' Three references follow, each independent of the integer IDs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Customer As Customer
        
        ''' <summary>
        ''' PeriodVolume has no matching ID field in this class; the reference is the only link to
        ''' it held here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodVolume As PeriodVolume
        
        ''' <summary>
        ''' Period reference; PeriodTypeID and PeriodID are not updated when it is assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Period As Period
        
        ''' <summary>
        ''' Empty constructor: all eight integers are 0 and the three references are Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''Create a new EnrollerNodePeriodVolume object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateEnrollerNodePeriodVolume(ByVal topCustomerID As Integer, ByVal periodTypeID As Integer, ByVal periodID As Integer, ByVal customerID As Integer, ByVal enrollerID As Integer, ByVal level As Integer, ByVal indentedSort As Integer, ByVal childCount As Integer) As EnrollerNodePeriodVolume
            ' Takes all eight Integer properties, the four key parts first; the three references
            ' stay Nothing.
            Dim newEnrollerNodePeriodVolume As EnrollerNodePeriodVolume = New EnrollerNodePeriodVolume
            newEnrollerNodePeriodVolume.TopCustomerID = topCustomerID
            newEnrollerNodePeriodVolume.PeriodTypeID = periodTypeID
            newEnrollerNodePeriodVolume.PeriodID = periodID
            newEnrollerNodePeriodVolume.CustomerID = customerID
            newEnrollerNodePeriodVolume.EnrollerID = enrollerID
            newEnrollerNodePeriodVolume.Level = level
            newEnrollerNodePeriodVolume.IndentedSort = indentedSort
            ' ChildCount is the last assignment; once it returns, every scalar property holds the
            ' caller's value.
            newEnrollerNodePeriodVolume.ChildCount = childCount
            Return newEnrollerNodePeriodVolume
        End Function
        
        '''<summary>
        '''There are no comments for Property TopCustomerID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TopCustomerID() As Integer
            Get
                Return Me._TopCustomerID
            End Get
            Set
                ' The setter stores, then raises; it does not touch any of the three references.
                Me._TopCustomerID = value
                Me.OnPropertyChanged("TopCustomerID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property PeriodTypeID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodTypeID() As Integer
            Get
                Return Me._PeriodTypeID
            End Get
            Set
                Me._PeriodTypeID = value
                Me.OnPropertyChanged("PeriodTypeID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property PeriodID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodID() As Integer
            Get
                Return Me._PeriodID
            End Get
            Set
                ' A changed PeriodID leaves the Period reference pointing at whatever object it
                ' held before.
                Me._PeriodID = value
                Me.OnPropertyChanged("PeriodID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property CustomerID in the schema.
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
        '''There are no comments for Property EnrollerID in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EnrollerID() As Integer
            Get
                Return Me._EnrollerID
            End Get
            Set
                Me._EnrollerID = value
                Me.OnPropertyChanged("EnrollerID")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property Level in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Level() As Integer
            Get
                Return Me._Level
            End Get
            Set
                Me._Level = value
                Me.OnPropertyChanged("Level")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property IndentedSort in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IndentedSort() As Integer
            Get
                Return Me._IndentedSort
            End Get
            Set
                Me._IndentedSort = value
                Me.OnPropertyChanged("IndentedSort")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Property ChildCount in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ChildCount() As Integer
            Get
                Return Me._ChildCount
            End Get
            Set
                Me._ChildCount = value
                Me.OnPropertyChanged("ChildCount")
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
        '''There are no comments for PeriodVolume in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodVolume() As PeriodVolume
            Get
                Return Me._PeriodVolume
            End Get
            Set
                ' Raises a change named "PeriodVolume"; no scalar property changes along with it.
                Me._PeriodVolume = value
                Me.OnPropertyChanged("PeriodVolume")
            End Set
        End Property
        
        '''<summary>
        '''There are no comments for Period in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Period() As Period
            Get
                Return Me._Period
            End Get
            Set
                ' Same pattern for Period: store the reference, then notify under its own name.
                Me._Period = value
                Me.OnPropertyChanged("Period")
            End Set
        End Property
        
        ''' <summary>
        ''' All eleven setters in this class publish through this one event.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''This method is invoked when a property of this instance has changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' A handler attached after the factory has run sees only later changes; the values set
            ' during CreateEnrollerNodePeriodVolume produced no events.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' A new PropertyChangedEventArgs is built for each raised change, holding only the
                ' name string.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
End Namespace
