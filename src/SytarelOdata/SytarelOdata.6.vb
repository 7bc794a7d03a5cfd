' Defines five client-side entity classes for an OData data service, each tagged with the entity
' set it belongs to and the property or properties that form its key. Each class keeps its values
' in private fields behind public properties. Every setter writes its field and then calls that
' class's OnPropertyChanged with the property's own name, so any PropertyChanged listener sees
' each assignment. Static Create functions build an instance from its required values by going
' through those same setters. Link properties such as Item, Party or Customer sit beside the
' matching ID properties but are stored on their own, so keeping an ID and its linked object in
' agreement is left to the caller.
Namespace SytarelOdata

''' <summary>
''' Ties an item to a web category within a web and gives it a sort position. The entity set name
''' WebCategoryItems and the three-part key WebID, WebCategoryID, ItemID tell the data-services
''' client library how to address each instance. No single one of the three values identifies an
''' instance; only all three together do.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("WebCategoryItems"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"WebID", "WebCategoryID", "ItemID"})>  _
Public Class WebCategoryItem
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the first key part; like every Integer field here, it holds 0 until a
    ''' value is assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WebID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WebCategoryID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ItemID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SortOrder As Integer
    
    ''' <summary>
    ''' _WebCategory and _Item hold linked objects rather than numbers; they stay Nothing unless
    ''' assigned, and nothing in this class copies their IDs into _WebCategoryID or _ItemID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _WebCategory As WebCategory
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Item As Item
    
    '''<summary>
    '''Create a new WebCategoryItem object.
    '''</summary>
    '''<param name="webID">Initial value of the WebID property.</param>
    '''<param name="webCategoryID">Initial value of the WebCategoryID property.</param>
    '''<param name="itemID">Initial value of the ItemID property.</param>
    '''<param name="sortOrder">Initial value of the SortOrder property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateWebCategoryItem(ByVal webID As Integer, ByVal webCategoryID As Integer, ByVal itemID As Integer, ByVal sortOrder As Integer) As WebCategoryItem
        ' Builds the object with the parameterless constructor and fills the three key parts and
        ' SortOrder through the property setters, so each assignment calls OnPropertyChanged. No
        ' handler can be attached to an object that was just created, so none of those events
        ' reach a listener. WebCategory and Item are left Nothing. For example,
        ' CreateWebCategoryItem(1, 4, 20, 3) gives WebID 1, WebCategoryID 4, ItemID 20 and
        ' SortOrder 3.
        Dim webCategoryItem As WebCategoryItem = New WebCategoryItem
        webCategoryItem.WebID = webID
        webCategoryItem.WebCategoryID = webCategoryID
        webCategoryItem.ItemID = itemID
        webCategoryItem.SortOrder = sortOrder
        Return webCategoryItem
    End Function
    
    ''' <summary>
    ''' The getter returns the field directly. The setter stores the value first and only then
    ''' notifies, so a handler that reads WebID inside its callback already sees the new value. The
    ''' old value is not compared, so assigning the same number again still raises PropertyChanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WebID() As Integer
        Get
            Return Me._WebID
        End Get
        Set
            Me._WebID = value
            Me.OnPropertyChanged("WebID")
        End Set
    End Property
    
    ''' <summary>
    ''' Second key part. It has no tie to the WebCategory property, so changing one leaves the other
    ''' as it was.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WebCategoryID() As Integer
        Get
            Return Me._WebCategoryID
        End Get
        Set
            Me._WebCategoryID = value
            Me.OnPropertyChanged("WebCategoryID")
        End Set
    End Property
    
    ''' <summary>
    ''' Third key part. Changing it on an existing instance changes which entity the three-part key
    ''' points to, and the setter raises the ItemID change without any check.
    ''' </summary>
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
    
    ''' <summary>
    ''' Not part of the key, so it can change without altering which entity this is. The code puts
    ''' no range on it, so negative, zero or repeated sort values are all stored as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SortOrder() As Integer
        Get
            Return Me._SortOrder
        End Get
        Set
            Me._SortOrder = value
            Me.OnPropertyChanged("SortOrder")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a WebCategory object raises a change for WebCategory only; WebCategoryID is not
    ''' touched, so no event is raised for it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property WebCategory() As WebCategory
        Get
            Return Me._WebCategory
        End Get
        Set
            Me._WebCategory = value
            Me.OnPropertyChanged("WebCategory")
        End Set
    End Property
    
    ''' <summary>
    ''' Like WebCategory, this link is independent of its ID: setting Item to Nothing or to another
    ''' object leaves ItemID unchanged.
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
    
    ''' <summary>
    ''' The single event that INotifyPropertyChanged requires. VB keeps its handler list in the
    ''' hidden field PropertyChangedEvent, which OnPropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class calls this with the exact property name as a string. A misspelled
    ''' name would still raise the event, but listeners that match on names would not recognise it.
    ''' Because it is Protected Overridable, a subclass can add work around each notification.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is Nothing while no handler is attached. In that case the check
        ' skips building PropertyChangedEventArgs, and RaiseEvent would itself do nothing.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' Pairs a party with a guest. The key is PartyID and GuestID together, so an instance is
''' identified only by the pair and neither ID identifies it alone.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("PartyGuests"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"PartyID", "GuestID"})>  _
Public Class PartyGuest
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PartyID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _GuestID As Integer
    
    ''' <summary>
    ''' _Party and _Guest are the linked objects. They are Nothing after CreatePartyGuest and are
    ''' never filled in from the IDs in this class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Party As Party
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Guest As Guest
    
    '''<summary>
    '''Create a new PartyGuest object.
    '''</summary>
    '''<param name="partyID">Initial value of the PartyID property.</param>
    '''<param name="guestID">Initial value of the GuestID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePartyGuest(ByVal partyID As Integer, ByVal guestID As Integer) As PartyGuest
        ' Takes only the two key values, the class's only non-object properties. For example,
        ' CreatePartyGuest(7, 12) yields PartyID 7 and GuestID 12, with Party and Guest still
        ' Nothing.
        Dim partyGuest As PartyGuest = New PartyGuest
        partyGuest.PartyID = partyID
        partyGuest.GuestID = guestID
        Return partyGuest
    End Function
    
    ''' <summary>
    ''' Changing either key part on an existing instance changes which party-guest pair it stands
    ''' for. The setter raises PartyID without comparing the old value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PartyID() As Integer
        Get
            Return Me._PartyID
        End Get
        Set
            Me._PartyID = value
            Me.OnPropertyChanged("PartyID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property GuestID() As Integer
        Get
            Return Me._GuestID
        End Get
        Set
            Me._GuestID = value
            Me.OnPropertyChanged("GuestID")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a Party object does not copy its ID into PartyID; set both when they must agree.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Party() As Party
        Get
            Return Me._Party
        End Get
        Set
            Me._Party = value
            Me.OnPropertyChanged("Party")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as Party: GuestID and the Guest object are stored separately and never
    ''' synchronised here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Guest() As Guest
        Get
            Return Me._Guest
        End Get
        Set
            Me._Guest = value
            Me.OnPropertyChanged("Guest")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same guard as in every class here: with no handler attached, nothing is allocated or
        ' raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' A lookup entity with a single-property key, PointTransactionTypeID, and a free-text description.
''' PointTransaction refers to it both by ID and by object.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("PointTransactionTypes"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("PointTransactionTypeID")>  _
Public Class PointTransactionType
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointTransactionTypeID As Integer
    
    ''' <summary>
    ''' Stays Nothing until set, because the create function takes only the ID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointTransactionTypeDescription As String
    
    '''<summary>
    '''Create a new PointTransactionType object.
    '''</summary>
    '''<param name="pointTransactionTypeID">Initial value of the PointTransactionTypeID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePointTransactionType(ByVal pointTransactionTypeID As Integer) As PointTransactionType
        ' Only the key is required. For example, CreatePointTransactionType(2) gives an object
        ' with ID 2 and a description of Nothing.
        Dim pointTransactionType As PointTransactionType = New PointTransactionType
        pointTransactionType.PointTransactionTypeID = pointTransactionTypeID
        Return pointTransactionType
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointTransactionTypeID() As Integer
        Get
            Return Me._PointTransactionTypeID
        End Get
        Set
            Me._PointTransactionTypeID = value
            Me.OnPropertyChanged("PointTransactionTypeID")
        End Set
    End Property
    
    ''' <summary>
    ''' No length or empty-string check is made. Nothing, an empty string and any text are all
    ''' stored exactly as given, and each assignment raises the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointTransactionTypeDescription() As String
        Get
            Return Me._PointTransactionTypeDescription
        End Get
        Set
            Me._PointTransactionTypeDescription = value
            Me.OnPropertyChanged("PointTransactionTypeDescription")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' With no listener, notification ends here without building event arguments.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' One points movement for a customer on a point account, keyed by PointTransactionID alone. It
''' carries the customer, the account and the type both as IDs and as linked objects, plus an
''' optional order number and a free-text reference.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("PointTransactions"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("PointTransactionID")>  _
Public Class PointTransaction
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointTransactionID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointAccountID As Integer
    
    ''' <summary>
    ''' Decimal keeps the amount exact in base ten. The code sets no sign or range, so positive,
    ''' negative and zero amounts are all stored as given.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Amount As Decimal
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointTransactionTypeID As Integer
    
    ''' <summary>
    ''' A non-nullable Date. On an instance made with New where this is never set, it holds
    ''' Date.MinValue, not Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TransactionDate As Date
    
    ''' <summary>
    ''' Nullable, so a transaction can exist without an order. HasValue is False in that case, and
    ''' the create function leaves it that way.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _OrderID As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Optional text; Nothing until assigned, with no format rule applied here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Reference As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointAccount As PointAccount
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PointTransactionType As PointTransactionType
    
    '''<summary>
    '''Create a new PointTransaction object.
    '''</summary>
    '''<param name="pointTransactionID">Initial value of the PointTransactionID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="pointAccountID">Initial value of the PointAccountID property.</param>
    '''<param name="amount">Initial value of the Amount property.</param>
    '''<param name="pointTransactionTypeID">Initial value of the PointTransactionTypeID property.</param>
    '''<param name="transactionDate">Initial value of the TransactionDate property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePointTransaction(ByVal pointTransactionID As Integer, ByVal customerID As Integer, ByVal pointAccountID As Integer, ByVal amount As Decimal, ByVal pointTransactionTypeID As Integer, ByVal transactionDate As Date) As PointTransaction
        ' Requires every non-nullable scalar, in declaration order. OrderID, Reference and the
        ' three linked objects stay unset. For example, CreatePointTransaction(100, 5, 9, 25.5D,
        ' 1, Today) gives Amount 25.5 and an OrderID with no value.
        Dim pointTransaction As PointTransaction = New PointTransaction
        pointTransaction.PointTransactionID = pointTransactionID
        pointTransaction.CustomerID = customerID
        pointTransaction.PointAccountID = pointAccountID
        ' The amount passes through unchanged: no rounding, sign check or balance update happens
        ' here or in the setter.
        pointTransaction.Amount = amount
        pointTransaction.PointTransactionTypeID = pointTransactionTypeID
        pointTransaction.TransactionDate = transactionDate
        Return pointTransaction
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointTransactionID() As Integer
        Get
            Return Me._PointTransactionID
        End Get
        Set
            Me._PointTransactionID = value
            Me.OnPropertyChanged("PointTransactionID")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept apart from the Customer link. Changing this number neither clears nor replaces the
    ''' Customer object.
    ''' </summary>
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
    
    ''' <summary>
    ''' PointAccountID and the PointAccount object are independent in the same way; the setter only
    ''' stores the number and notifies.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointAccountID() As Integer
        Get
            Return Me._PointAccountID
        End Get
        Set
            Me._PointAccountID = value
            Me.OnPropertyChanged("PointAccountID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Amount() As Decimal
        Get
            Return Me._Amount
        End Get
        Set
            Me._Amount = value
            Me.OnPropertyChanged("Amount")
        End Set
    End Property
    
    ''' <summary>
    ''' Same number space as PointTransactionType.PointTransactionTypeID, but no lookup or check
    ''' against that class happens here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointTransactionTypeID() As Integer
        Get
            Return Me._PointTransactionTypeID
        End Get
        Set
            Me._PointTransactionTypeID = value
            Me.OnPropertyChanged("PointTransactionTypeID")
        End Set
    End Property
    
    ''' <summary>
    ''' Stores the Date exactly as passed; no conversion, rounding or validation takes place.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property TransactionDate() As Date
        Get
            Return Me._TransactionDate
        End Get
        Set
            Me._TransactionDate = value
            Me.OnPropertyChanged("TransactionDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing clears the order number and still raises an OrderID change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property OrderID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._OrderID
        End Get
        Set
            Me._OrderID = value
            Me.OnPropertyChanged("OrderID")
        End Set
    End Property
    
    ''' <summary>
    ''' Any string, including Nothing or an empty one, is accepted without checks.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set
            Me._Reference = value
            Me.OnPropertyChanged("Reference")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a Customer object raises only a Customer change. CustomerID keeps whatever value
    ''' it held before.
    ''' </summary>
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointAccount() As PointAccount
        Get
            Return Me._PointAccount
        End Get
        Set
            Me._PointAccount = value
            Me.OnPropertyChanged("PointAccount")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a type object leaves PointTransactionTypeID untouched, so the ID and the object
    ''' can name different types unless the caller sets both.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PointTransactionType() As PointTransactionType
        Get
            Return Me._PointTransactionType
        End Get
        Set
            Me._PointTransactionType = value
            Me.OnPropertyChanged("PointTransactionType")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same no-listener guard as the other classes.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

''' <summary>
''' A contact record attached to a customer, keyed by CustomerLeadID alone. Apart from the key,
''' CustomerID and ModifiedDate, every field may be empty: the strings start as Nothing and
''' BirthDate starts without a value.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("CustomerLeads"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("CustomerLeadID")>  _
Public Class CustomerLead
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerLeadID As Integer
    
    ''' <summary>
    ''' A plain number with no linked Customer object in this class, unlike PointTransaction, so
    ''' only this value ties a lead to its customer.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    ''' <summary>
    ''' The name, company, contact and address strings below carry no format or length checks in
    ''' this class, and each starts as Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FirstName As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _LastName As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Company As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Email As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Phone As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Phone2 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MobilePhone As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Fax As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Address1 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Address2 As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _City As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _State As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Zip As String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Country As String
    
    ''' <summary>
    ''' Nullable so that an unknown birth date stays distinct from a real one; a plain Date would
    ''' default to Date.MinValue instead.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _BirthDate As Global.System.Nullable(Of Date)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Notes As String
    
    ''' <summary>
    ''' Required Date. Nothing in this class updates it when other properties change, so a caller
    ''' that edits a lead must assign it whenever it should move.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedDate As Date
    
    '''<summary>
    '''Create a new CustomerLead object.
    '''</summary>
    '''<param name="customerLeadID">Initial value of the CustomerLeadID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="modifiedDate">Initial value of the ModifiedDate property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateCustomerLead(ByVal customerLeadID As Integer, ByVal customerID As Integer, ByVal modifiedDate As Date) As CustomerLead
        ' Fills the key, CustomerID and ModifiedDate; all sixteen optional fields stay unset. For
        ' example, CreateCustomerLead(3, 5, Now) gives lead 3 for customer 5, with FirstName
        ' Nothing and BirthDate without a value.
        Dim customerLead As CustomerLead = New CustomerLead
        customerLead.CustomerLeadID = customerLeadID
        customerLead.CustomerID = customerID
        customerLead.ModifiedDate = modifiedDate
        Return customerLead
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CustomerLeadID() As Integer
        Get
            Return Me._CustomerLeadID
        End Get
        Set
            Me._CustomerLeadID = value
            Me.OnPropertyChanged("CustomerLeadID")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this moves the lead to another customer number with no check that such a customer
    ''' exists.
    ''' </summary>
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set
            Me._FirstName = value
            Me.OnPropertyChanged("FirstName")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set
            Me._LastName = value
            Me.OnPropertyChanged("LastName")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Company() As String
        Get
            Return Me._Company
        End Get
        Set
            Me._Company = value
            Me.OnPropertyChanged("Company")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            ' Stored as given, with no address format check, and the event is raised even when the
            ' text is unchanged.
            Me._Email = value
            Me.OnPropertyChanged("Email")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me._Phone = value
            Me.OnPropertyChanged("Phone")
        End Set
    End Property
    
    ''' <summary>
    ''' A second phone number with no link to Phone; either may be set or left Nothing on its own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Phone2() As String
        Get
            Return Me._Phone2
        End Get
        Set
            Me._Phone2 = value
            Me.OnPropertyChanged("Phone2")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MobilePhone() As String
        Get
            Return Me._MobilePhone
        End Get
        Set
            Me._MobilePhone = value
            Me.OnPropertyChanged("MobilePhone")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Fax() As String
        Get
            Return Me._Fax
        End Get
        Set
            Me._Fax = value
            Me.OnPropertyChanged("Fax")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set
            Me._Address1 = value
            Me.OnPropertyChanged("Address1")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set
            Me._Address2 = value
            Me.OnPropertyChanged("Address2")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set
            Me._City = value
            Me.OnPropertyChanged("City")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set
            Me._State = value
            Me.OnPropertyChanged("State")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a String, so leading zeros and letters survive as entered.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Zip() As String
        Get
            Return Me._Zip
        End Get
        Set
            Me._Zip = value
            Me.OnPropertyChanged("Zip")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Country() As String
        Get
            Return Me._Country
        End Get
        Set
            Me._Country = value
            Me.OnPropertyChanged("Country")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading returns a Nullable(Of Date). Test HasValue before reading Value, since Value throws
    ''' InvalidOperationException when no date is stored.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property BirthDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._BirthDate
        End Get
        Set
            Me._BirthDate = value
            Me.OnPropertyChanged("BirthDate")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            Me._Notes = value
            Me.OnPropertyChanged("Notes")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter raises ModifiedDate only when this property itself is assigned, never as a side
    ''' effect of other setters.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Handlers are called only when at least one is attached; otherwise the notification is
        ' skipped.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

End Namespace
