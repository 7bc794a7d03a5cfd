Namespace SytarelOdata
''' <summary>
''' There are no comments for SytarelOdata.Payout in the schema.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("Payouts")>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("PayoutID")>
Public Class Payout
    Implements System.ComponentModel.INotifyPropertyChanged

    #Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for PayoutID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayoutID() As Integer
        Get
            Return Me._PayoutID
        End Get
        Set(ByVal value As Integer)
            ' PayoutID is the key named in the DataServiceKeyAttribute on this class. The
            ' attribute string and this property name must stay identical. Visual Basic is
            ' case-insensitive, so Value here is the setter's value parameter.
            Me._PayoutID = Value
            ' The field is assigned before the event is raised, so a handler that reads PayoutID
            ' back sees the new value. No setter in these classes compares the old and new values,
            ' so assigning the same value again still raises PropertyChanged. The string passed
            ' must match the property name exactly, because listeners look the property up by that
            ' name; renaming a property means changing this string too.
            Me.OnPropertyChanged("PayoutID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayoutID As Integer

    ''' <summary>
    ''' There are no comments for CustomerID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CustomerID() As Integer
        Get
            Return Me._CustomerID
        End Get
        Set(ByVal value As Integer)
            Me._CustomerID = Value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CustomerID As Integer

    ''' <summary>
    ''' There are no comments for PayoutDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayoutDate() As Date
        Get
            ' PayoutDate is a non-nullable Date. On an object made with New and never assigned, it
            ' holds Date.MinValue rather than Nothing.
            Return Me._PayoutDate
        End Get
        Set(ByVal value As Date)
            Me._PayoutDate = Value
            Me.OnPropertyChanged("PayoutDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayoutDate As Date

    ''' <summary>
    ''' There are no comments for PayoutTypeID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayoutTypeID() As Integer
        Get
            Return Me._PayoutTypeID
        End Get
        Set(ByVal value As Integer)
            Me._PayoutTypeID = Value
            Me.OnPropertyChanged("PayoutTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayoutTypeID As Integer

    ''' <summary>
    ''' There are no comments for CurrencyCode in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CurrencyCode() As String
        Get
            Return Me._CurrencyCode
        End Get
        Set(ByVal value As String)
            ' CurrencyCode is stored without any length, case or Nothing check. CreatePayout
            ' leaves it Nothing.
            Me._CurrencyCode = Value
            Me.OnPropertyChanged("CurrencyCode")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CurrencyCode As String

    ''' <summary>
    ''' There are no comments for Amount in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Amount() As Decimal
        Get
            Return Me._Amount
        End Get
        Set(ByVal value As Decimal)
            ' Amount is a Decimal, so 0.10 + 0.20 is exactly 0.30 with no binary rounding. No sign
            ' or range rule is applied, so zero or a negative amount is stored as given.
            Me._Amount = Value
            Me.OnPropertyChanged("Amount")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Amount As Decimal

    ''' <summary>
    ''' There are no comments for PayeeName in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeName() As String
        Get
            Return Me._PayeeName
        End Get
        Set(ByVal value As String)
            Me._PayeeName = Value
            Me.OnPropertyChanged("PayeeName")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeName As String

    ''' <summary>
    ''' There are no comments for PayeeCompany in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeCompany() As String
        Get
            Return Me._PayeeCompany
        End Get
        Set(ByVal value As String)
            Me._PayeeCompany = Value
            Me.OnPropertyChanged("PayeeCompany")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeCompany As String

    ''' <summary>
    ''' There are no comments for PayeeAddress1 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeAddress1() As String
        Get
            Return Me._PayeeAddress1
        End Get
        Set(ByVal value As String)
            Me._PayeeAddress1 = Value
            Me.OnPropertyChanged("PayeeAddress1")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeAddress1 As String

    ''' <summary>
    ''' There are no comments for PayeeAddress2 in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeAddress2() As String
        Get
            Return Me._PayeeAddress2
        End Get
        Set(ByVal value As String)
            Me._PayeeAddress2 = Value
            Me.OnPropertyChanged("PayeeAddress2")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeAddress2 As String

    ''' <summary>
    ''' There are no comments for PayeeCity in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeCity() As String
        Get
            Return Me._PayeeCity
        End Get
        Set(ByVal value As String)
            Me._PayeeCity = Value
            Me.OnPropertyChanged("PayeeCity")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeCity As String

    ''' <summary>
    ''' There are no comments for PayeeState in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeState() As String
        Get
            Return Me._PayeeState
        End Get
        Set(ByVal value As String)
            Me._PayeeState = Value
            Me.OnPropertyChanged("PayeeState")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeState As String

    ''' <summary>
    ''' There are no comments for PayeeZip in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeZip() As String
        Get
            Return Me._PayeeZip
        End Get
        Set(ByVal value As String)
            Me._PayeeZip = Value
            Me.OnPropertyChanged("PayeeZip")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeZip As String

    ''' <summary>
    ''' There are no comments for PayeeCountry in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayeeCountry() As String
        Get
            Return Me._PayeeCountry
        End Get
        Set(ByVal value As String)
            Me._PayeeCountry = Value
            Me.OnPropertyChanged("PayeeCountry")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayeeCountry As String

    ''' <summary>
    ''' There are no comments for CheckNumber in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CheckNumber() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CheckNumber
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' CheckNumber is nullable, so Nothing (no value) is distinct from 0. CheckDate,
            ' VoidedDate and DepositNumber follow the same rule.
            Me._CheckNumber = Value
            Me.OnPropertyChanged("CheckNumber")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CheckNumber As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for CheckDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CheckDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CheckDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._CheckDate = Value
            Me.OnPropertyChanged("CheckDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CheckDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for VoidedDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property VoidedDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._VoidedDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me._VoidedDate = Value
            Me.OnPropertyChanged("VoidedDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _VoidedDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for DepositNumber in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property DepositNumber() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DepositNumber
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me._DepositNumber = Value
            Me.OnPropertyChanged("DepositNumber")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _DepositNumber As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for IsTaxable in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property IsTaxable() As Boolean
        Get
            Return Me._IsTaxable
        End Get
        Set(ByVal value As Boolean)
            ' IsTaxable is a plain Boolean and reads False until it is set.
            Me._IsTaxable = Value
            Me.OnPropertyChanged("IsTaxable")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _IsTaxable As Boolean

    ''' <summary>
    ''' There are no comments for BankAccountID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property BankAccountID() As Integer
        Get
            Return Me._BankAccountID
        End Get
        Set(ByVal value As Integer)
            ' BankAccountID has no matching navigation property in this class; only the integer is
            ' held.
            Me._BankAccountID = Value
            Me.OnPropertyChanged("BankAccountID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _BankAccountID As Integer

    ''' <summary>
    ''' There are no comments for Reference in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set(ByVal value As String)
            Me._Reference = Value
            Me.OnPropertyChanged("Reference")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Reference As String

    ''' <summary>
    ''' There are no comments for CreatedDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set(ByVal value As Date)
            ' No setter fills CreatedDate or ModifiedDate automatically; the caller supplies both,
            ' for example through CreatePayout. Changing another property does not update
            ' ModifiedDate.
            Me._CreatedDate = Value
            Me.OnPropertyChanged("CreatedDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CreatedDate As Date

    ''' <summary>
    ''' There are no comments for ModifiedDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set(ByVal value As Date)
            Me._ModifiedDate = Value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _ModifiedDate As Date

    ''' <summary>
    ''' There are no comments for CreatedBy in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CreatedBy() As String
        Get
            Return Me._CreatedBy
        End Get
        Set(ByVal value As String)
            ' CreatedBy and ModifiedBy are not parameters of CreatePayout, so they stay Nothing
            ' until assigned.
            Me._CreatedBy = Value
            Me.OnPropertyChanged("CreatedBy")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CreatedBy As String

    ''' <summary>
    ''' There are no comments for ModifiedBy in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property ModifiedBy() As String
        Get
            Return Me._ModifiedBy
        End Get
        Set(ByVal value As String)
            Me._ModifiedBy = Value
            Me.OnPropertyChanged("ModifiedBy")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _ModifiedBy As String

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for SytarelOdata.Customer in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Customer() As Customer
        Get
            Return Me._Customer
        End Get
        Set(ByVal value As Customer)
            ' Setting Customer does not change CustomerID, and setting CustomerID does not change
            ' Customer. A caller that changes one must keep the other consistent itself.
            Me._Customer = Value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Customer As Customer

    ''' <summary>
    ''' There are no comments for SytarelOdata.PayoutType in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayoutType() As PayoutType
        Get
            Return Me._PayoutType
        End Get
        Set(ByVal value As PayoutType)
            ' PayoutType and PayoutTypeID are independent in this class. Assigning either leaves
            ' the other as it was.
            Me._PayoutType = Value
            Me.OnPropertyChanged("PayoutType")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayoutType As PayoutType

    #End Region
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Payout object.
    ''' </summary>
    ''' <param name="payoutID">Initial value of the PayoutID property.</param>
    ''' <param name="customerID">Initial value of the CustomerID property.</param>
    ''' <param name="payoutDate">Initial value of the PayoutDate property.</param>
    ''' <param name="payoutTypeID">Initial value of the PayoutTypeID property.</param>
    ''' <param name="amount">Initial value of the Amount property.</param>
    ''' <param name="isTaxable">Initial value of the IsTaxable property.</param>
    ''' <param name="bankAccountID">Initial value of the BankAccountID property.</param>
    ''' <param name="createdDate">Initial value of the CreatedDate property.</param>
    ''' <param name="modifiedDate">Initial value of the ModifiedDate property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Shared Function CreatePayout(ByVal payoutID As Integer, ByVal customerID As Integer, ByVal payoutDate As Date, ByVal payoutTypeID As Integer, ByVal amount As Decimal, ByVal isTaxable As Boolean, ByVal bankAccountID As Integer, ByVal createdDate As Date, ByVal modifiedDate As Date) As Payout
        ' Only the non-nullable members are set here. Every String and every Nullable property
        ' starts as Nothing, and Customer and PayoutType start as Nothing too. Each assignment
        ' goes through the setter and so through OnPropertyChanged. No handler can be attached to
        ' an object made one line earlier, though, so none of these assignments reaches a
        ' listener.
        Dim payout As New Payout()
        ' The key and the other IDs are stored as given. Nothing here rejects zero, a negative
        ' value, or a key another Payout already uses.
        payout.PayoutID = payoutID
        payout.CustomerID = customerID
        payout.PayoutDate = payoutDate
        payout.PayoutTypeID = payoutTypeID
        payout.Amount = amount
        payout.IsTaxable = isTaxable
        payout.BankAccountID = bankAccountID
        payout.CreatedDate = createdDate
        payout.ModifiedDate = modifiedDate
        ' The returned object is not attached to any data service context by this method. Tracking
        ' and sending it is left to the caller.
        Return payout
    End Function

    #End Region
    #Region "INotifyPropertyChanged Members"

    ''' <summary>
    ''' Listeners such as a WCF Data Services binding collection subscribe here to learn which
    ''' property changed and send the update.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event.
    ''' </summary>
    ''' <param name="property">Name of the property that changed.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden delegate field Visual Basic declares for the
        ' PropertyChanged event. Testing it first means no PropertyChangedEventArgs is allocated
        ' when no handler is attached. The method is Protected Overridable, so an override that
        ' neither calls MyBase.OnPropertyChanged nor raises the event itself silences every setter
        ' in the class.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            ' Handlers run synchronously, inside the setter that called this method. An exception
            ' thrown by a handler therefore comes out of the property assignment after the backing
            ' field already holds the new value. The sender is Me, so one handler attached to many
            ' records can tell which record changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

    #End Region

End Class
''' <summary>
''' There are no comments for SytarelOdata.PayoutType in the schema.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("PayoutTypes")>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("PayoutTypeID")>
Public Class PayoutType
    Implements System.ComponentModel.INotifyPropertyChanged

    #Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for PayoutTypeID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayoutTypeID() As Integer
        Get
            Return Me._PayoutTypeID
        End Get
        Set(ByVal value As Integer)
            ' PayoutTypeID is the key named in this class's DataServiceKeyAttribute.
            ' Payout.PayoutTypeID refers to it by value only.
            Me._PayoutTypeID = Value
            Me.OnPropertyChanged("PayoutTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayoutTypeID As Integer

    ''' <summary>
    ''' There are no comments for PayoutTypeDescription in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property PayoutTypeDescription() As String
        Get
            Return Me._PayoutTypeDescription
        End Get
        Set(ByVal value As String)
            ' The description is optional here. CreatePayoutType leaves it Nothing, and no length
            ' or empty-string check is applied.
            Me._PayoutTypeDescription = Value
            Me.OnPropertyChanged("PayoutTypeDescription")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _PayoutTypeDescription As String

    #End Region
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new PayoutType object.
    ''' </summary>
    ''' <param name="payoutTypeID">Initial value of the PayoutTypeID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Shared Function CreatePayoutType(ByVal payoutTypeID As Integer) As PayoutType
        ' Only the key is set. As in CreatePayout, no handler can yet be attached, so the setter's
        ' notification reaches nobody.
        Dim payoutType As New PayoutType()
        payoutType.PayoutTypeID = payoutTypeID
        Return payoutType
    End Function

    #End Region
    #Region "INotifyPropertyChanged Members"

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event.
    ''' </summary>
    ''' <param name="property">Name of the property that changed.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same pattern as Payout.OnPropertyChanged: no args object is allocated without a handler,
        ' and an override must still raise the event.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

    #End Region

End Class
''' <summary>
''' There are no comments for SytarelOdata.Bill in the schema.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("Bills")>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("BillID")>
Public Class Bill
    Implements System.ComponentModel.INotifyPropertyChanged

    #Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for BillID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property BillID() As Integer
        Get
            Return Me._BillID
        End Get
        Set(ByVal value As Integer)
            ' BillID is the key named in this class's DataServiceKeyAttribute. The attribute
            ' string and the property name must stay identical.
            Me._BillID = Value
            Me.OnPropertyChanged("BillID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _BillID As Integer

    ''' <summary>
    ''' There are no comments for CustomerID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CustomerID() As Integer
        Get
            Return Me._CustomerID
        End Get
        Set(ByVal value As Integer)
            Me._CustomerID = Value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CustomerID As Integer

    ''' <summary>
    ''' There are no comments for BillStatusID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property BillStatusID() As Integer
        Get
            Return Me._BillStatusID
        End Get
        Set(ByVal value As Integer)
            Me._BillStatusID = Value
            Me.OnPropertyChanged("BillStatusID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _BillStatusID As Integer

    ''' <summary>
    ''' There are no comments for DueDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property DueDate() As Date
        Get
            Return Me._DueDate
        End Get
        Set(ByVal value As Date)
            Me._DueDate = Value
            Me.OnPropertyChanged("DueDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _DueDate As Date

    ''' <summary>
    ''' There are no comments for BillTypeID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property BillTypeID() As Integer
        Get
            Return Me._BillTypeID
        End Get
        Set(ByVal value As Integer)
            Me._BillTypeID = Value
            Me.OnPropertyChanged("BillTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _BillTypeID As Integer

    ''' <summary>
    ''' There are no comments for CurrencyCode in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CurrencyCode() As String
        Get
            Return Me._CurrencyCode
        End Get
        Set(ByVal value As String)
            Me._CurrencyCode = Value
            Me.OnPropertyChanged("CurrencyCode")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CurrencyCode As String

    ''' <summary>
    ''' There are no comments for Amount in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Amount() As Decimal
        Get
            Return Me._Amount
        End Get
        Set(ByVal value As Decimal)
            ' As with Payout.Amount, the Decimal is stored exactly as given, with no sign or range
            ' rule.
            Me._Amount = Value
            Me.OnPropertyChanged("Amount")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Amount As Decimal

    ''' <summary>
    ''' There are no comments for CommissionRunID in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CommissionRunID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CommissionRunID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' CommissionRunID is nullable, so a Bill can exist with no run linked. Nothing is
            ' distinct from 0.
            Me._CommissionRunID = Value
            Me.OnPropertyChanged("CommissionRunID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CommissionRunID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for IsOtherIncome in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property IsOtherIncome() As Boolean
        Get
            Return Me._IsOtherIncome
        End Get
        Set(ByVal value As Boolean)
            Me._IsOtherIncome = Value
            Me.OnPropertyChanged("IsOtherIncome")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _IsOtherIncome As Boolean

    ''' <summary>
    ''' There are no comments for Reference in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set(ByVal value As String)
            Me._Reference = Value
            Me.OnPropertyChanged("Reference")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Reference As String

    ''' <summary>
    ''' There are no comments for Notes in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set(ByVal value As String)
            Me._Notes = Value
            Me.OnPropertyChanged("Notes")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Notes As String

    ''' <summary>
    ''' There are no comments for ModifiedDate in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set(ByVal value As Date)
            ' Bill has a ModifiedDate but no CreatedDate. CreateBill requires ModifiedDate, and no
            ' setter refreshes it when other fields change.
            Me._ModifiedDate = Value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _ModifiedDate As Date

    ''' <summary>
    ''' There are no comments for CreatedBy in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CreatedBy() As String
        Get
            Return Me._CreatedBy
        End Get
        Set(ByVal value As String)
            ' CreatedBy and ModifiedBy are not parameters of CreateBill, so they start as Nothing.
            Me._CreatedBy = Value
            Me.OnPropertyChanged("CreatedBy")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CreatedBy As String

    ''' <summary>
    ''' There are no comments for ModifiedBy in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property ModifiedBy() As String
        Get
            Return Me._ModifiedBy
        End Get
        Set(ByVal value As String)
            Me._ModifiedBy = Value
            Me.OnPropertyChanged("ModifiedBy")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _ModifiedBy As String

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for SytarelOdata.Customer in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property Customer() As Customer
        Get
            Return Me._Customer
        End Get
        Set(ByVal value As Customer)
            ' Customer and CustomerID are not kept in step by this class. Assigning one leaves the
            ' other unchanged.
            Me._Customer = Value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _Customer As Customer

    ''' <summary>
    ''' There are no comments for SytarelOdata.BillStatus in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property BillStatus() As BillStatus
        Get
            Return Me._BillStatus
        End Get
        Set(ByVal value As BillStatus)
            ' BillStatus and BillStatusID are independent here. Setting the navigation property
            ' does not copy its key into BillStatusID.
            Me._BillStatus = Value
            Me.OnPropertyChanged("BillStatus")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _BillStatus As BillStatus

    ''' <summary>
    ''' There are no comments for SytarelOdata.BillType in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property BillType() As BillType
        Get
            Return Me._BillType
        End Get
        Set(ByVal value As BillType)
            ' BillType and BillTypeID are independent here. Setting either leaves the other as it
            ' was.
            Me._BillType = Value
            Me.OnPropertyChanged("BillType")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _BillType As BillType

    ''' <summary>
    ''' There are no comments for SytarelOdata.CommissionRun in the schema.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Property CommissionRun() As CommissionRun
        Get
            Return Me._CommissionRun
        End Get
        Set(ByVal value As CommissionRun)
            ' Assigning CommissionRun does not set CommissionRunID, and clearing it does not clear
            ' the ID.
            Me._CommissionRun = Value
            Me.OnPropertyChanged("CommissionRun")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Private _CommissionRun As CommissionRun

    #End Region
    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Bill object.
    ''' </summary>
    ''' <param name="billID">Initial value of the BillID property.</param>
    ''' <param name="customerID">Initial value of the CustomerID property.</param>
    ''' <param name="billStatusID">Initial value of the BillStatusID property.</param>
    ''' <param name="dueDate">Initial value of the DueDate property.</param>
    ''' <param name="billTypeID">Initial value of the BillTypeID property.</param>
    ''' <param name="amount">Initial value of the Amount property.</param>
    ''' <param name="isOtherIncome">Initial value of the IsOtherIncome property.</param>
    ''' <param name="modifiedDate">Initial value of the ModifiedDate property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Shared Function CreateBill(ByVal billID As Integer, ByVal customerID As Integer, ByVal billStatusID As Integer, ByVal dueDate As Date, ByVal billTypeID As Integer, ByVal amount As Decimal, ByVal isOtherIncome As Boolean, ByVal modifiedDate As Date) As Bill
        ' Only the non-nullable members are set. Reference, Notes, CurrencyCode, CommissionRunID
        ' and all navigation properties stay Nothing. No listener exists yet, so the setters'
        ' notifications go nowhere, and the Bill is not added to any context here.
        Dim bill As New Bill()
        ' The IDs are stored as given, with no check for zero, negative or duplicate values.
        bill.BillID = billID
        bill.CustomerID = customerID
        bill.BillStatusID = billStatusID
        bill.DueDate = dueDate
        bill.BillTypeID = billTypeID
        bill.Amount = amount
        bill.IsOtherIncome = isOtherIncome
        bill.ModifiedDate = modifiedDate
        Return bill
    End Function

    #End Region
    #Region "INotifyPropertyChanged Members"

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the PropertyChanged event.
    ''' </summary>
    ''' <param name="property">Name of the property that changed.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same pattern as Payout.OnPropertyChanged: no args object without a handler, handlers run
        ' inside the setter, and an override must still raise the event.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

    #End Region

End Class
End Namespace
