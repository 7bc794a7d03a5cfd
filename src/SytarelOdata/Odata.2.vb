' Defines two client-side entity classes for an OData data service: CustomerExtendedDetail, keyed
' by one integer, and PayoutBill, keyed by the pair TransactionID and PayoutID. Each class keeps
' its data in private backing fields behind public properties. Every setter stores the new value
' and then calls OnPropertyChanged with the property's own name, which raises
' INotifyPropertyChanged.PropertyChanged for any attached listener. The shared Create methods
' build a new instance and fill in only the values that cannot be left empty, passing them through
' those same setters. Navigation properties hold references to related entities but are stored
' apart from the matching ID properties, so the caller must set both when they should agree.
Imports UpdateIXVARA.SytarelOdata

Namespace SytarelOdata
''' <summary>
''' The entity set attribute names the set this type maps to. The key attribute makes
''' CustomerExtendedDetailID the sole identity. That key string must match the property name
''' exactly, so renaming the property means changing this literal too.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("CustomerExtendedDetails"), _
 System.Data.Services.Common.DataServiceKeyAttribute("CustomerExtendedDetailID")> _
Public Class CustomerExtendedDetail
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Primitive Properties"

    ''' <summary>
    ''' Builds an entity holding only its non-nullable values; Field1 through Field30 and both
    ''' navigation properties stay Nothing until assigned. For example,
    ''' CreateCustomerExtendedDetail(10, 3, 2, someDate) gives ID 10, CustomerID 3 and group 2,
    ''' while Customer is still Nothing even though CustomerID is 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Overloads Shared Function CreateCustomerExtendedDetail(ByVal customerExtendedDetailID As Integer, ByVal customerID As Integer, ByVal customerExtendedGroupID As Integer, ByVal modifiedDate As Date) As CustomerExtendedDetail
        ' The instance is brand new, so no handler is attached yet and each setter call below
        ' finds PropertyChangedEvent empty and raises nothing.
        Dim entity As CustomerExtendedDetail = New CustomerExtendedDetail()
        entity.CustomerExtendedDetailID = customerExtendedDetailID
        entity.CustomerID = customerID
        entity.CustomerExtendedGroupID = customerExtendedGroupID
        ' ModifiedDate is a Date structure, so an instance made with New and never given a date
        ' would hold Date.MinValue rather than Nothing.
        entity.ModifiedDate = modifiedDate
        Return entity
    End Function

    ''' <summary>
    ''' The setter makes no comparison before storing, so assigning the value the property already
    ''' holds still raises PropertyChanged; the same holds for every setter in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CustomerExtendedDetailID() As Integer
        Get
            ' Getters return the backing field directly, with no validation or loading, and this
            ' is true of every property in both classes.
            Return Me._CustomerExtendedDetailID
        End Get
        Set(ByVal value As Integer)
            Me._CustomerExtendedDetailID = value
            ' The literal passed here must match the property name exactly, because
            ' PropertyChangedEventArgs carries only this string for listeners to match against.
            Me.OnPropertyChanged("CustomerExtendedDetailID")
        End Set
    End Property
    ''' <summary>
    ''' Backing fields are written only through their setters within this class, which is what keeps
    ''' every change reported; writing a field directly would skip the notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CustomerExtendedDetailID As Integer

    ''' <summary>
    ''' CustomerID and the Customer navigation property further down are separate fields, so setting
    ''' one never updates the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CustomerID() As Integer
        Get
            Return Me._CustomerID
        End Get
        Set(ByVal value As Integer)
            Me._CustomerID = value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CustomerID As Integer

    ''' <summary>
    ''' CustomerExtendedGroupID is kept apart from the CustomerExtendedGroup reference in the same
    ''' way as CustomerID, and nothing here keeps the two in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CustomerExtendedGroupID() As Integer
        Get
            Return Me._CustomerExtendedGroupID
        End Get
        Set(ByVal value As Integer)
            Me._CustomerExtendedGroupID = value
            Me.OnPropertyChanged("CustomerExtendedGroupID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CustomerExtendedGroupID As Integer

    ''' <summary>
    ''' Field1 through Field30 all follow one pattern: an optional string that defaults to Nothing
    ''' and is stored exactly as given. It gets no trimming, no length check and no conversion to an
    ''' empty string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field1() As String
        Get
            Return Me._Field1
        End Get
        Set(ByVal value As String)
            Me._Field1 = value
            Me.OnPropertyChanged("Field1")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field1 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field2() As String
        Get
            Return Me._Field2
        End Get
        Set(ByVal value As String)
            Me._Field2 = value
            Me.OnPropertyChanged("Field2")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field2 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field3() As String
        Get
            Return Me._Field3
        End Get
        Set(ByVal value As String)
            Me._Field3 = value
            Me.OnPropertyChanged("Field3")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field3 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field4() As String
        Get
            Return Me._Field4
        End Get
        Set(ByVal value As String)
            Me._Field4 = value
            Me.OnPropertyChanged("Field4")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field4 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field5() As String
        Get
            Return Me._Field5
        End Get
        Set(ByVal value As String)
            Me._Field5 = value
            Me.OnPropertyChanged("Field5")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field5 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field6() As String
        Get
            Return Me._Field6
        End Get
        Set(ByVal value As String)
            Me._Field6 = value
            Me.OnPropertyChanged("Field6")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field6 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field7() As String
        Get
            Return Me._Field7
        End Get
        Set(ByVal value As String)
            Me._Field7 = value
            Me.OnPropertyChanged("Field7")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field7 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field8() As String
        Get
            Return Me._Field8
        End Get
        Set(ByVal value As String)
            Me._Field8 = value
            Me.OnPropertyChanged("Field8")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field8 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field9() As String
        Get
            Return Me._Field9
        End Get
        Set(ByVal value As String)
            Me._Field9 = value
            Me.OnPropertyChanged("Field9")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field9 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field10() As String
        Get
            Return Me._Field10
        End Get
        Set(ByVal value As String)
            Me._Field10 = value
            Me.OnPropertyChanged("Field10")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field10 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field11() As String
        Get
            Return Me._Field11
        End Get
        Set(ByVal value As String)
            Me._Field11 = value
            Me.OnPropertyChanged("Field11")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field11 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field12() As String
        Get
            Return Me._Field12
        End Get
        Set(ByVal value As String)
            Me._Field12 = value
            Me.OnPropertyChanged("Field12")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field12 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field13() As String
        Get
            Return Me._Field13
        End Get
        Set(ByVal value As String)
            Me._Field13 = value
            Me.OnPropertyChanged("Field13")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field13 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field14() As String
        Get
            Return Me._Field14
        End Get
        Set(ByVal value As String)
            Me._Field14 = value
            Me.OnPropertyChanged("Field14")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field14 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field15() As String
        Get
            Return Me._Field15
        End Get
        Set(ByVal value As String)
            Me._Field15 = value
            Me.OnPropertyChanged("Field15")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field15 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field16() As String
        Get
            Return Me._Field16
        End Get
        Set(ByVal value As String)
            Me._Field16 = value
            Me.OnPropertyChanged("Field16")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field16 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field17() As String
        Get
            Return Me._Field17
        End Get
        Set(ByVal value As String)
            Me._Field17 = value
            Me.OnPropertyChanged("Field17")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field17 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field18() As String
        Get
            Return Me._Field18
        End Get
        Set(ByVal value As String)
            Me._Field18 = value
            Me.OnPropertyChanged("Field18")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field18 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field19() As String
        Get
            Return Me._Field19
        End Get
        Set(ByVal value As String)
            Me._Field19 = value
            Me.OnPropertyChanged("Field19")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field19 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field20() As String
        Get
            Return Me._Field20
        End Get
        Set(ByVal value As String)
            Me._Field20 = value
            Me.OnPropertyChanged("Field20")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field20 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field21() As String
        Get
            Return Me._Field21
        End Get
        Set(ByVal value As String)
            Me._Field21 = value
            Me.OnPropertyChanged("Field21")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field21 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field22() As String
        Get
            Return Me._Field22
        End Get
        Set(ByVal value As String)
            Me._Field22 = value
            Me.OnPropertyChanged("Field22")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field22 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field23() As String
        Get
            Return Me._Field23
        End Get
        Set(ByVal value As String)
            Me._Field23 = value
            Me.OnPropertyChanged("Field23")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field23 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field24() As String
        Get
            Return Me._Field24
        End Get
        Set(ByVal value As String)
            Me._Field24 = value
            Me.OnPropertyChanged("Field24")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field24 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field25() As String
        Get
            Return Me._Field25
        End Get
        Set(ByVal value As String)
            Me._Field25 = value
            Me.OnPropertyChanged("Field25")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field25 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field26() As String
        Get
            Return Me._Field26
        End Get
        Set(ByVal value As String)
            Me._Field26 = value
            Me.OnPropertyChanged("Field26")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field26 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field27() As String
        Get
            Return Me._Field27
        End Get
        Set(ByVal value As String)
            Me._Field27 = value
            Me.OnPropertyChanged("Field27")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field27 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field28() As String
        Get
            Return Me._Field28
        End Get
        Set(ByVal value As String)
            Me._Field28 = value
            Me.OnPropertyChanged("Field28")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field28 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field29() As String
        Get
            Return Me._Field29
        End Get
        Set(ByVal value As String)
            Me._Field29 = value
            Me.OnPropertyChanged("Field29")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field29 As String

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Field30() As String
        Get
            Return Me._Field30
        End Get
        Set(ByVal value As String)
            Me._Field30 = value
            Me.OnPropertyChanged("Field30")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Field30 As String

    ''' <summary>
    ''' ModifiedDate is required by the factory, but nothing in this class updates it when other
    ''' properties change, so callers must set it themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set(ByVal value As Date)
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ModifiedDate As Date

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Holds the related Customer object, or Nothing when none has been assigned. Reading it does
    ''' not fetch anything; it only returns the stored reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Customer() As Customer
        Get
            Return Me._Customer
        End Get
        Set(ByVal value As Customer)
            ' Only the reference is stored, so CustomerID keeps whatever value it had when a
            ' different Customer is assigned here.
            Me._Customer = value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Customer As Customer

    ''' <summary>
    ''' Reference to the related group, under the same rules as Customer: it is Nothing by default
    ''' and not linked to CustomerExtendedGroupID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CustomerExtendedGroup() As CustomerExtendedGroup
        Get
            Return Me._CustomerExtendedGroup
        End Get
        Set(ByVal value As CustomerExtendedGroup)
            Me._CustomerExtendedGroup = value
            Me.OnPropertyChanged("CustomerExtendedGroup")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CustomerExtendedGroup As CustomerExtendedGroup

#End Region

    ''' <summary>
    ''' Handlers attached here are notified by every property setter in this class. Visual Basic
    ''' exposes this event's handler list as the hidden field PropertyChangedEvent, which
    ''' OnPropertyChanged checks.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Single notification point for all setters. Because it is Overridable, a derived class can
    ''' intercept every change, and it must call the base method if listeners should still be told.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' With no handler attached, the method returns without creating event arguments; that is
        ' the case for every setter call made from the factory.
        If Me.PropertyChangedEvent IsNot Nothing Then
            ' The sender is the entity itself, so one handler shared by many entities can tell
            ' which of them changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class

''' <summary>
''' The key is composite, so an entity is identified by TransactionID and PayoutID together. Two
''' PayoutBill objects with the same TransactionID but different PayoutID values are distinct
''' entities.
''' </summary>
<System.Data.Services.Common.EntitySetAttribute("PayoutBills"), _
 System.Data.Services.Common.DataServiceKeyAttribute("TransactionID", "PayoutID")> _
Public Class PayoutBill
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Primitive Properties"

    ''' <summary>
    ''' Sets both key parts and both dates, and leaves BillID as Nothing. For example,
    ''' CreatePayoutBill(5, 7, d1, d2) yields the key pair (5, 7), CreatedDate d1 and ModifiedDate
    ''' d2, with BillID.HasValue False and both Payout and Bill still Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Overloads Shared Function CreatePayoutBill(ByVal transactionID As Integer, ByVal payoutID As Integer, ByVal createdDate As Date, ByVal modifiedDate As Date) As PayoutBill
        ' As in the other factory, the new object has no listeners, so the setter calls below
        ' raise no events.
        Dim entity As PayoutBill = New PayoutBill()
        entity.TransactionID = transactionID
        entity.PayoutID = payoutID
        entity.CreatedDate = createdDate
        ' Both dates are Date structures, so without these assignments they would hold
        ' Date.MinValue instead of a real timestamp.
        entity.ModifiedDate = modifiedDate
        Return entity
    End Function

    ''' <summary>
    ''' First part of the composite key. Changing it alone alters the identity pair while PayoutID
    ''' stays as it was.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property TransactionID() As Integer
        Get
            Return Me._TransactionID
        End Get
        Set(ByVal value As Integer)
            Me._TransactionID = value
            Me.OnPropertyChanged("TransactionID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _TransactionID As Integer

    ''' <summary>
    ''' Second part of the composite key. PayoutID and the Payout navigation property are not
    ''' linked, so assigning one leaves the other unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property PayoutID() As Integer
        Get
            Return Me._PayoutID
        End Get
        Set(ByVal value As Integer)
            Me._PayoutID = value
            Me.OnPropertyChanged("PayoutID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _PayoutID As Integer

    ''' <summary>
    ''' Nullable, so a PayoutBill can exist with no bill. When it holds Nothing, HasValue is False
    ''' and reading .Value throws InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property BillID() As System.Nullable(Of Integer)
        Get
            Return Me._BillID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Assigning Nothing here clears only the ID and leaves the Bill reference untouched,
            ' because the two are stored separately.
            Me._BillID = value
            Me.OnPropertyChanged("BillID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _BillID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Required by the factory alongside ModifiedDate. Nothing in this class compares the two dates
    ''' or keeps CreatedDate the earlier one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property CreatedDate() As Date
        Get
            Return Me._CreatedDate
        End Get
        Set(ByVal value As Date)
            Me._CreatedDate = value
            Me.OnPropertyChanged("CreatedDate")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _CreatedDate As Date

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property ModifiedDate() As Date
        Get
            Return Me._ModifiedDate
        End Get
        Set(ByVal value As Date)
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _ModifiedDate As Date

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Reference to the related Payout, Nothing until the caller assigns one; the getter only
    ''' returns the stored field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Payout() As Payout
        Get
            Return Me._Payout
        End Get
        Set(ByVal value As Payout)
            Me._Payout = value
            Me.OnPropertyChanged("Payout")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Payout As Payout

    ''' <summary>
    ''' Reference to the related Bill. It can be set while BillID is Nothing, or left Nothing while
    ''' BillID has a value, because neither setter touches the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Property Bill() As Bill
        Get
            Return Me._Bill
        End Get
        Set(ByVal value As Bill)
            Me._Bill = value
            Me.OnPropertyChanged("Bill")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Private _Bill As Bill

#End Region

    ''' <summary>
    ''' Same event contract as in CustomerExtendedDetail: each setter in this class raises it with
    ''' its own property name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Listeners receive only the property name, not the old or new value, so they must read the
    ''' property again to see what changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Skips creating event arguments when nothing is subscribed, which is always the case
        ' while CreatePayoutBill runs.
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

End Class
End Namespace
