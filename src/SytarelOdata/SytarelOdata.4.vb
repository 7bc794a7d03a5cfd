' Defines five client-side entity classes for an OData data service: customer subscriptions,
' customer point accounts, commission runs, commissions and commission bonuses. The EntitySet and
' DataServiceKey attributes tie each class to the set it belongs to and name the properties that
' form its key. Every class keeps its state in private fields behind properties whose setters
' store the value and then call OnPropertyChanged, which raises PropertyChanged only when a
' handler is attached. A shared Create function per class fills the Integer, Decimal and Date
' properties through those same setters, leaving strings, nullable values and object references
' unset. Reference properties such as Customer or CommissionRun are held apart from the matching
' ID properties, so setting one never updates the other.
Imports System.ComponentModel
Imports System.Data.Services.Common

Namespace SytarelOdata

    '''<summary>
    ''' CustomerSubscription
    '''</summary>
    <EntitySet("CustomerSubscriptions")> _
    <DataServiceKey("CustomerID", "SubscriptionID")> _
    Public Class CustomerSubscription
        Implements System.ComponentModel.INotifyPropertyChanged
    
        '''<summary>
        ''' There are no comments for CustomerID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerID As Integer
    
        '''<summary>
        ''' There are no comments for SubscriptionID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SubscriptionID As Integer
    
        '''<summary>
        ''' There are no comments for SubscriptionStatusID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SubscriptionStatusID As Integer
    
        '''<summary>
        ''' There are no comments for StartDate in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _StartDate As Date
    
        '''<summary>
        ''' There are no comments for ExpireDate in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ExpireDate As Date
    
        '''<summary>
        ''' There are no comments for Subscription in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Subscription As Subscription
    
        '''<summary>
        ''' There are no comments for Customer in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Customer As Customer
    
        '''<summary>
        ''' There are no comments for SubscriptionStatus in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SubscriptionStatus As SubscriptionStatus
    
        '''<summary>
        ''' Create a new CustomerSubscription object.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCustomerSubscription(ByVal customerID As Integer, ByVal subscriptionID As Integer, ByVal subscriptionStatusID As Integer, ByVal startDate As Date, ByVal expireDate As Date) As CustomerSubscription
            ' The object is built first and filled through its public setters, so each assignment
            ' runs OnPropertyChanged. A new object has no handlers attached, so nothing is raised
            ' and the values are simply stored. For example, CreateCustomerSubscription(5, 12, 1,
            ' s, e) yields the key pair (5, 12), which OData addresses as
            ' CustomerSubscriptions(CustomerID=5,SubscriptionID=12). Subscription, Customer and
            ' SubscriptionStatus stay Nothing; they are not looked up from the IDs.
            Dim entity As New CustomerSubscription()
            entity.CustomerID = customerID
            entity.SubscriptionID = subscriptionID
            entity.SubscriptionStatusID = subscriptionStatusID
            ' The two dates are stored exactly as passed, with no check that ExpireDate falls
            ' after StartDate.
            entity.StartDate = startDate
            entity.ExpireDate = expireDate
            Return entity
        End Function
    
        ''' <summary>
        ''' CustomerID is half of the composite key. DataServiceKey names key properties by string,
        ''' so renaming this property without changing the attribute text breaks key matching.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerID() As Integer
            Get 
                Return Me._CustomerID
            End Get
            Set
                Me._CustomerID = value
                ' The notification comes after the store, so a handler that reads CustomerID sees
                ' the new value. It is raised on every assignment, even when the new value equals
                ' the old one.
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        ''' <summary>
        ''' SubscriptionID is the other half of the key. Together with CustomerID it identifies the
        ''' entity, so changing either one on a tracked object changes which entity it stands for.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SubscriptionID() As Integer
            Get 
                Return Me._SubscriptionID
            End Get
            Set
                Me._SubscriptionID = value
                Me.OnPropertyChanged("SubscriptionID")
            End Set
        End Property
        
        ''' <summary>
        ''' SubscriptionStatusID is a plain number kept apart from the SubscriptionStatus reference
        ''' below. Assigning one leaves the other as it was.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SubscriptionStatusID() As Integer
            Get 
                Return Me._SubscriptionStatusID
            End Get
            Set
                Me._SubscriptionStatusID = value
                Me.OnPropertyChanged("SubscriptionStatusID")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property StartDate() As Date
            Get 
                Return Me._StartDate
            End Get
            Set
                Me._StartDate = value
                Me.OnPropertyChanged("StartDate")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date left unset by the caller keeps the default Date.MinValue, because Date is a value
        ''' type and the field is never Nothing.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ExpireDate() As Date
            Get 
                Return Me._ExpireDate
            End Get
            Set
                Me._ExpireDate = value
                Me.OnPropertyChanged("ExpireDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscription holds the related object, not its key. Assigning it does not copy anything
        ''' into SubscriptionID, so keeping the two consistent is up to the caller.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Subscription() As Subscription
            Get 
                Return Me._Subscription
            End Get
            Set
                Me._Subscription = value
                Me.OnPropertyChanged("Subscription")
            End Set
        End Property
        
        ''' <summary>
        ''' Customer is a reference set independently of CustomerID. A freshly created entity
        ''' returns Nothing here until something assigns it.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Customer() As Customer
            Get 
                Return Me._Customer
            End Get
            Set
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        ''' <summary>
        ''' The property type and the property name are both SubscriptionStatus, so inside this
        ''' class the bare name refers to the property; the type resolves from the namespace where a
        ''' type is expected.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SubscriptionStatus() As SubscriptionStatus
            Get 
                Return Me._SubscriptionStatus
            End Get
            Set
                Me._SubscriptionStatus = value
                Me.OnPropertyChanged("SubscriptionStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent. That field
        ''' is Nothing until the first AddHandler and is what OnPropertyChanged tests.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class routes through here with its own property name as a literal
        ''' string. The string must match the property name exactly, or binding listeners will
        ''' ignore the change. The method is Overridable, so a derived class can add behaviour, but
        ''' an override that skips the base call silences all notifications.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The event arguments are built only when a handler exists. With no subscribers, the
            ' method returns without allocating anything.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    ''' CustomerPointAccount
    '''</summary>
    <EntitySet("CustomerPointAccounts")> _
    <DataServiceKey("CustomerID", "PointAccountID")> _
    Public Class CustomerPointAccount
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        ''' There are no comments for CustomerID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerID As Integer
        
        '''<summary>
        ''' There are no comments for PointAccountID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PointAccountID As Integer
        
        '''<summary>
        ''' There are no comments for PointBalance in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PointBalance As Decimal
        
        '''<summary>
        ''' There are no comments for PointAccount in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PointAccount As PointAccount
        
        '''<summary>
        ''' There are no comments for Customer in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Customer As Customer
        
        '''<summary>
        ''' Create a new CustomerPointAccount object.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCustomerPointAccount(ByVal customerID As Integer, ByVal pointAccountID As Integer, ByVal pointBalance As Decimal) As CustomerPointAccount
            ' CreateCustomerPointAccount(5, 2, 150.25D) stores the key pair (5, 2) and a
            ' PointBalance of exactly 150.25. A negative or zero balance is stored as given, since
            ' nothing here checks the range. PointAccount and Customer remain Nothing.
            Dim entity As New CustomerPointAccount()
            entity.CustomerID = customerID
            entity.PointAccountID = pointAccountID
            entity.PointBalance = pointBalance
            Return entity
        End Function
        
        ''' <summary>
        ''' CustomerID and PointAccountID together form the DataServiceKey. The pair, not either
        ''' number alone, identifies one CustomerPointAccount.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerID() As Integer
            Get 
                Return Me._CustomerID
            End Get
            Set
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PointAccountID() As Integer
            Get 
                Return Me._PointAccountID
            End Get
            Set
                Me._PointAccountID = value
                Me.OnPropertyChanged("PointAccountID")
            End Set
        End Property
        
        ''' <summary>
        ''' PointBalance uses Decimal, so amounts like 0.1 plus 0.2 sum to exactly 0.3 with no
        ''' binary rounding. The setter applies no limits or rounding of its own.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PointBalance() As Decimal
            Get 
                Return Me._PointBalance
            End Get
            Set
                Me._PointBalance = value
                Me.OnPropertyChanged("PointBalance")
            End Set
        End Property
        
        ''' <summary>
        ''' PointAccount is the related object and is independent of PointAccountID. Assigning a
        ''' PointAccount whose own ID differs leaves this entity's key unchanged.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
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
        ''' Customer is kept separately from CustomerID, in the same way as in the other classes
        ''' here.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Customer() As Customer
            Get 
                Return Me._Customer
            End Get
            Set
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        ''' <summary>
        ''' The hidden PropertyChangedEvent field behind this event belongs to each instance, so
        ''' handlers attached to one account never see changes on another.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name here, and listeners use that string to decide
        ''' what to refresh.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' This test skips building PropertyChangedEventArgs when no handler is attached, which
            ' is always the case while a Create function fills a new object.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    ''' CommissionRun
    '''</summary>
    <EntitySet("CommissionRuns")> _
    <DataServiceKey("CommissionRunID")> _
    Public Class CommissionRun
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        ''' There are no comments for CommissionRunID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CommissionRunID As Integer
        
        '''<summary>
        ''' There are no comments for CommissionRunDescription in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CommissionRunDescription As String
        
        '''<summary>
        ''' There are no comments for PeriodTypeID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PeriodTypeID As Integer
        
        '''<summary>
        ''' There are no comments for PeriodID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PeriodID As Integer
        
        '''<summary>
        ''' There are no comments for AcceptedDate in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _AcceptedDate As Global.System.Nullable(Of Date)
        
        '''<summary>
        ''' There are no comments for Period in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Period As Period
        
        '''<summary>
        ''' Create a new CommissionRun object.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCommissionRun(ByVal commissionRunID As Integer, ByVal periodTypeID As Integer, ByVal periodID As Integer) As CommissionRun
            ' CommissionRun has a single-value key, so CreateCommissionRun(7, 1, 30) yields an
            ' entity addressed as CommissionRuns(7). CommissionRunDescription is left as Nothing,
            ' AcceptedDate has no value, and Period stays Nothing until assigned.
            Dim entity As New CommissionRun()
            entity.CommissionRunID = commissionRunID
            entity.PeriodTypeID = periodTypeID
            entity.PeriodID = periodID
            Return entity
        End Function
        
        ''' <summary>
        ''' CommissionRunID is the whole key here, and Commission and CommissionBonus also carry a
        ''' CommissionRunID property as part of their own keys.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CommissionRunID() As Integer
            Get 
                Return Me._CommissionRunID
            End Get
            Set
                Me._CommissionRunID = value
                Me.OnPropertyChanged("CommissionRunID")
            End Set
        End Property
        
        ''' <summary>
        ''' The description is a String and may be Nothing. That is its state after
        ''' CreateCommissionRun, since the factory does not take it.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CommissionRunDescription() As String
            Get 
                Return Me._CommissionRunDescription
            End Get
            Set
                Me._CommissionRunDescription = value
                Me.OnPropertyChanged("CommissionRunDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' PeriodTypeID and PeriodID are stored as two independent numbers. Nothing in this class
        ''' checks that they describe the same Period object held in the Period property.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PeriodTypeID() As Integer
            Get 
                Return Me._PeriodTypeID
            End Get
            Set
                Me._PeriodTypeID = value
                Me.OnPropertyChanged("PeriodTypeID")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PeriodID() As Integer
            Get 
                Return Me._PeriodID
            End Get
            Set
                Me._PeriodID = value
                Me.OnPropertyChanged("PeriodID")
            End Set
        End Property
        
        ''' <summary>
        ''' AcceptedDate is nullable, so Nothing stands for no date at all. Reading .Value while
        ''' HasValue is False throws InvalidOperationException, so callers must test HasValue first.
        ''' Assigning Nothing still raises PropertyChanged.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property AcceptedDate() As Global.System.Nullable(Of Date)
            Get 
                Return Me._AcceptedDate
            End Get
            Set
                Me._AcceptedDate = value
                Me.OnPropertyChanged("AcceptedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Period holds the related object. Setting it does not change PeriodID or PeriodTypeID,
        ''' nor the reverse.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Period() As Period
            Get 
                Return Me._Period
            End Get
            Set
                Me._Period = value
                Me.OnPropertyChanged("Period")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here receive the CommissionRun as sender and the changed property name
        ''' in the event arguments.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same notification routine as in the other classes, kept per class because each
        ''' declares its own PropertyChanged event.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    ''' Commission
    '''</summary>
    <EntitySet("Commissions")> _
    <DataServiceKey("CommissionRunID", "CustomerID")> _
    Public Class Commission
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        ''' There are no comments for CommissionRunID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CommissionRunID As Integer
        
        '''<summary>
        ''' There are no comments for CustomerID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerID As Integer
        
        '''<summary>
        ''' There are no comments for CurrencyCode in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CurrencyCode As String
        
        '''<summary>
        ''' There are no comments for Earnings in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Earnings As Decimal
        
        '''<summary>
        ''' There are no comments for PreviousBalance in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PreviousBalance As Decimal
        
        '''<summary>
        ''' There are no comments for BalanceForward in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _BalanceForward As Decimal
        
        '''<summary>
        ''' There are no comments for Fee in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Fee As Decimal
        
        '''<summary>
        ''' There are no comments for Total in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Total As Decimal
        
        '''<summary>
        ''' There are no comments for PaidRankID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PaidRankID As Integer
        
        '''<summary>
        ''' There are no comments for CommissionRun in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CommissionRun As CommissionRun
        
        '''<summary>
        ''' There are no comments for Customer in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Customer As Customer
        
        '''<summary>
        ''' There are no comments for PaidRank in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PaidRank As Rank
        
        '''<summary>
        ''' Create a new Commission object.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCommission(ByVal commissionRunID As Integer, ByVal customerID As Integer, ByVal earnings As Decimal, ByVal previousBalance As Decimal, ByVal balanceForward As Decimal, ByVal fee As Decimal, ByVal total As Decimal, ByVal paidRankID As Integer) As Commission
            ' The factory copies all money values verbatim and derives none of them. For example,
            ' CreateCommission(7, 42, 100.5D, 20D, 0D, 5D, 115.5D, 3) stores Earnings 100.5,
            ' PreviousBalance 20, BalanceForward 0, Fee 5 and Total 115.5 exactly as given.
            ' CurrencyCode stays Nothing, and CommissionRun, Customer and PaidRank stay unset.
            Dim entity As New Commission()
            entity.CommissionRunID = commissionRunID
            entity.CustomerID = customerID
            entity.Earnings = earnings
            entity.PreviousBalance = previousBalance
            entity.BalanceForward = balanceForward
            entity.Fee = fee
            entity.Total = total
            entity.PaidRankID = paidRankID
            Return entity
        End Function
        
        ''' <summary>
        ''' CommissionRunID and CustomerID together form the key, so a run and a customer identify
        ''' one Commission, addressed as Commissions(CommissionRunID=7,CustomerID=42).
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CommissionRunID() As Integer
            Get 
                Return Me._CommissionRunID
            End Get
            Set
                Me._CommissionRunID = value
                Me.OnPropertyChanged("CommissionRunID")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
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
        ''' CurrencyCode is a free String with no format or length check here. It is Nothing after
        ''' CreateCommission because the factory does not take it.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CurrencyCode() As String
            Get 
                Return Me._CurrencyCode
            End Get
            Set
                Me._CurrencyCode = value
                Me.OnPropertyChanged("CurrencyCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing Earnings raises a notification only for Earnings. Total and BalanceForward keep
        ''' their old values because no property here recomputes another.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Earnings() As Decimal
            Get 
                Return Me._Earnings
            End Get
            Set
                Me._Earnings = value
                Me.OnPropertyChanged("Earnings")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PreviousBalance() As Decimal
            Get 
                Return Me._PreviousBalance
            End Get
            Set
                Me._PreviousBalance = value
                Me.OnPropertyChanged("PreviousBalance")
            End Set
        End Property
        
        ''' <summary>
        ''' BalanceForward is stored as its own field, not calculated from Earnings, PreviousBalance
        ''' or Fee.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property BalanceForward() As Decimal
            Get 
                Return Me._BalanceForward
            End Get
            Set
                Me._BalanceForward = value
                Me.OnPropertyChanged("BalanceForward")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Fee() As Decimal
            Get 
                Return Me._Fee
            End Get
            Set
                Me._Fee = value
                Me.OnPropertyChanged("Fee")
            End Set
        End Property
        
        ''' <summary>
        ''' Total is likewise a stored value rather than a sum. A caller that changes any component
        ''' amount must set Total itself if the two are meant to agree.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Total() As Decimal
            Get 
                Return Me._Total
            End Get
            Set
                Me._Total = value
                Me.OnPropertyChanged("Total")
            End Set
        End Property
        
        ''' <summary>
        ''' PaidRankID is the number, while the reference below is named PaidRank but typed Rank.
        ''' The names differ, so a search for a Rank property will not find this one.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PaidRankID() As Integer
            Get 
                Return Me._PaidRankID
            End Get
            Set
                Me._PaidRankID = value
                Me.OnPropertyChanged("PaidRankID")
            End Set
        End Property
        
        ''' <summary>
        ''' CommissionRun is the related run object. Assigning it leaves CommissionRunID, and so the
        ''' key, unchanged.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CommissionRun() As CommissionRun
            Get 
                Return Me._CommissionRun
            End Get
            Set
                Me._CommissionRun = value
                Me.OnPropertyChanged("CommissionRun")
            End Set
        End Property
        
        ''' <summary>
        ''' Customer is set apart from CustomerID, so setting the Customer reference does not move
        ''' this Commission to another key.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Customer() As Customer
            Get 
                Return Me._Customer
            End Get
            Set
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        ''' <summary>
        ''' PaidRank is an object reference of type Rank and is held apart from PaidRankID. A caller
        ''' may set one without the other.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PaidRank() As Rank
            Get 
                Return Me._PaidRank
            End Get
            Set
                Me._PaidRank = value
                Me.OnPropertyChanged("PaidRank")
            End Set
        End Property
        
        ''' <summary>
        ''' Each Commission instance keeps its own handler list in the hidden PropertyChangedEvent
        ''' field.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All twelve setters in this class call this method with their own property name.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The handler field is tested before the arguments object is built, so unobserved
            ' objects pay no allocation per assignment.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    ''' CommissionBonus
    '''</summary>
    <EntitySet("CommissionBonuses")> _
    <DataServiceKey("CommissionRunID", "CustomerID", "BonusID")> _
    Public Class CommissionBonus
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        ''' There are no comments for CommissionRunID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CommissionRunID As Integer
        
        '''<summary>
        ''' There are no comments for CustomerID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerID As Integer
        
        '''<summary>
        ''' There are no comments for BonusID in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _BonusID As Integer
        
        '''<summary>
        ''' There are no comments for BonusDescription in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _BonusDescription As String
        
        '''<summary>
        ''' There are no comments for Amount in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Amount As Decimal
        
        '''<summary>
        ''' There are no comments for Commission in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Commission As Commission
        
        '''<summary>
        ''' There are no comments for CommissionRun in the schema. 
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CommissionRun As CommissionRun
        
        '''<summary>
        ''' Create a new CommissionBonus object.
        '''</summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCommissionBonus(ByVal commissionRunID As Integer, ByVal customerID As Integer, ByVal bonusID As Integer, ByVal amount As Decimal) As CommissionBonus
            ' The key has three parts. CreateCommissionBonus(7, 42, 3, 25D) yields
            ' CommissionBonuses(CommissionRunID=7,CustomerID=42,BonusID=3), so one customer can
            ' hold several bonuses in the same run as long as the BonusID values differ.
            ' BonusDescription stays Nothing and the two references stay unset.
            Dim entity As New CommissionBonus()
            entity.CommissionRunID = commissionRunID
            entity.CustomerID = customerID
            entity.BonusID = bonusID
            entity.Amount = amount
            Return entity
        End Function
        
        ''' <summary>
        ''' CommissionRunID and CustomerID repeat the key names of Commission. Together with BonusID
        ''' they make this entity's key.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CommissionRunID() As Integer
            Get 
                Return Me._CommissionRunID
            End Get
            Set
                Me._CommissionRunID = value
                Me.OnPropertyChanged("CommissionRunID")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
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
        ''' BonusID completes the three-part key. Two bonuses with the same run and customer but
        ''' equal BonusID would share one identity.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property BonusID() As Integer
            Get 
                Return Me._BonusID
            End Get
            Set
                Me._BonusID = value
                Me.OnPropertyChanged("BonusID")
            End Set
        End Property
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property BonusDescription() As String
            Get 
                Return Me._BonusDescription
            End Get
            Set
                Me._BonusDescription = value
                Me.OnPropertyChanged("BonusDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is a Decimal stored as given, with no range check and no link to the parent
        ''' Commission's Earnings or Total.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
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
        ''' Commission is the parent row reference. Assigning it does not copy the parent's
        ''' CommissionRunID or CustomerID into this bonus.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Commission() As Commission
            Get 
                Return Me._Commission
            End Get
            Set
                Me._Commission = value
                Me.OnPropertyChanged("Commission")
            End Set
        End Property
        
        ''' <summary>
        ''' CommissionRun is stored independently of both CommissionRunID and
        ''' Commission.CommissionRun. The two references can point at different objects unless the
        ''' caller keeps them aligned.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CommissionRun() As CommissionRun
            Get 
                Return Me._CommissionRun
            End Get
            Set
                Me._CommissionRun = value
                Me.OnPropertyChanged("CommissionRun")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe here; the hidden PropertyChangedEvent field is Nothing until the
        ''' first handler is added.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter above, including the two reference properties, reports its change through
        ''' this routine by passing its own property name.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' No event arguments are created unless at least one handler is attached to this
            ' bonus.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
            
        End Sub
        
    End Class
    
End Namespace
