Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.ComponentModel

Namespace SytarelOdata
'''<summary>
'''There are no comments for Period in the schema.
'''</summary>
<  _
 Global.System.Data.Services.Common.EntitySetAttribute("Periods"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"PeriodTypeID", "PeriodID"})>  _
Partial Public Class Period
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new Period object.
    '''</summary>
    '''<param name="periodTypeID">Initial value of the PeriodTypeID property.</param>
    '''<param name="periodID">Initial value of the PeriodID property.</param>
    '''<param name="isCurrentPeriod">Initial value of the IsCurrentPeriod property.</param>
    '''<param name="startDate">Initial value of the StartDate property.</param>
    '''<param name="endDate">Initial value of the EndDate property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePeriod(ByVal periodTypeID As Integer, ByVal periodID As Integer, ByVal isCurrentPeriod As Boolean, ByVal startDate As Date, ByVal endDate As Date) As Period
        ' Sets only the five non-nullable values. PeriodDescription, AcceptedDate and PeriodType
        ' stay Nothing until assigned. No argument is checked, so an endDate earlier than
        ' startDate is accepted as given. The object is new and has no handlers yet, so none of
        ' these assignments raises PropertyChanged.
        Dim period As Period = New Period()
        period.PeriodTypeID = periodTypeID
        period.PeriodID = periodID
        period.IsCurrentPeriod = isCurrentPeriod
        period.StartDate = startDate
        period.EndDate = endDate
        Return period
    End Function
    
    '''<summary>
    '''There are no comments for Property PeriodTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodTypeID() As Integer
        Get
            Return Me._PeriodTypeID
        End Get
        Set
            ' Every assignment raises PropertyChanged, even when the new value equals the old one,
            ' so bound controls refresh on each set. PeriodTypeID is half of the DataServiceKey,
            ' so changing it changes which Periods entry the object's key names.
            Me._PeriodTypeID = value
            ' The string must match the property name exactly. If the property is renamed and this
            ' string is not, bound controls stop seeing the change.
            Me.OnPropertyChanged("PeriodTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodTypeID As Integer
    
    '''<summary>
    '''There are no comments for Property PeriodID in the schema.
    '''</summary>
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
    Private _PeriodID As Integer
    
    '''<summary>
    '''There are no comments for Property PeriodDescription in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodDescription() As String
        Get
            Return Me._PeriodDescription
        End Get
        Set
            Me._PeriodDescription = value
            Me.OnPropertyChanged("PeriodDescription")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodDescription As String
    
    '''<summary>
    '''There are no comments for Property IsCurrentPeriod in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property IsCurrentPeriod() As Boolean
        Get
            Return Me._IsCurrentPeriod
        End Get
        Set
            Me._IsCurrentPeriod = value
            Me.OnPropertyChanged("IsCurrentPeriod")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _IsCurrentPeriod As Boolean
    
    '''<summary>
    '''There are no comments for Property StartDate in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property StartDate() As Date
        Get
            Return Me._StartDate
        End Get
        Set
            Me._StartDate = value
            Me.OnPropertyChanged("StartDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _StartDate As Date
    
    '''<summary>
    '''There are no comments for Property EndDate in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property EndDate() As Date
        Get
            Return Me._EndDate
        End Get
        Set
            Me._EndDate = value
            Me.OnPropertyChanged("EndDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _EndDate As Date
    
    '''<summary>
    '''There are no comments for Property AcceptedDate in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AcceptedDate() As Global.System.Nullable(Of Date)
        Get
            ' Nothing here means no date is held. Test HasValue before reading Value, or Value
            ' throws InvalidOperationException. CreatePeriod never sets this, so a new Period
            ' starts with Nothing.
            Return Me._AcceptedDate
        End Get
        Set
            Me._AcceptedDate = value
            Me.OnPropertyChanged("AcceptedDate")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AcceptedDate As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property PeriodType in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodType() As PeriodType
        Get
            ' PeriodType stays Nothing unless something assigns it, for example the data service
            ' client when the related entity is loaded.
            Return Me._PeriodType
        End Get
        Set
            ' This setter and the PeriodTypeID setter are independent. Assigning one never updates
            ' the other, so PeriodType.PeriodTypeID and this object's PeriodTypeID can disagree.
            Me._PeriodType = value
            Me.OnPropertyChanged("PeriodType")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodType As PeriodType
    
    ''' <summary>
    ''' Handlers run synchronously inside the property setter that raised the event, on that
    ''' setter's thread. An exception thrown by a handler propagates out of the setter, after the
    ''' field has already been written.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' PropertyChangedEvent is the hidden field Visual Basic declares for the PropertyChanged
        ' event. It is Nothing while no handler is attached, and this test skips building the
        ' event args in that case.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for PeriodType in the schema.
'''</summary>
<  _
 Global.System.Data.Services.Common.EntitySetAttribute("PeriodTypes"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("PeriodTypeID")>  _
Partial Public Class PeriodType
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new PeriodType object.
    '''</summary>
    '''<param name="periodTypeID">Initial value of the PeriodTypeID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreatePeriodType(ByVal periodTypeID As Integer) As PeriodType
        ' Only the key is set. PeriodTypeDescription stays Nothing until assigned. Period objects
        ' refer to this type through the same PeriodTypeID value, as half of their own key.
        Dim periodType As PeriodType = New PeriodType()
        periodType.PeriodTypeID = periodTypeID
        Return periodType
    End Function
    
    '''<summary>
    '''There are no comments for Property PeriodTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodTypeID() As Integer
        Get
            Return Me._PeriodTypeID
        End Get
        Set
            ' PeriodTypeID is the whole DataServiceKey of PeriodTypes, so changing it makes the
            ' object name a different PeriodTypes entry.
            Me._PeriodTypeID = value
            Me.OnPropertyChanged("PeriodTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodTypeID As Integer
    
    '''<summary>
    '''There are no comments for Property PeriodTypeDescription in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodTypeDescription() As String
        Get
            Return Me._PeriodTypeDescription
        End Get
        Set
            Me._PeriodTypeDescription = value
            Me.OnPropertyChanged("PeriodTypeDescription")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodTypeDescription As String
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same guard as in Period: with no handler attached, no event args are built and nothing
        ' is raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for UniLevelNode in the schema.
'''</summary>
<  _
 Global.System.Data.Services.Common.EntitySetAttribute("UniLevelTree"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"TopCustomerID", "CustomerID"})>  _
Partial Public Class UniLevelNode
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new UniLevelNode object.
    '''</summary>
    '''<param name="topCustomerID">Initial value of the TopCustomerID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="sponsorID">Initial value of the SponsorID property.</param>
    '''<param name="placement">Initial value of the Placement property.</param>
    '''<param name="level">Initial value of the Level property.</param>
    '''<param name="indentedSort">Initial value of the IndentedSort property.</param>
    '''<param name="childCount">Initial value of the ChildCount property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateUniLevelNode(ByVal topCustomerID As Integer, ByVal customerID As Integer, ByVal sponsorID As Integer, ByVal placement As Integer, ByVal level As Integer, ByVal indentedSort As Integer, ByVal childCount As Integer) As UniLevelNode
        ' The key is TopCustomerID plus CustomerID, so the same CustomerID may appear once under
        ' each TopCustomerID in UniLevelTree. The pair is unique, not CustomerID alone. Customer
        ' is not a parameter and stays Nothing after creation.
        Dim uniLevelNode As UniLevelNode = New UniLevelNode()
        uniLevelNode.TopCustomerID = topCustomerID
        uniLevelNode.CustomerID = customerID
        uniLevelNode.SponsorID = sponsorID
        ' Placement, Level, IndentedSort and ChildCount are plain integers with no range checks
        ' here. Zero and negative values are stored as given.
        uniLevelNode.Placement = placement
        uniLevelNode.Level = level
        uniLevelNode.IndentedSort = indentedSort
        uniLevelNode.ChildCount = childCount
        Return uniLevelNode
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
            ' TopCustomerID and CustomerID together form the key, so changing either one changes
            ' which UniLevelTree entry the object names.
            Me._TopCustomerID = value
            Me.OnPropertyChanged("TopCustomerID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TopCustomerID As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    '''<summary>
    '''There are no comments for Property SponsorID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SponsorID() As Integer
        Get
            Return Me._SponsorID
        End Get
        Set
            ' SponsorID is an ordinary integer, not part of the key. Setting it does not move the
            ' node under another key or update Customer.
            Me._SponsorID = value
            Me.OnPropertyChanged("SponsorID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SponsorID As Integer
    
    '''<summary>
    '''There are no comments for Property Placement in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Placement() As Integer
        Get
            Return Me._Placement
        End Get
        Set
            Me._Placement = value
            Me.OnPropertyChanged("Placement")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Placement As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Level As Integer
    
    '''<summary>
    '''There are no comments for Property IndentedSort in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property IndentedSort() As Integer
        Get
            Return Me._IndentedSort
        End Get
        Set
            ' No ordering is kept between nodes here. Setting IndentedSort on one node leaves
            ' every other node's value as it was, so any sort that relies on it must keep the
            ' values consistent itself.
            Me._IndentedSort = value
            Me.OnPropertyChanged("IndentedSort")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _IndentedSort As Integer
    
    '''<summary>
    '''There are no comments for Property ChildCount in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ChildCount() As Integer
        Get
            Return Me._ChildCount
        End Get
        Set
            ' ChildCount is stored as assigned. It is not recomputed from other nodes, so it can
            ' drift from the actual number of children held on the client.
            Me._ChildCount = value
            Me.OnPropertyChanged("ChildCount")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ChildCount As Integer
    
    '''<summary>
    '''There are no comments for Property Customer in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Customer() As Customer
        Get
            ' Customer stays Nothing unless assigned or filled by the client. It is independent of
            ' CustomerID; setting either one leaves the other unchanged.
            Return Me._Customer
        End Get
        Set
            Me._Customer = value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same guard as in Period: with no handler attached, nothing is raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for UniLevelNodePeriodVolume in the schema.
'''</summary>
<  _
 Global.System.Data.Services.Common.EntitySetAttribute("UniLevelTreePeriodVolumes"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"TopCustomerID", "PeriodTypeID", "PeriodID", "CustomerID"})>  _
Partial Public Class UniLevelNodePeriodVolume
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new UniLevelNodePeriodVolume object.
    '''</summary>
    '''<param name="topCustomerID">Initial value of the TopCustomerID property.</param>
    '''<param name="periodTypeID">Initial value of the PeriodTypeID property.</param>
    '''<param name="periodID">Initial value of the PeriodID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="sponsorID">Initial value of the SponsorID property.</param>
    '''<param name="placement">Initial value of the Placement property.</param>
    '''<param name="level">Initial value of the Level property.</param>
    '''<param name="indentedSort">Initial value of the IndentedSort property.</param>
    '''<param name="childCount">Initial value of the ChildCount property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateUniLevelNodePeriodVolume(ByVal topCustomerID As Integer, ByVal periodTypeID As Integer, ByVal periodID As Integer, ByVal customerID As Integer, ByVal sponsorID As Integer, ByVal placement As Integer, ByVal level As Integer, ByVal indentedSort As Integer, ByVal childCount As Integer) As UniLevelNodePeriodVolume
        ' The key has four parts: TopCustomerID, PeriodTypeID, PeriodID and CustomerID. The same
        ' customer under the same top customer therefore appears once per period. For example, two
        ' periods of one type give two separate entries for one node. Customer, PeriodVolume and
        ' Period are not parameters and stay Nothing after creation.
        Dim uniLevelNodePeriodVolume As UniLevelNodePeriodVolume = New UniLevelNodePeriodVolume()
        uniLevelNodePeriodVolume.TopCustomerID = topCustomerID
        ' PeriodTypeID and PeriodID here form the same pair that keys Period, so together they
        ' name one Periods entry.
        uniLevelNodePeriodVolume.PeriodTypeID = periodTypeID
        uniLevelNodePeriodVolume.PeriodID = periodID
        uniLevelNodePeriodVolume.CustomerID = customerID
        uniLevelNodePeriodVolume.SponsorID = sponsorID
        uniLevelNodePeriodVolume.Placement = placement
        uniLevelNodePeriodVolume.Level = level
        uniLevelNodePeriodVolume.IndentedSort = indentedSort
        uniLevelNodePeriodVolume.ChildCount = childCount
        Return uniLevelNodePeriodVolume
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
            Me._TopCustomerID = value
            Me.OnPropertyChanged("TopCustomerID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TopCustomerID As Integer
    
    '''<summary>
    '''There are no comments for Property PeriodTypeID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodTypeID() As Integer
        Get
            Return Me._PeriodTypeID
        End Get
        Set
            ' Changing PeriodTypeID or PeriodID moves the object's key to another period's entry,
            ' and the Period property is not updated to match.
            Me._PeriodTypeID = value
            Me.OnPropertyChanged("PeriodTypeID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodTypeID As Integer
    
    '''<summary>
    '''There are no comments for Property PeriodID in the schema.
    '''</summary>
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
    Private _PeriodID As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    '''<summary>
    '''There are no comments for Property SponsorID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SponsorID() As Integer
        Get
            Return Me._SponsorID
        End Get
        Set
            Me._SponsorID = value
            Me.OnPropertyChanged("SponsorID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SponsorID As Integer
    
    '''<summary>
    '''There are no comments for Property Placement in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Placement() As Integer
        Get
            Return Me._Placement
        End Get
        Set
            Me._Placement = value
            Me.OnPropertyChanged("Placement")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Placement As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Level As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _IndentedSort As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ChildCount As Integer
    
    '''<summary>
    '''There are no comments for Property Customer in the schema.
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    '''<summary>
    '''There are no comments for Property PeriodVolume in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property PeriodVolume() As PeriodVolume
        Get
            Return Me._PeriodVolume
        End Get
        Set
            ' PeriodVolume stays Nothing unless assigned or filled by the client. Setting it
            ' changes none of the key values on this object.
            Me._PeriodVolume = value
            Me.OnPropertyChanged("PeriodVolume")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _PeriodVolume As PeriodVolume
    
    '''<summary>
    '''There are no comments for Property Period in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Period() As Period
        Get
            Return Me._Period
        End Get
        Set
            ' Assigning Period does not copy its PeriodTypeID or PeriodID into this object. The
            ' navigation value and the two key fields can therefore point at different periods.
            Me._Period = value
            Me.OnPropertyChanged("Period")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Period As Period
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same guard as in Period: with no handler attached, nothing is raised.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

'''<summary>
'''There are no comments for BinaryNode in the schema.
'''</summary>
<  _
 Global.System.Data.Services.Common.EntitySetAttribute("BinaryTree"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"TopCustomerID", "CustomerID"})>  _
Partial Public Class BinaryNode
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    '''<summary>
    '''Create a new BinaryNode object.
    '''</summary>
    '''<param name="topCustomerID">Initial value of the TopCustomerID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="parentID">Initial value of the ParentID property.</param>
    '''<param name="placement">Initial value of the Placement property.</param>
    '''<param name="level">Initial value of the Level property.</param>
    '''<param name="indentedSort">Initial value of the IndentedSort property.</param>
    '''<param name="childCount">Initial value of the ChildCount property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateBinaryNode(ByVal topCustomerID As Integer, ByVal customerID As Integer, ByVal parentID As Integer, ByVal placement As Integer, ByVal level As Integer, ByVal indentedSort As Integer, ByVal childCount As Integer) As BinaryNode
        ' The key has the same shape as UniLevelNode's, TopCustomerID plus CustomerID, but it
        ' belongs to the BinaryTree set. A BinaryNode and a UniLevelNode with equal IDs are
        ' therefore separate entities. ParentID takes the place that SponsorID has in
        ' UniLevelNode. Customer stays Nothing after creation.
        Dim binaryNode As BinaryNode = New BinaryNode()
        binaryNode.TopCustomerID = topCustomerID
        binaryNode.CustomerID = customerID
        binaryNode.ParentID = parentID
        binaryNode.Placement = placement
        binaryNode.Level = level
        binaryNode.IndentedSort = indentedSort
        binaryNode.ChildCount = childCount
        Return binaryNode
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
            Me._TopCustomerID = value
            Me.OnPropertyChanged("TopCustomerID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _TopCustomerID As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Integer
    
    '''<summary>
    '''There are no comments for Property ParentID in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ParentID() As Integer
        Get
            Return Me._ParentID
        End Get
        Set
            ' ParentID is an ordinary integer, not part of the key. It is not checked against any
            ' other node's CustomerID, so it can name a node the client does not hold.
            Me._ParentID = value
            Me.OnPropertyChanged("ParentID")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ParentID As Integer
    
    '''<summary>
    '''There are no comments for Property Placement in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Placement() As Integer
        Get
            Return Me._Placement
        End Get
        Set
            ' Placement is stored as given with no range check. Nothing here prevents two nodes
            ' with the same ParentID from holding the same Placement.
            Me._Placement = value
            Me.OnPropertyChanged("Placement")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Placement As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Level As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _IndentedSort As Integer
    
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ChildCount As Integer
    
    '''<summary>
    '''There are no comments for Property Customer in the schema.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Customer() As Customer
        Get
            Return Me._Customer
        End Get
        Set
            ' Customer and CustomerID are independent. Assigning Customer leaves CustomerID, and
            ' with it the key, unchanged.
            Me._Customer = value
            Me.OnPropertyChanged("Customer")
        End Set
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Customer As Customer
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' Same guard as in Period: with no handler attached, nothing is raised. Handlers run
        ' synchronously before the setter returns.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class

End Namespace
