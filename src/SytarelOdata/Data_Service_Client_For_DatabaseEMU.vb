' Defines five client-side entity classes that the WCF Data Services client library fills from an
' OData feed and sends back to it. EntitySetAttribute maps each class to a feed entity set, and
' DataServiceKeyAttribute names the key properties the client uses to tell entities apart. All
' five classes follow one pattern: private backing fields, a shared Create factory that sets the
' key and other non-nullable values, and properties whose setters store the value and then call
' OnPropertyChanged. That raises INotifyPropertyChanged.PropertyChanged, so binding or
' change-tracking code can see edits. The classes share no state, and no particular order of calls
' is needed.
Namespace SytarelOdata
    
    ''' <summary>
    ''' Keyed by the single Guid SessionID, so two Session objects with equal SessionID values
    ''' describe the same entity in the "Sessions" set, whatever their Data or dates hold.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("Sessions"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("SessionID")>  _
    Public Class Session
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type fields start at their type defaults. A Session built with New instead of
        ''' CreateSession therefore still has a key and two dates, just not meaningful ones.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SessionID As Global.System.Guid
        
        ''' <summary>
        ''' Data is the only Session field the factory does not set, so it stays Nothing until
        ''' something assigns it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Data As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CreatedDate As Global.System.DateTime
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModifiedDate As Global.System.DateTime
        
        '''<summary>
        '''Create a new Session object.
        '''</summary>
        '''<param name="sessionID">Initial value of the SessionID property.</param>
        '''<param name="createdDate">Initial value of the CreatedDate property.</param>
        '''<param name="modifiedDate">Initial value of the ModifiedDate property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateSession(ByVal sessionID As Global.System.Guid, ByVal createdDate As Global.System.DateTime, ByVal modifiedDate As Global.System.DateTime) As Session
            ' Each assignment below goes through the property setter and so through
            ' OnPropertyChanged. The object was created one line earlier and has no handlers yet,
            ' so no event is observed. Data is left Nothing.
            Dim newSession As Session = New Session()
            newSession.SessionID = sessionID
            newSession.CreatedDate = createdDate
            newSession.ModifiedDate = modifiedDate
            Return newSession
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SessionID() As Global.System.Guid
            Get
                Return Me._SessionID
            End Get
            Set
                ' Storing before raising means a handler that reads SessionID during the event
                ' already sees the new value. Assigning the same value again still raises the
                ' event, because no equality check is made.
                Me._SessionID = value
                Me.OnPropertyChanged("SessionID")
            End Set
        End Property
        
        ''' <summary>
        ''' Any string, including Nothing, is accepted and stored as is. No length or format check
        ''' is made before it is sent back to the service.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Data() As String
            Get
                Return Me._Data
            End Get
            Set
                Me._Data = value
                Me.OnPropertyChanged("Data")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CreatedDate() As Global.System.DateTime
            Get
                Return Me._CreatedDate
            End Get
            Set
                Me._CreatedDate = value
                Me.OnPropertyChanged("CreatedDate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModifiedDate() As Global.System.DateTime
            Get
                Return Me._ModifiedDate
            End Get
            Set
                Me._ModifiedDate = value
                Me.OnPropertyChanged("ModifiedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' OnPropertyChanged reads to see whether anyone is listening.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected and Overridable, so a subclass can intercept every notification. An override
        ''' that skips the base call stops all PropertyChanged events for that instance.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Testing the hidden delegate field first avoids allocating event arguments when no
            ' handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' The arguments carry only the property name, not the old or new value. Handlers
                ' must read the property again to learn what changed.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The key is made of all four integers together. For example, rows (1, 12, 500, 3) and (1, 12,
    ''' 500, 4) differ only in PaidRankID and are still two separate entities.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("PeriodRankScores"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute((New String() {"PeriodTypeID", "PeriodID", "CustomerID", "PaidRankID"}))>  _
    Public Class PeriodRankScore
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The four key fields default to 0 when the object is made with New. Only
        ''' CreatePeriodRankScore or explicit assignments give them real values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PeriodID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PaidRankID As Integer
        
        ''' <summary>
        ''' Decimal keeps base-10 values exactly, so a score such as 12.5 or 0.1 is stored without
        ''' binary rounding.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Score As Decimal
        
        ''' <summary>
        ''' This reference is independent of _PaidRankID. Assigning PaidRank does not update
        ''' PaidRankID and assigning PaidRankID does not update PaidRank, so code that sets one must
        ''' keep the other consistent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PaidRank As Rank
        
        ''' <summary>
        ''' Like PaidRank, Customer is a separate reference that stays Nothing unless code or the
        ''' client library assigns it; it is never derived from _CustomerID here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Customer As Customer
        
        ''' <summary>
        ''' Period also stays Nothing until assigned. Neither PeriodID nor PeriodTypeID is read or
        ''' changed when it is set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Period As Period
        
        '''<summary>
        '''Create a new PeriodRankScore object.
        '''</summary>
        '''<param name="periodTypeID">Initial value of the PeriodTypeID property.</param>
        '''<param name="periodID">Initial value of the PeriodID property.</param>
        '''<param name="customerID">Initial value of the CustomerID property.</param>
        '''<param name="paidRankID">Initial value of the PaidRankID property.</param>
        '''<param name="score">Initial value of the Score property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreatePeriodRankScore(ByVal periodTypeID As Integer, ByVal periodID As Integer, ByVal customerID As Integer, ByVal paidRankID As Integer, ByVal score As Decimal) As PeriodRankScore
            ' Sets all five scalar values, including the four key parts, but none of the three
            ' references. Related objects must be attached separately if a caller needs them.
            Dim newPeriodRankScore As PeriodRankScore = New PeriodRankScore()
            newPeriodRankScore.PeriodTypeID = periodTypeID
            newPeriodRankScore.PeriodID = periodID
            newPeriodRankScore.CustomerID = customerID
            newPeriodRankScore.PaidRankID = paidRankID
            newPeriodRankScore.Score = score
            Return newPeriodRankScore
        End Function
        
        ''' <summary>
        ''' Any Integer is accepted here and in the other key setters, including 0 and negative
        ''' numbers. No range check is made before the value becomes part of the key.
        ''' </summary>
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PeriodID() As Integer
            Get
                Return Me._PeriodID
            End Get
            Set
                Me._PeriodID = value
                Me.OnPropertyChanged("PeriodID")
            End Set
        End Property
        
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
        ''' Negative and zero scores are stored as given; nothing here rounds or clamps the value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Score() As Decimal
            Get
                Return Me._Score
            End Get
            Set
                Me._Score = value
                Me.OnPropertyChanged("Score")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter raises PropertyChanged for "PaidRank" only. Listeners watching "PaidRankID"
        ''' are not told when the related object changes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PaidRank() As Rank
            Get
                Return Me._PaidRank
            End Get
            Set
                Me._PaidRank = value
                Me.OnPropertyChanged("PaidRank")
            End Set
        End Property
        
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
        Public Property Period() As Period
            Get
                Return Me._Period
            End Get
            Set
                Me._Period = value
                Me.OnPropertyChanged("Period")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification path as in Session: the hidden delegate field is checked, then the
        ''' event is raised with this instance as sender.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One entity exists per combination of currency, payment type and warehouse. For example,
    ''' ("USD", 1, 2) and ("EUR", 1, 2) are two totals even though their warehouse and payment type
    ''' match.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("PaymentTotals"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute((New String() {"CurrencyCode", "PaymentTypeID", "WarehouseID"}))>  _
    Public Class PaymentTotal
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' CurrencyCode is the only String in the key. An object made with New alone leaves it
        ''' Nothing until the factory or the property sets it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyCode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PaymentTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WarehouseID As Integer
        
        ''' <summary>
        ''' The three description fields are not in the key or the factory and stay Nothing unless
        ''' assigned. Nothing here keeps them in step with the matching ID fields.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WarehouseDescription As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyCodeDescription As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PaymentTypeDescription As String
        
        ''' <summary>
        ''' PaymentAmount and PaymentCount are stored independently. An average such as 150.00 / 3 =
        ''' 50.00 is not computed here, and a count of 0 must be handled by any caller that divides
        ''' by it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PaymentAmount As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PaymentCount As Integer
        
        '''<summary>
        '''Create a new PaymentTotal object.
        '''</summary>
        '''<param name="currencyCode">Initial value of the CurrencyCode property.</param>
        '''<param name="paymentTypeID">Initial value of the PaymentTypeID property.</param>
        '''<param name="warehouseID">Initial value of the WarehouseID property.</param>
        '''<param name="paymentAmount">Initial value of the PaymentAmount property.</param>
        '''<param name="paymentCount">Initial value of the PaymentCount property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreatePaymentTotal(ByVal currencyCode As String, ByVal paymentTypeID As Integer, ByVal warehouseID As Integer, ByVal paymentAmount As Decimal, ByVal paymentCount As Integer) As PaymentTotal
            ' The factory passes its arguments straight to the setters without validation, so an
            ' unusual currency string or a negative count is stored unchanged.
            Dim newPaymentTotal As PaymentTotal = New PaymentTotal()
            newPaymentTotal.CurrencyCode = currencyCode
            newPaymentTotal.PaymentTypeID = paymentTypeID
            newPaymentTotal.WarehouseID = warehouseID
            newPaymentTotal.PaymentAmount = paymentAmount
            newPaymentTotal.PaymentCount = paymentCount
            Return newPaymentTotal
        End Function
        
        ''' <summary>
        ''' The code is stored exactly as given, with no trimming or case change, so "usd" and "USD"
        ''' stay different strings on this object.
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
        
        ''' <summary>
        ''' Like the other key parts, PaymentTypeID accepts any Integer, and changing it raises
        ''' PropertyChanged like a normal property.
        ''' </summary>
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
        
        ''' <summary>
        ''' The description setters raise notifications under their own names only. Changing
        ''' WarehouseDescription says nothing about WarehouseID, and the reverse is also true.
        ''' </summary>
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencyCodeDescription() As String
            Get
                Return Me._CurrencyCodeDescription
            End Get
            Set
                Me._CurrencyCodeDescription = value
                Me.OnPropertyChanged("CurrencyCodeDescription")
            End Set
        End Property
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PaymentAmount() As Decimal
            Get
                Return Me._PaymentAmount
            End Get
            Set
                ' Stored without rounding. A total of 150.005 keeps all three decimals until some
                ' other code formats or rounds it.
                Me._PaymentAmount = value
                Me.OnPropertyChanged("PaymentAmount")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PaymentCount() As Integer
            Get
                Return Me._PaymentCount
            End Get
            Set
                Me._PaymentCount = value
                Me.OnPropertyChanged("PaymentCount")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification path as the other classes. An override here affects PaymentTotal
        ''' instances only.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Only NodeID forms the key. Two results with the same NodeID count as one entity even if
    ''' their Level or ParentID differ.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("NodeSearchResults"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("NodeID")>  _
    Public Class NodeSearchResult
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _NodeID As Integer
        
        ''' <summary>
        ''' ParentID is a plain Integer, not a reference to another NodeSearchResult. To walk upward
        ''' from NodeID 7 with ParentID 3, a caller looks up the result whose NodeID is 3.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ParentID As Integer
        
        ''' <summary>
        ''' Level is stored as sent. Nothing here checks it against the parent's level or keeps the
        ''' two in step.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Level As Integer
        
        ''' <summary>
        ''' The three name fields are not set by the factory and may stay Nothing, so display code
        ''' that joins FirstName and LastName must allow for Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FirstName As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LastName As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Company As String
        
        '''<summary>
        '''Create a new NodeSearchResult object.
        '''</summary>
        '''<param name="nodeID">Initial value of the NodeID property.</param>
        '''<param name="parentID">Initial value of the ParentID property.</param>
        '''<param name="level">Initial value of the Level property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateNodeSearchResult(ByVal nodeID As Integer, ByVal parentID As Integer, ByVal level As Integer) As NodeSearchResult
            ' Sets only NodeID, ParentID and Level, the three non-nullable integers. The name and
            ' company strings are left for the caller or the client library to fill.
            Dim newNodeSearchResult As NodeSearchResult = New NodeSearchResult()
            newNodeSearchResult.NodeID = nodeID
            newNodeSearchResult.ParentID = parentID
            newNodeSearchResult.Level = level
            Return newNodeSearchResult
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property NodeID() As Integer
            Get
                Return Me._NodeID
            End Get
            Set
                Me._NodeID = value
                Me.OnPropertyChanged("NodeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ParentID() As Integer
            Get
                Return Me._ParentID
            End Get
            Set
                ' Changing ParentID only stores the new number and raises the event. Level is not
                ' recalculated to match the new parent.
                Me._ParentID = value
                Me.OnPropertyChanged("ParentID")
            End Set
        End Property
        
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
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical notification path: the hidden delegate field is checked for Nothing before the
        ''' event is raised with this instance and the property name.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The entity set name "CustomerWall" differs from the class name, so queries and added objects
    ''' address "CustomerWall". The key is WallItemID alone; CustomerID is an ordinary property, so
    ''' many wall items can share one CustomerID.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("CustomerWall"),
     Global.System.Data.Services.Common.DataServiceKeyAttribute("WallItemID")>
    Public Class WallItem
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The key and CustomerID both default to 0 when New is used instead of CreateWallItem.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _WallItemID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _CustomerID As Integer

        ''' <summary>
        ''' EntryDate is a plain DateTime with no offset. The Kind it carries is whatever the caller
        ''' or the client library assigned, and this class does no conversion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _EntryDate As Global.System.DateTime

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Text As String

        ''' <summary>
        ''' Field1 to Field3 are untyped strings that the factory does not set. Their meaning comes
        ''' only from the code that reads them, and each may be Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Field1 As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Field2 As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Field3 As String

        '''<summary>
        '''Create a new WallItem object.
        '''</summary>
        '''<param name="wallItemID">Initial value of the WallItemID property.</param>
        '''<param name="customerID">Initial value of the CustomerID property.</param>
        '''<param name="entryDate">Initial value of the EntryDate property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateWallItem(ByVal wallItemID As Integer, ByVal customerID As Integer, ByVal entryDate As Global.System.DateTime) As WallItem
            ' Sets the key, the owning CustomerID and EntryDate. Text and the three extra fields
            ' are left Nothing until assigned.
            Dim newWallItem As WallItem = New WallItem()
            newWallItem.WallItemID = wallItemID
            newWallItem.CustomerID = customerID
            newWallItem.EntryDate = entryDate
            Return newWallItem
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property WallItemID() As Integer
            Get
                Return Me._WallItemID
            End Get
            Set
                Me._WallItemID = value
                Me.OnPropertyChanged("WallItemID")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property CustomerID() As Integer
            Get
                Return Me._CustomerID
            End Get
            Set
                ' Reassigning CustomerID moves the item to another customer in this object only;
                ' the event reports "CustomerID" and nothing else changes.
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property EntryDate() As Global.System.DateTime
            Get
                Return Me._EntryDate
            End Get
            Set
                Me._EntryDate = value
                Me.OnPropertyChanged("EntryDate")
            End Set
        End Property

        ''' <summary>
        ''' Text accepts any string with no length check, so limits enforced by the service apply
        ''' only when changes are saved.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Text() As String
            Get
                Return Me._Text
            End Get
            Set
                Me._Text = value
                Me.OnPropertyChanged("Text")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Field1() As String
            Get
                Return Me._Field1
            End Get
            Set
                Me._Field1 = value
                Me.OnPropertyChanged("Field1")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Field2() As String
            Get
                Return Me._Field2
            End Get
            Set
                Me._Field2 = value
                Me.OnPropertyChanged("Field2")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Field3() As String
            Get
                Return Me._Field3
            End Get
            Set
                Me._Field3 = value
                Me.OnPropertyChanged("Field3")
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the other four classes. Because each class declares its own
        ''' OnPropertyChanged, an override written for one class does not affect the others.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' The event fires right after the backing field is written, so handlers run before
                ' the setter returns to its caller.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

End Namespace
