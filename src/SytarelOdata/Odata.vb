' Defines two client-side entity classes for an OData data service. One is a commission detail
' identified by a run number and a detail number. The other is a customer extended group that
' holds a description and thirty field-name strings. Each class keeps its values in private
' backing fields and exposes them through public properties. Every setter stores the new value and
' then calls OnPropertyChanged with the property's name as a string, which raises the
' INotifyPropertyChanged event so listeners learn of the change after it has happened. The class
' attributes name the entity set and the key properties the client uses to address an instance,
' and a shared Create function on each class builds a new instance through those same setters.
Imports System.Data.Services.Common
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace SytarelOdata
    ''' <summary>
    ''' There are no comments for UpdateIXVARA.SytarelOdata.CommissionDetail in the schema.
    ''' </summary>
    <EntitySetAttribute("CommissionDetails"), DataServiceKey("CommissionRunID", "CommissionDetailID")>
    Public Partial Class CommissionDetail
        Implements INotifyPropertyChanged

        #Region "Primitive Properties"

            ''' <summary>
            ''' Holds the first half of the composite key. DataServiceKey on the class names the
            ''' CommissionRunID and CommissionDetailID properties, so an entity is identified by the
            ''' pair: run 7 with detail 1 and run 8 with detail 1 are two distinct entities.
            ''' Renaming either property means changing the attribute string as well.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CommissionRunID As Integer
            ''' <summary>
            ''' Holds the second half of the key. Only the pair with _CommissionRunID has to be
            ''' unique, so the same detail number may appear once in every run.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CommissionDetailID As Integer
            ''' <summary>
            ''' Starts at 0, the Integer default, until it is assigned. Nothing in this class checks
            ''' that the number refers to an existing customer.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CustomerID As Integer
            ''' <summary>
            ''' Stored apart from the Bonus navigation reference. Assigning one never updates the
            ''' other, so code that changes the bonus must set both to keep them in step.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _BonusID As Integer
            ''' <summary>
            ''' Stored apart from the FromCustomer navigation reference in the same way as the bonus
            ''' pair. A detail can therefore carry an ID that disagrees with the attached customer
            ''' object if only one of them is set.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _FromCustomerID As Integer
            ''' <summary>
            ''' Plain integer with no related navigation property in this class. It stays 0 unless
            ''' the caller or the factory assigns it.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _OrderID As Integer
            ''' <summary>
            ''' The three Decimal values are stored exactly as given. No code here derives
            ''' CommissionAmount from SourceAmount and Percentage, so whoever sets one is
            ''' responsible for keeping the others consistent.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _SourceAmount As Decimal
            ''' <summary>
            ''' Nothing here fixes the scale of this value, so it is kept as supplied with no
            ''' rounding or range check.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Percentage As Decimal
            ''' <summary>
            ''' Decimal keeps the amount in base ten, so a value such as 12.35 is stored exactly
            ''' rather than approximated as it would be in a binary floating type.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CommissionAmount As Decimal
            ''' <summary>
            ''' Level and PaidLevel are independent integers. No check ties one to the other or
            ''' limits either to a range, and both default to 0.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Level As Integer
            ''' <summary>
            ''' Last primitive field. Any new column needs a field here, a property with its own
            ''' OnPropertyChanged name string, and, if it is required, a new factory parameter.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _PaidLevel As Integer

        #End Region
        #Region "Complex Properties"



        #End Region
        #Region "Navigation Properties"

        #End Region

        #Region "Factory Method"

            ''' <summary>
            ''' Create a new CommissionDetail object.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Shared Function CreateCommissionDetail(commissionRunID As Integer, commissionDetailID As Integer, customerID As Integer, bonusID As Integer, fromCustomerID As Integer, orderID As Integer, sourceAmount As Decimal, percentage As Decimal, commissionAmount As Decimal, level As Integer, paidLevel As Integer) As CommissionDetail
                ' Builds the object with the parameterless constructor and then assigns every
                ' value through the property setters rather than the fields, so each assignment
                ' raises PropertyChanged. No handler can be attached to a brand-new object yet,
                ' and RaiseEvent with no subscribers does nothing, so these events go unobserved.
                Dim detail As New CommissionDetail()
                ' The order of these assignments has no effect, because no setter reads or changes
                ' any other property. The two key parts are set first only by position.
                detail.CommissionRunID = commissionRunID
                detail.CommissionDetailID = commissionDetailID
                detail.CustomerID = customerID
                detail.BonusID = bonusID
                detail.FromCustomerID = fromCustomerID
                detail.OrderID = orderID
                ' Amounts are copied in as passed, so a call with sourceAmount 100, percentage 5
                ' and commissionAmount 3 produces exactly those three values, even though they may
                ' not agree with one another.
                detail.SourceAmount = sourceAmount
                detail.Percentage = percentage
                detail.CommissionAmount = commissionAmount
                detail.Level = level
                detail.PaidLevel = paidLevel
                ' The four navigation references are still Nothing at this point, and the caller
                ' must attach related entities separately if they are needed.
                Return detail
            End Function

        #End Region

        #Region "Primitive Properties"


            ''' <summary>
            ''' There are no comments for CommissionRunID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CommissionRunID() As Integer
                Get
                     ' Returns the value held in this instance. Reading it never contacts the
                     ' service, so the result is whatever was last assigned or loaded, or 0 if
                     ' nothing was.
                     Return _CommissionRunID
                End Get
                Set(value As Integer)
                     ' The store comes before the event so that a handler which reads
                     ' CommissionRunID inside its callback already sees the new value.
                     _CommissionRunID = value
                     ' Raised on every assignment, even when the new value equals the old one, so
                     ' listeners may receive repeated notifications for a value that did not
                     ' change.
                     OnPropertyChanged("CommissionRunID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for CommissionDetailID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CommissionDetailID() As Integer
                Get
                     Return _CommissionDetailID
                End Get
                Set(value As Integer)
                     _CommissionDetailID = value
                     ' The string must match the property name exactly. Listeners match on
                     ' e.PropertyName, so a misspelled literal would leave them believing this
                     ' property never changes.
                     OnPropertyChanged("CommissionDetailID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for CustomerID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CustomerID() As Integer
                Get
                     Return _CustomerID
                End Get
                Set(value As Integer)
                     _CustomerID = value
                     ' Each setter passes only the property name. Handlers that need the value
                     ' must read it from the sender, because the event arguments carry no old or
                     ' new value.
                     OnPropertyChanged("CustomerID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for BonusID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property BonusID() As Integer
                Get
                     Return _BonusID
                End Get
                Set(value As Integer)
                     _BonusID = value
                     ' Changing BonusID here leaves the Bonus reference untouched, so both can
                     ' point at different bonuses until one is corrected.
                     OnPropertyChanged("BonusID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for FromCustomerID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property FromCustomerID() As Integer
                Get
                     Return _FromCustomerID
                End Get
                Set(value As Integer)
                     _FromCustomerID = value
                     ' As with the bonus pair, this notifies only FromCustomerID and raises no
                     ' event for FromCustomer.
                     OnPropertyChanged("FromCustomerID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for OrderID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property OrderID() As Integer
                Get
                     Return _OrderID
                End Get
                Set(value As Integer)
                     _OrderID = value
                     ' No validation runs before the event, so a negative or zero order number is
                     ' stored and announced like any other.
                     OnPropertyChanged("OrderID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for SourceAmount in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property SourceAmount() As Decimal
                Get
                     Return _SourceAmount
                End Get
                Set(value As Decimal)
                     _SourceAmount = value
                     ' Setting SourceAmount does not recompute or notify CommissionAmount, so a
                     ' view bound to both will show the old commission until that property is set
                     ' too.
                     OnPropertyChanged("SourceAmount")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Percentage in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Percentage() As Decimal
                Get
                     Return _Percentage
                End Get
                Set(value As Decimal)
                     _Percentage = value
                     ' Any Decimal is accepted, including negative values and values above 100,
                     ' because nothing here limits the range.
                     OnPropertyChanged("Percentage")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for CommissionAmount in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CommissionAmount() As Decimal
                Get
                     Return _CommissionAmount
                End Get
                Set(value As Decimal)
                     _CommissionAmount = value
                     ' Raises a notification for CommissionAmount alone and leaves the two inputs
                     ' it may relate to unchanged.
                     OnPropertyChanged("CommissionAmount")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Level in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Level() As Integer
                Get
                     Return _Level
                End Get
                Set(value As Integer)
                     _Level = value
                     ' Level has no tie to PaidLevel, and setting one never notifies the other.
                     OnPropertyChanged("Level")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for PaidLevel in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property PaidLevel() As Integer
                Get
                     Return _PaidLevel
                End Get
                Set(value As Integer)
                     _PaidLevel = value
                     ' Final primitive setter. It follows the same store-then-notify order as all
                     ' the others.
                     OnPropertyChanged("PaidLevel")
                End Set
            End Property

        #End Region
        #Region "Complex Properties"



        #End Region
        #Region "Navigation Properties"

            ''' <summary>
            ''' There are no comments for FromCustomer in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property FromCustomer() As Customer
                Get
                     ' Returns the cached reference, which stays Nothing until code assigns it.
                     ' The getter never loads the customer from the service on demand.
                     Return _FromCustomer
                End Get
                Set(value As Customer)
                     ' Replaces only the object reference. FromCustomerID keeps its previous
                     ' number, so reading both after this assignment can give mismatched results.
                     _FromCustomer = value
                     OnPropertyChanged("FromCustomer")
                End Set
            End Property
            ''' <summary>
            ''' The backing field sits after its property here. Declaration order within a VB class
            ''' has no effect on behaviour.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _FromCustomer As Customer

            ''' <summary>
            ''' There are no comments for Commission in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Commission() As Commission
                Get
                     ' Returns whatever Commission object was last attached, or Nothing if none
                     ' has been.
                     Return _Commission
                End Get
                Set(value As Commission)
                     ' No ID field in this class pairs with this reference, so assigning it
                     ' changes no other stored value.
                     _Commission = value
                     OnPropertyChanged("Commission")
                End Set
            End Property
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Commission As Commission

            ''' <summary>
            ''' There are no comments for Bonus in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Bonus() As CommissionBonus
                Get
                     ' Returns the attached bonus object, which is typed CommissionBonus even
                     ' though the property is named Bonus.
                     Return _Bonus
                End Get
                Set(value As CommissionBonus)
                     ' BonusID is not updated here, so callers that attach a different bonus must
                     ' also set BonusID if the number matters.
                     _Bonus = value
                     OnPropertyChanged("Bonus")
                End Set
            End Property
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Bonus As CommissionBonus

            ''' <summary>
            ''' There are no comments for CommissionRun in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CommissionRun() As CommissionRun
                Get
                     ' Returns the attached run object, independent of the CommissionRunID key
                     ' value.
                     Return _CommissionRun
                End Get
                Set(value As CommissionRun)
                     ' Attaching a different run does not change CommissionRunID. The entity's
                     ' key, and so its identity, stays the same after this assignment.
                     _CommissionRun = value
                     OnPropertyChanged("CommissionRun")
                End Set
            End Property
            ''' <summary>
            ''' Last navigation backing field. Each reference field defaults to Nothing.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CommissionRun As CommissionRun

        #End Region
        #Region "INotifyPropertyChanged Members"

        ''' <summary>
        ''' Declared with an explicit parameter list and bound to the interface member through
        ''' Implements, so handlers added through either the class or an INotifyPropertyChanged
        ''' reference receive the same event.
        ''' </summary>
        Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable so that a derived class can intercept every notification. An override that
        ''' does not call the base method stops the event for all properties at once.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged([property] As String)
            ' Creates new event arguments for each call and passes Me as sender, so one handler
            ' attached to several details can tell them apart by sender.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

        #End Region
    End Class

    ''' <summary>
    ''' There are no comments for UpdateIXVARA.SytarelOdata.CustomerExtendedGroup in the schema.
    ''' </summary>
    <EntitySetAttribute("CustomerExtendedGroups"), DataServiceKey("CustomerExtendedGroupID")>
    Partial Public Class CustomerExtendedGroup
        Implements INotifyPropertyChanged

        #Region "Primitive Properties"

            ''' <summary>
            ''' The only key named by DataServiceKey for this class, so two groups with the same
            ''' number are treated as the same entity.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CustomerExtendedGroupID As Integer
            ''' <summary>
            ''' Reference type, so it is Nothing, not an empty string, until assigned. Callers
            ''' should allow for Nothing when reading it.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _CustomerExtendedGroupDescription As String
            ''' <summary>
            ''' Field1Name through Field30Name are thirty independent string slots. Nothing here
            ''' enforces uniqueness, length or a required value on any of them.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field1Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field2Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field3Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field4Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field5Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field6Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field7Name As String
            ''' <summary>
            ''' Each slot has its own field and its own property, so a change to one slot never
            ''' touches or notifies another.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field8Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field9Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field10Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field11Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field12Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field13Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field14Name As String
            ''' <summary>
            ''' Like every slot, this one stays Nothing after the factory runs unless a value is
            ''' assigned later.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field15Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field16Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field17Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field18Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field19Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field20Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field21Name As String
            ''' <summary>
            ''' The slots are separate members and cannot be reached by an index number. Code that
            ''' loops over them must name each property or use reflection.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field22Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field23Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field24Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field25Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field26Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field27Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field28Name As String
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field29Name As String
            ''' <summary>
            ''' Last of the thirty slots. Adding another would need a new field, a new property and
            ''' a matching OnPropertyChanged name string.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Private _Field30Name As String

        #End Region
        #Region "Factory Method"

            ''' <summary>
            ''' Create a new CustomerExtendedGroup object.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Shared Function CreateCustomerExtendedGroup(customerExtendedGroupID As Integer) As CustomerExtendedGroup
                ' Only the key is set here. For example, CreateCustomerExtendedGroup(5) returns a
                ' group whose ID is 5, while the description and all thirty field names are still
                ' Nothing.
                Dim extendedGroup As New CustomerExtendedGroup()
                ' Goes through the property setter and so raises PropertyChanged, but a new
                ' instance has no handlers yet and the event reaches no one.
                extendedGroup.CustomerExtendedGroupID = customerExtendedGroupID
                Return extendedGroup
            End Function

        #End Region
        #Region "Primitive Properties"


            ''' <summary>
            ''' There are no comments for CustomerExtendedGroupID in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CustomerExtendedGroupID() As Integer
                Get
                    ' Returns the stored key without contacting the service.
                    Return _CustomerExtendedGroupID
                End Get
                Set(value As Integer)
                    ' Changing the key on an existing instance changes which entity it stands for,
                    ' because the key names only this property.
                    _CustomerExtendedGroupID = value
                    OnPropertyChanged("CustomerExtendedGroupID")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for CustomerExtendedGroupDescription in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property CustomerExtendedGroupDescription() As String
                Get
                    ' May return Nothing when the group was made by the factory and never given a
                    ' description.
                    Return _CustomerExtendedGroupDescription
                End Get
                Set(value As String)
                    ' Stores Nothing or an empty string exactly as given, with no trimming or
                    ' normalising.
                    _CustomerExtendedGroupDescription = value
                    OnPropertyChanged("CustomerExtendedGroupDescription")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field1Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field1Name() As String
                Get
                    Return _Field1Name
                End Get
                Set(value As String)
                    _Field1Name = value
                    ' Notifies with the literal "Field1Name", which listeners compare against the
                    ' property they display, so the literal must stay equal to the property name.
                    OnPropertyChanged("Field1Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field2Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field2Name() As String
                Get
                    Return _Field2Name
                End Get
                Set(value As String)
                    _Field2Name = value
                    OnPropertyChanged("Field2Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field3Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field3Name() As String
                Get
                    Return _Field3Name
                End Get
                Set(value As String)
                    _Field3Name = value
                    OnPropertyChanged("Field3Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field4Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field4Name() As String
                Get
                    Return _Field4Name
                End Get
                Set(value As String)
                    _Field4Name = value
                    ' Assigning the same string again still raises the event, because no
                    ' comparison with the old value is made.
                    OnPropertyChanged("Field4Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field5Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field5Name() As String
                Get
                    Return _Field5Name
                End Get
                Set(value As String)
                    _Field5Name = value
                    OnPropertyChanged("Field5Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field6Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field6Name() As String
                Get
                    Return _Field6Name
                End Get
                Set(value As String)
                    _Field6Name = value
                    OnPropertyChanged("Field6Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field7Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field7Name() As String
                Get
                    Return _Field7Name
                End Get
                Set(value As String)
                    _Field7Name = value
                    ' Stores the reference as passed. Strings are immutable, so later changes
                    ' elsewhere cannot alter the stored value.
                    OnPropertyChanged("Field7Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field8Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field8Name() As String
                Get
                    Return _Field8Name
                End Get
                Set(value As String)
                    _Field8Name = value
                    OnPropertyChanged("Field8Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field9Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field9Name() As String
                Get
                    Return _Field9Name
                End Get
                Set(value As String)
                    _Field9Name = value
                    OnPropertyChanged("Field9Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field10Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field10Name() As String
                Get
                    Return _Field10Name
                End Get
                Set(value As String)
                    _Field10Name = value
                    OnPropertyChanged("Field10Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field11Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field11Name() As String
                Get
                    Return _Field11Name
                End Get
                Set(value As String)
                    _Field11Name = value
                    ' Follows the same store-then-notify order, so a handler reading Field11Name
                    ' sees the new text.
                    OnPropertyChanged("Field11Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field12Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field12Name() As String
                Get
                    Return _Field12Name
                End Get
                Set(value As String)
                    _Field12Name = value
                    OnPropertyChanged("Field12Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field13Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field13Name() As String
                Get
                    Return _Field13Name
                End Get
                Set(value As String)
                    _Field13Name = value
                    OnPropertyChanged("Field13Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field14Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field14Name() As String
                Get
                    Return _Field14Name
                End Get
                Set(value As String)
                    _Field14Name = value
                    OnPropertyChanged("Field14Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field15Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field15Name() As String
                Get
                    Return _Field15Name
                End Get
                Set(value As String)
                    _Field15Name = value
                    ' Only this slot's name is reported, and other slots are neither read nor
                    ' notified.
                    OnPropertyChanged("Field15Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field16Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field16Name() As String
                Get
                    Return _Field16Name
                End Get
                Set(value As String)
                    _Field16Name = value
                    OnPropertyChanged("Field16Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field17Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field17Name() As String
                Get
                    Return _Field17Name
                End Get
                Set(value As String)
                    _Field17Name = value
                    OnPropertyChanged("Field17Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field18Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field18Name() As String
                Get
                    Return _Field18Name
                End Get
                Set(value As String)
                    _Field18Name = value
                    OnPropertyChanged("Field18Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field19Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field19Name() As String
                Get
                    Return _Field19Name
                End Get
                Set(value As String)
                    _Field19Name = value
                    ' Accepts Nothing, which clears the slot back to its state after the factory.
                    OnPropertyChanged("Field19Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field20Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field20Name() As String
                Get
                    Return _Field20Name
                End Get
                Set(value As String)
                    _Field20Name = value
                    OnPropertyChanged("Field20Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field21Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field21Name() As String
                Get
                    Return _Field21Name
                End Get
                Set(value As String)
                    _Field21Name = value
                    OnPropertyChanged("Field21Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field22Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field22Name() As String
                Get
                    Return _Field22Name
                End Get
                Set(value As String)
                    _Field22Name = value
                    OnPropertyChanged("Field22Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field23Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field23Name() As String
                Get
                    Return _Field23Name
                End Get
                Set(value As String)
                    _Field23Name = value
                    ' Each setter raises a separate event, so assigning all thirty slots produces
                    ' thirty notifications.
                    OnPropertyChanged("Field23Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field24Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field24Name() As String
                Get
                    Return _Field24Name
                End Get
                Set(value As String)
                    _Field24Name = value
                    OnPropertyChanged("Field24Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field25Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field25Name() As String
                Get
                    Return _Field25Name
                End Get
                Set(value As String)
                    _Field25Name = value
                    OnPropertyChanged("Field25Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field26Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field26Name() As String
                Get
                    Return _Field26Name
                End Get
                Set(value As String)
                    _Field26Name = value
                    OnPropertyChanged("Field26Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field27Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field27Name() As String
                Get
                    Return _Field27Name
                End Get
                Set(value As String)
                    _Field27Name = value
                    ' No length limit is applied here, so long strings are stored and announced
                    ' unchanged.
                    OnPropertyChanged("Field27Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field28Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field28Name() As String
                Get
                    Return _Field28Name
                End Get
                Set(value As String)
                    _Field28Name = value
                    OnPropertyChanged("Field28Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field29Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field29Name() As String
                Get
                    Return _Field29Name
                End Get
                Set(value As String)
                    _Field29Name = value
                    OnPropertyChanged("Field29Name")
                End Set
            End Property


            ''' <summary>
            ''' There are no comments for Field30Name in the schema.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
            Public Property Field30Name() As String
                Get
                    Return _Field30Name
                End Get
                Set(value As String)
                    _Field30Name = value
                    ' Last slot setter. Its event name must match Field30Name like all the others.
                    OnPropertyChanged("Field30Name")
                End Set
            End Property

        #End Region
        #Region "Complex Properties"



        #End Region
        #Region "Navigation Properties"

        #End Region
        #Region "INotifyPropertyChanged Members"

        ''' <summary>
        ''' Each class declares its own event, so a handler attached to a CustomerExtendedGroup
        ''' receives nothing from CommissionDetail objects, and the reverse holds too.
        ''' </summary>
        Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable as in the other class. An override that skips the base call silences every
        ''' property of the group.
        ''' </summary>
        <GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged([property] As String)
            ' Passes only the property name in the arguments, so handlers read the current value
            ' back from the sender.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

        #End Region
    End Class
End Namespace
