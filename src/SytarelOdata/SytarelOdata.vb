' Defines client-side entity types for an OData service: ranks, customer types, price types,
' customer statuses, social networks, and the link rows between customers and social networks.
' Each class names its entity set and key properties through attributes. A data service client
' uses these to map an instance to a resource address such as Ranks(3). Every property setter
' stores the value in a private field and then calls the class's OnPropertyChanged, which raises
' INotifyPropertyChanged.PropertyChanged with the property name. That event is how a binding
' collection learns an entity changed. The shared Create functions build an instance and set the
' required values through those same setters.
Option Strict On

Imports System.ComponentModel
Imports System.Data.Services.Common

Namespace SytarelOdata

    ''' <summary>
    ''' There are no comments for Rank in the schema.
    ''' </summary>
    <EntitySet("Ranks"),
     Global.System.Data.Services.Common.DataServiceKeyAttribute("RankID")>
    Public Class Rank
        Inherits Object
        Implements INotifyPropertyChanged

#Region "Factory Method"

        '''<summary>
        '''Create a new Rank object.
        '''</summary>
        '''<param name="rankID">Initial value of the RankID property.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateRank(ByVal rankID As Int32) As Rank
            ' New Rank starts with RankID at 0 and RankDescription at Nothing. The factory then
            ' assigns the key through the property, so the same change path runs as for any later
            ' edit.
            Dim rank As Rank = New Rank
            ' Setting through the property raises PropertyChanged, but no handler can be attached
            ' to a brand-new object yet. VB's RaiseEvent does nothing when there are no handlers,
            ' so this cannot fail on an empty event.
            rank.RankID = rankID
            Return rank
        End Function

#End Region 

        ''' <summary>
        ''' Backing field for the key. Inside this class it is written nowhere but the RankID
        ''' setter, so every change to it produces a notification.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RankID As Int32
        ''' <summary>
        ''' Holds Nothing until a description is assigned. The setter accepts Nothing or an empty
        ''' string without any check.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _RankDescription As String

#Region "Primitive Properties"

        ''' <summary>
        ''' RankID is the property named in DataServiceKeyAttribute, so its value is what places
        ''' this object within the Ranks set on the service.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property RankID() As Int32
            Get
                Return Me._RankID
            End Get
            Set(ByVal value As Int32)
                ' The field is written before the notification, so a handler that reads RankID
                ' inside the event already sees the new value.
                Me._RankID = value
                ' The string must match the property name exactly. Listeners use it to tell which
                ' property changed, and a misspelt name would report a change to a property that
                ' does not exist.
                Me.OnPropertyChanged("RankID")
            End Set
        End Property

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property RankDescription() As String
            Get
                Return Me._RankDescription
            End Get
            Set(ByVal value As String)
                Me._RankDescription = value
                ' No comparison with the old value is made first. Assigning the same description
                ' twice therefore raises two notifications.
                Me.OnPropertyChanged("RankDescription")
            End Set
        End Property

#End Region 

        ''' <summary>
        ''' Declared with the sender and PropertyChangedEventArgs signature so it can implement the
        ''' interface event. Handlers receive this Rank as sender.
        ''' </summary>
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

#Region "Property OnChanged Methods"

        ''' <summary>
        ''' Every setter in Rank funnels through this method, so an override in a subclass is the
        ''' single place to intercept or extend change notification.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' If a subclass override does not call this base method, that instance raises no
            ' PropertyChanged at all and bound listeners stop seeing edits.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

#End Region 

    End Class

    ''' <summary>
    ''' There are no comments for CustomerType in the schema.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("CustomerTypes"), _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CustomerTypeID")> _
    Public Class CustomerType
        Inherits Object
        Implements INotifyPropertyChanged

#Region "Factory Method"

        '''<summary>
        '''Create a new CustomerType object.
        '''</summary>
        '''<param name="customerTypeID">Initial value of the CustomerTypeID property.</param>
        '''<param name="priceTypeID">Initial value of the PriceTypeID property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCustomerType(ByVal customerTypeID As Int32, ByVal priceTypeID As Int32) As CustomerType
            ' Both IDs are required inputs here. CustomerTypeDescription and the PriceType
            ' reference stay Nothing, so a new object carries the PriceTypeID number without the
            ' related PriceType object.
            Dim customerType As CustomerType = New CustomerType
            customerType.CustomerTypeID = customerTypeID
            ' The order of these two assignments only decides the order of the two PropertyChanged
            ' events, and no handler can be attached to the new object yet.
            customerType.PriceTypeID = priceTypeID
            Return customerType
        End Function

#End Region 

        ''' <summary>
        ''' Key field named in DataServiceKeyAttribute. It is 0 until set by the factory or the
        ''' property.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerTypeID As Int32
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerTypeDescription As String
        ''' <summary>
        ''' Numeric link to a PriceType, stored separately from _PriceType. Neither field is updated
        ''' when the other changes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PriceTypeID As Int32
        ''' <summary>
        ''' Reference to a related PriceType object. It is Nothing until assigned, which is the case
        ''' right after CreateCustomerType.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PriceType As PriceType

#Region "Primitive Properties"

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerTypeID() As Int32
            Get
                Return Me._CustomerTypeID
            End Get
            Set(ByVal value As Int32)
                Me._CustomerTypeID = value
                Me.OnPropertyChanged("CustomerTypeID")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerTypeDescription() As String
            Get
                Return Me._CustomerTypeDescription
            End Get
            Set(ByVal value As String)
                Me._CustomerTypeDescription = value
                Me.OnPropertyChanged("CustomerTypeDescription")
            End Set
        End Property

        ''' <summary>
        ''' Changing the ID leaves the PriceType reference untouched. For example, if PriceType
        ''' holds an object whose PriceTypeID is 2, setting PriceTypeID to 5 still leaves PriceType
        ''' pointing at that object with 2.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PriceTypeID() As Int32
            Get
                Return Me._PriceTypeID
            End Get
            Set(ByVal value As Int32)
                Me._PriceTypeID = value
                Me.OnPropertyChanged("PriceTypeID")
            End Set
        End Property

        ''' <summary>
        ''' Assigning a PriceType object does not copy its PriceTypeID into this entity's
        ''' PriceTypeID. Both must be set when they are meant to agree.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PriceType() As PriceType
            Get
                Return Me._PriceType
            End Get
            Set(ByVal value As PriceType)
                Me._PriceType = value
                Me.OnPropertyChanged("PriceType")
            End Set
        End Property

#End Region 

        ''' <summary>
        ''' Same event contract as the other entities: sender is this CustomerType, and the argument
        ''' carries the changed property's name.
        ''' </summary>
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.PropertyChangedEventArgs) Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Property OnChanged Methods"

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Raises for both value properties and the PriceType reference. A listener therefore
            ' sees the link change under the name "PriceType", separate from "PriceTypeID".
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

#End Region 

    End Class

    ''' <summary>
    ''' There are no comments for PriceType in the schema.
    ''' </summary>
    <EntitySet("PriceTypes"),
     Global.System.Data.Services.Common.DataServiceKeyAttribute("PriceTypeID")>
    Public Class PriceType
        Inherits Object
        Implements INotifyPropertyChanged

#Region "Factory Method"

        '''<summary>
        '''Create a new PriceType object.
        '''</summary>
        '''<param name="priceTypeID">Initial value of the PriceTypeID property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreatePriceType(ByVal priceTypeID As Int32) As PriceType
            ' PriceTypeDescription is left as Nothing. Only the key is required to build an
            ' addressable PriceType.
            Dim priceType As PriceType = New PriceType
            priceType.PriceTypeID = priceTypeID
            Return priceType
        End Function

#End Region 

        ''' <summary>
        ''' Key field for the PriceTypes set. Its value is what CustomerType.PriceTypeID is meant to
        ''' hold when the two refer to each other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PriceTypeID As Int32
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _PriceTypeDescription As String

#Region "Primitive Properties"

        ''' <summary>
        ''' Editing the key through this setter raises PropertyChanged like any other property, so
        ''' tracking code sees key changes too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PriceTypeID() As Int32
            Get
                Return Me._PriceTypeID
            End Get
            Set(ByVal value As Int32)
                Me._PriceTypeID = value
                Me.OnPropertyChanged("PriceTypeID")
            End Set
        End Property

        ''' <summary>
        ''' Accepts any string, including Nothing. No length or content rule is applied here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property PriceTypeDescription() As String
            Get
                Return Me._PriceTypeDescription
            End Get
            Set(ByVal value As String)
                Me._PriceTypeDescription = value
                Me.OnPropertyChanged("PriceTypeDescription")
            End Set
        End Property

#End Region 

        ''' <summary>
        ''' Handlers receive this PriceType as sender and the property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.PropertyChangedEventArgs) Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Property OnChanged Methods"

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The one raise point for PriceType. Both setters and the factory reach it through
            ' OnPropertyChanged.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

#End Region 

    End Class

    ''' <summary>
    ''' There are no comments for CustomerStatus in the schema.
    ''' </summary>
    <EntitySet("CustomerStatuses"),
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CustomerStatusID")> _
    Public Class CustomerStatus
        Inherits Object
        Implements INotifyPropertyChanged

#Region "Factory Method"

        '''<summary>
        '''Create a new CustomerStatus object.
        '''</summary>
        '''<param name="customerStatusID">Initial value of the CustomerStatusID property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCustomerStatus(ByVal customerStatusID As Int32) As CustomerStatus
            ' Builds the status with only its key. CustomerStatusDescription remains Nothing until
            ' assigned.
            Dim customerStatus As CustomerStatus = New CustomerStatus
            customerStatus.CustomerStatusID = customerStatusID
            Return customerStatus
        End Function

#End Region 

        ''' <summary>
        ''' Key field named in DataServiceKeyAttribute for the CustomerStatuses set. It is 0 on an
        ''' object made with New rather than the factory.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerStatusID As Int32
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerStatusDescription As String

#Region "Primitive Properties"

        ''' <summary>
        ''' The setter writes first and notifies second, matching the other entities, so handlers
        ''' read the updated key.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerStatusID() As Int32
            Get
                Return Me._CustomerStatusID
            End Get
            Set(ByVal value As Int32)
                Me._CustomerStatusID = value
                Me.OnPropertyChanged("CustomerStatusID")
            End Set
        End Property

        ''' <summary>
        ''' No equality check precedes the notification. Repeated assignment of the same text raises
        ''' the event each time.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerStatusDescription() As String
            Get
                Return Me._CustomerStatusDescription
            End Get
            Set(ByVal value As String)
                Me._CustomerStatusDescription = value
                Me.OnPropertyChanged("CustomerStatusDescription")
            End Set
        End Property

#End Region 

        ''' <summary>
        ''' Implements the interface event with an explicit signature. The sender is this
        ''' CustomerStatus.
        ''' </summary>
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.PropertyChangedEventArgs) Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Property OnChanged Methods"

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' A new PropertyChangedEventArgs is created per change, carrying the name passed by
            ' the setter.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

#End Region 

    End Class

    ''' <summary>
    ''' There are no comments for CustomerSocialNetwork in the schema.
    ''' </summary>
    <EntitySet("CustomerSocialNetworks"),
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CustomerID", "SocialNetworkID")>
    Public Class CustomerSocialNetwork
        Inherits Object
        Implements INotifyPropertyChanged

#Region "Factory Method"

        '''<summary>
        '''Create a new CustomerSocialNetwork object.
        '''</summary>
        '''<param name="customerID">Initial value of the CustomerID property.</param>
        '''<param name="socialNetworkID">Initial value of the SocialNetworkID property.</param>
        '''<param name="modifiedDate">Initial value of the ModifiedDate property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateCustomerSocialNetwork(ByVal customerID As Int32, ByVal socialNetworkID As Int32, ByVal modifiedDate As Date) As CustomerSocialNetwork
            ' All three required values are set here. Url, Customer and SocialNetwork stay
            ' Nothing.
            Dim customerSocialNetwork As CustomerSocialNetwork = New CustomerSocialNetwork
            customerSocialNetwork.CustomerID = customerID
            customerSocialNetwork.SocialNetworkID = socialNetworkID
            ' ModifiedDate is a non-nullable Date. Without this call or an explicit set, it holds
            ' Date's default value, Date.MinValue.
            customerSocialNetwork.ModifiedDate = modifiedDate
            Return customerSocialNetwork
        End Function

#End Region 

        ''' <summary>
        ''' First half of the two-part key. Neither _CustomerID nor _SocialNetworkID alone
        ''' identifies a row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerID As Int32
        ''' <summary>
        ''' Second half of the composite key listed in DataServiceKeyAttribute after CustomerID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SocialNetworkID As Int32
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Url As String
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ModifiedDate As Date
        ''' <summary>
        ''' Reference to the related customer object. It is Nothing until assigned and is not
        ''' derived from _CustomerID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Customer As Customer
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SocialNetwork As SocialNetwork

#Region "Primitive Properties"

        ''' <summary>
        ''' With CustomerID 7 and SocialNetworkID 2, the entity is addressed by both values, as
        ''' CustomerSocialNetworks(CustomerID=7,SocialNetworkID=2).
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerID() As Int32
            Get
                Return Me._CustomerID
            End Get
            Set(ByVal value As Int32)
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SocialNetworkID() As Int32
            Get
                Return Me._SocialNetworkID
            End Get
            Set(ByVal value As Int32)
                Me._SocialNetworkID = value
                Me.OnPropertyChanged("SocialNetworkID")
            End Set
        End Property

        ''' <summary>
        ''' Stored exactly as given, with no format check. Nothing is allowed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Url() As String
            Get
                Return Me._Url
            End Get
            Set(ByVal value As String)
                Me._Url = value
                Me.OnPropertyChanged("Url")
            End Set
        End Property

        ''' <summary>
        ''' Setting other properties does not update this value. Callers change ModifiedDate
        ''' themselves when they edit the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ModifiedDate() As Date
            Get
                Return Me._ModifiedDate
            End Get
            Set(ByVal value As Date)
                Me._ModifiedDate = value
                Me.OnPropertyChanged("ModifiedDate")
            End Set
        End Property

#End Region 

#Region "Navigation Properties"

        ''' <summary>
        ''' Assigning a customer object does not change CustomerID, and changing CustomerID does not
        ''' clear this reference.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Customer() As Customer
            Get
                Return Me._Customer
            End Get
            Set(ByVal value As Customer)
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property

        ''' <summary>
        ''' As with Customer, this reference and SocialNetworkID are set independently. Each change
        ''' raises its own notification under its own name.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SocialNetwork() As SocialNetwork
            Get
                Return Me._SocialNetwork
            End Get
            Set(ByVal value As SocialNetwork)
                Me._SocialNetwork = value
                Me.OnPropertyChanged("SocialNetwork")
            End Set
        End Property

#End Region 

        ''' <summary>
        ''' Handlers receive this CustomerSocialNetwork as sender. Navigation changes arrive through
        ''' the same event as value changes.
        ''' </summary>
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.PropertyChangedEventArgs) Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#Region "Property OnChanged Methods"

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' All six setters in this class reach this single raise point.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

#End Region 

    End Class

    ''' <summary>
    ''' There are no comments for SocialNetwork in the schema.
    ''' </summary>
    <EntitySet("SocialNetworks"),
     Global.System.Data.Services.Common.DataServiceKeyAttribute("SocialNetworkID")>
    Public Class SocialNetwork
        Inherits Object
        Implements INotifyPropertyChanged

#Region "Factory Method"

        '''<summary>
        '''Create a new SocialNetwork object.
        '''</summary>
        '''<param name="socialNetworkID">Initial value of the SocialNetworkID property.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateSocialNetwork(ByVal socialNetworkID As Int32) As SocialNetwork
            ' Only the key is required. SocialNetworkDescription stays Nothing.
            Dim socialNetwork As SocialNetwork = New SocialNetwork
            socialNetwork.SocialNetworkID = socialNetworkID
            Return socialNetwork
        End Function

#End Region 

        ''' <summary>
        ''' Key field for the SocialNetworks set. CustomerSocialNetwork.SocialNetworkID holds a
        ''' value of this key.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SocialNetworkID As Int32
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SocialNetworkDescription As String

#Region "Primitive Properties"

        ''' <summary>
        ''' Raises PropertyChanged on every assignment, including one that repeats the current key.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SocialNetworkID() As Int32
            Get
                Return Me._SocialNetworkID
            End Get
            Set(ByVal value As Int32)
                Me._SocialNetworkID = value
                Me.OnPropertyChanged("SocialNetworkID")
            End Set
        End Property

        ''' <summary>
        ''' No validation of the text. Nothing and empty strings are stored as given.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SocialNetworkDescription() As String
            Get
                Return Me._SocialNetworkDescription
            End Get
            Set(ByVal value As String)
                Me._SocialNetworkDescription = value
                Me.OnPropertyChanged("SocialNetworkDescription")
            End Set
        End Property

#End Region 

        ''' <summary>
        ''' Uses the imported short type names. The contract matches the fully qualified
        ''' declarations in the other classes.
        ''' </summary>
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

#Region "Property OnChanged Methods"

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Raised synchronously on the caller's thread. A handler that throws propagates out
            ' through the property setter that made the change.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

#End Region 

    End Class

End Namespace
