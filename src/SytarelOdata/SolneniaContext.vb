' Gives client code one context object for a remote data service built on DataServiceContext. It
' offers a cached root query for each entity set the service exposes and an AddTo method that
' queues a new object for insertion into that set. Two resolvers translate class names between the
' server's "Solnenia.Api.Models" namespace and the local namespace. The constructor installs those
' resolvers before any request can be made. Both resolvers depend on the Shared ROOTNAMESPACE
' prefix, which is computed once when the class is first touched. Entity set names are string
' literals, and each AddTo method repeats the literal used by the query property of the same set.
Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.Services.Client
Imports System.Linq
Imports System.Xml.Linq

Namespace SytarelOdata
''' <summary>
''' SolneniaContext is the unit of work for the service. It tracks every entity it reads and every
''' object handed to an AddTo method, and nothing is written to the service until SaveChanges (or
''' BeginSaveChanges) runs on this instance. DataServiceContext keeps mutable tracking state, so one
''' instance should not be used from several threads at once.
''' </summary>
Public Class SolneniaContext
    Inherits DataServiceContext
    
    ''' <summary>
    ''' ROOTNAMESPACE is everything before the last "SytarelOdata" in this class's runtime namespace,
    ''' trailing dot included. For "UpdateIXVARA.SytarelOdata", LastIndexOf gives 10 and Remove(10) leaves
    ''' "UpdateIXVARA.", so ROOTNAMESPACE + "SytarelOdata" rebuilds the full namespace. Because the prefix
    ''' is read from GetType at run time, a different project root namespace needs no edit here. The
    ''' literal segment "SytarelOdata" is different: it appears here and in both resolvers, and all
    ''' three must change together. If the namespace held no "SytarelOdata", LastIndexOf would return
    ''' -1, Remove(-1) would throw, and the type initializer would fail the first time the class is
    ''' used. The Shared field is computed once per AppDomain, before any instance exists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private Shared ROOTNAMESPACE As String = GetType(SolneniaContext).Namespace.Remove(GetType(SolneniaContext).Namespace.LastIndexOf("SytarelOdata"))
    
    '''<summary>
    '''Initialize a new SolneniaContext object.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub New(ByVal serviceRoot As System.Uri)
        ' The base constructor stores serviceRoot as the base address. Relative entity set names
        ' such as "Customers" or "Orders" are resolved against it when a query runs or SaveChanges
        ' sends an insert. Visual Basic requires this call to be the first statement, so the
        ' resolver hooks below can only be attached after it.
        MyBase.New(serviceRoot)
        ' Both resolvers are hooked up in the constructor so they are in place before the first
        ' query or AddObject call. The context calls ResolveName when it writes an entity type
        ' name into a request, and ResolveType when it reads a type name from a response. Without
        ' these hooks, the local names under ROOTNAMESPACE would go to the server unchanged, and
        ' the server's "Solnenia.Api.Models" names would not map back to the classes in this
        ' namespace.
        Me.ResolveName = AddressOf Me.ResolveNameFromType
        ' The two hooks are meant to be inverses. Order goes out as "Solnenia.Api.Models.Order"
        ' through ResolveNameFromType. That string comes back through ResolveTypeFromName as
        ' ROOTNAMESPACE + "SytarelOdata.Order", which is the same class again. Changing the
        ' namespace literal in only one of them breaks this round trip for every entity.
        Me.ResolveType = AddressOf Me.ResolveTypeFromName
    End Sub
    
    '''<summary>
    '''Since the namespace configured for this service reference
    '''in Visual Studio is different from the one indicated in the
    '''server schema, use type-mappers to map between the two.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Function ResolveTypeFromName(ByVal typeName As String) As System.Type
        ' DefaultResolveType replaces the server namespace prefix with the local one and looks for
        ' the resulting class, so "Solnenia.Api.Models.Order" becomes ROOTNAMESPACE +
        ' "SytarelOdata.Order". A name outside "Solnenia.Api.Models", or one with no class of that name
        ' here, comes back as Nothing.
        Dim resolvedType As System.Type = Me.DefaultResolveType(typeName, "Solnenia.Api.Models", (ROOTNAMESPACE + "SytarelOdata"))
        ' A non-Nothing result is a class in this assembly whose namespace is ROOTNAMESPACE +
        ' "SytarelOdata". It can also be a namespace below that one, because DefaultResolveType
        ' keeps any segments after "Solnenia.Api.Models".
        If (Not (resolvedType) Is Nothing) Then
            Return resolvedType
        End If
        ' Reached for a name outside "Solnenia.Api.Models", such as "Other.Models.Order". Also
        ' reached for a server type that has no class of the same name in this assembly.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Maps a server type name in fullNamespace to the class of the same name in
    ''' languageDependentNamespace in this assembly, or to Nothing.
    ''' </summary>
    Protected Function DefaultResolveType(ByVal typeName As String, ByVal fullNamespace As String, ByVal languageDependentNamespace As String) As System.Type
        ' The dot appended to fullNamespace stops a longer namespace such as
        ' "Solnenia.Api.ModelsArchive.Order" from matching. The Ordinal comparison is
        ' case-sensitive and ignores culture, so "solnenia.api.models.Order" does not match.
        ' typeName must not be Nothing, since StartsWith is called on it.
        If typeName.StartsWith(fullNamespace + ".", StringComparison.Ordinal) Then
            ' Substring keeps the leading dot. For "Solnenia.Api.Models.Order",
            ' fullNamespace.Length is 19, so Substring(19) is ".Order". Appended to
            ' "UpdateIXVARA.SytarelOdata", that gives "UpdateIXVARA.SytarelOdata.Order". Only this
            ' class's assembly is searched. Passing False makes Assembly.GetType return Nothing
            ' instead of throwing when no such class exists.
            Return GetType(SolneniaContext).Assembly.GetType(languageDependentNamespace + typeName.Substring(fullNamespace.Length), False)
        End If
        ' Names in other namespaces are not mapped here at all, even when a class with the same
        ' short name exists locally.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' This is the outgoing counterpart of ResolveTypeFromName. An instance of
    ''' UpdateIXVARA.SytarelOdata.Order is written as "Solnenia.Api.Models.Order".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Function ResolveNameFromType(ByVal clientType As System.Type) As String
        ' The namespace must equal ROOTNAMESPACE + "SytarelOdata" exactly. A class in a deeper
        ' namespace such as ROOTNAMESPACE + "SytarelOdata.Sub" does not match. The comparison
        ' ignores case, unlike the case-sensitive StartsWith used on the incoming side. The method
        ' expects clientType to have a namespace, since Equals is called on clientType.Namespace.
        If clientType.Namespace.Equals((ROOTNAMESPACE + "SytarelOdata"), StringComparison.OrdinalIgnoreCase) Then
            ' Type.Name carries no namespace, so only the short class name is kept. WallItem
            ' becomes "Solnenia.Api.Models.WallItem", not anything based on its entity set name
            ' "CustomerWall".
            Return ("Solnenia.Api.Models." + clientType.Name)
        End If
        ' Classes outside the mapped namespace get no server name from this method. Only entity
        ' classes generated into this namespace are translated.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root query for the "Customers" set. Reading the property sends nothing. A request goes out
    ''' only when the query is enumerated or executed, and each enumeration sends a new one. Where,
    ''' OrderBy or Expand return a new query, so the cached root stays unfiltered for the next
    ''' caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Customers() As DataServiceQuery(Of Customer)
        Get
            ' The first read builds the query and stores it; every later read on this instance
            ' returns that same object. The field therefore stays Nothing until the property is
            ' first used.
            If (Me._Customers Is Nothing) Then
                ' CreateQuery only records the set name relative to the service root and does not
                ' contact the server. A misspelled set name still compiles, and it fails only when
                ' the query is executed.
                Me._Customers = MyBase.CreateQuery(Of Customer)("Customers")
            End If
            Return Me._Customers
        End Get
    End Property
    ''' <summary>
    ''' Per-instance cache. A new context starts with it empty, so a query root is never shared
    ''' between two contexts or their tracking state.
    ''' </summary>
    Private _Customers As DataServiceQuery(Of Customer)
    
    ''' <summary>
    ''' Entities read through this query are tracked by the context. With the default AppendOnly
    ''' merge option, re-reading a Rank the context already holds keeps the local copy's values
    ''' rather than the server's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Ranks() As DataServiceQuery(Of Rank)
        Get
            If (Me._Ranks Is Nothing) Then
                ' The literal "Ranks" is the only link between this property and the server set.
                ' Renaming the Rank class does not change the address.
                Me._Ranks = MyBase.CreateQuery(Of Rank)("Ranks")
            End If
            Return Me._Ranks
        End Get
    End Property
    Private _Ranks As DataServiceQuery(Of Rank)
    
    ''' <summary>
    ''' Same lazy pattern as Customers. Results are materialized as CustomerType, or as the local
    ''' class that ResolveTypeFromName picks for the server type named in the response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerTypes() As DataServiceQuery(Of CustomerType)
        Get
            If (Me._CustomerTypes Is Nothing) Then
                Me._CustomerTypes = MyBase.CreateQuery(Of CustomerType)("CustomerTypes")
            End If
            Return Me._CustomerTypes
        End Get
    End Property
    ''' <summary>
    ''' Stays Nothing on a context that never reads CustomerTypes, so unused sets cost nothing.
    ''' </summary>
    Private _CustomerTypes As DataServiceQuery(Of CustomerType)
    
    ''' <summary>
    ''' Editing a PriceType read through this query is not sent by SaveChanges unless UpdateObject
    ''' is called on it first. Objects bound through DataServiceCollection are the exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PriceTypes() As DataServiceQuery(Of PriceType)
        Get
            If (Me._PriceTypes Is Nothing) Then
                ' The set name is plural while the element class is singular; neither is derived
                ' from the other in code.
                Me._PriceTypes = MyBase.CreateQuery(Of PriceType)("PriceTypes")
            End If
            Return Me._PriceTypes
        End Get
    End Property
    Private _PriceTypes As DataServiceQuery(Of PriceType)
    
    ''' <summary>
    ''' Composing on this property, for example filtering by a key, builds a new DataServiceQuery
    ''' each time. The cached root in _CustomerStatuses never changes after the first read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerStatuses() As DataServiceQuery(Of CustomerStatus)
        Get
            If (Me._CustomerStatuses Is Nothing) Then
                ' "CustomerStatuses" must match the server's set name and the literal in
                ' AddToCustomerStatuses, or queries and inserts address different sets.
                Me._CustomerStatuses = MyBase.CreateQuery(Of CustomerStatus)("CustomerStatuses")
            End If
            Return Me._CustomerStatuses
        End Get
    End Property
    Private _CustomerStatuses As DataServiceQuery(Of CustomerStatus)
    
    ''' <summary>
    ''' Navigation properties of CustomerSocialNetwork are not filled by a plain enumeration. Use
    ''' Expand on this query or LoadProperty on the tracked entity to bring related objects in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerSocialNetworks() As DataServiceQuery(Of CustomerSocialNetwork)
        Get
            ' Only a Nothing field triggers creation, so the query is built at most once per
            ' context under single-threaded use.
            If (Me._CustomerSocialNetworks Is Nothing) Then
                Me._CustomerSocialNetworks = MyBase.CreateQuery(Of CustomerSocialNetwork)("CustomerSocialNetworks")
            End If
            Return Me._CustomerSocialNetworks
        End Get
    End Property
    Private _CustomerSocialNetworks As DataServiceQuery(Of CustomerSocialNetwork)
    
    ''' <summary>
    ''' Each enumeration of this root sends a fresh request for the whole SocialNetworks set,
    ''' because the root carries no filter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property SocialNetworks() As DataServiceQuery(Of SocialNetwork)
        Get
            If (Me._SocialNetworks Is Nothing) Then
                Me._SocialNetworks = MyBase.CreateQuery(Of SocialNetwork)("SocialNetworks")
            End If
            Return Me._SocialNetworks
        End Get
    End Property
    ''' <summary>
    ''' Holds the root only, never results; entity data lives in the context's tracking tables, not
    ''' in this field.
    ''' </summary>
    Private _SocialNetworks As DataServiceQuery(Of SocialNetwork)
    
    ''' <summary>
    ''' Root of the "Orders" set. Order instances materialized from it are resolved back to this
    ''' namespace by ResolveTypeFromName, which is what lets the server name
    ''' "Solnenia.Api.Models.Order" map to the local Order class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Orders() As DataServiceQuery(Of Order)
        Get
            If (Me._Orders Is Nothing) Then
                ' The typed CreateQuery fixes the element type to Order at compile time. A LINQ
                ' projection on this root still starts from Order members.
                Me._Orders = MyBase.CreateQuery(Of Order)("Orders")
            End If
            Return Me._Orders
        End Get
    End Property
    Private _Orders As DataServiceQuery(Of Order)
    
    ''' <summary>
    ''' To read the details of one order together with it, Expand on the Orders query is the
    ''' alternative to querying this separate OrderDetails set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property OrderDetails() As DataServiceQuery(Of OrderDetail)
        Get
            If (Me._OrderDetails Is Nothing) Then
                ' Set and class differ only by plural form: "OrderDetails" holds OrderDetail.
                Me._OrderDetails = MyBase.CreateQuery(Of OrderDetail)("OrderDetails")
            End If
            Return Me._OrderDetails
        End Get
    End Property
    Private _OrderDetails As DataServiceQuery(Of OrderDetail)
    
    ''' <summary>
    ''' Payments read here join the same tracking state as everything else on this context. Adding a
    ''' Payment that the context already tracks is rejected by AddObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Payments() As DataServiceQuery(Of Payment)
        Get
            If (Me._Payments Is Nothing) Then
                Me._Payments = MyBase.CreateQuery(Of Payment)("Payments")
            End If
            Return Me._Payments
        End Get
    End Property
    ''' <summary>
    ''' Created on the first read of Payments and kept for the life of the context.
    ''' </summary>
    Private _Payments As DataServiceQuery(Of Payment)
    
    ''' <summary>
    ''' The PaymentTypes root is cached, but its results are not. Every enumeration asks the server
    ''' again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PaymentTypes() As DataServiceQuery(Of PaymentType)
        Get
            If (Me._PaymentTypes Is Nothing) Then
                Me._PaymentTypes = MyBase.CreateQuery(Of PaymentType)("PaymentTypes")
            End If
            Return Me._PaymentTypes
        End Get
    End Property
    Private _PaymentTypes As DataServiceQuery(Of PaymentType)
    
    ''' <summary>
    ''' Same pattern. The element class CreditCardType must sit in ROOTNAMESPACE + "SytarelOdata"
    ''' for ResolveNameFromType to give it a server name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CreditCardTypes() As DataServiceQuery(Of CreditCardType)
        Get
            If (Me._CreditCardTypes Is Nothing) Then
                ' The literal "CreditCardTypes" is repeated in AddToCreditCardTypes; the two must
                ' change together.
                Me._CreditCardTypes = MyBase.CreateQuery(Of CreditCardType)("CreditCardTypes")
            End If
            Return Me._CreditCardTypes
        End Get
    End Property
    Private _CreditCardTypes As DataServiceQuery(Of CreditCardType)
    
    ''' <summary>
    ''' Re-reading OrderStatuses after a change on the server does not refresh entities the context
    ''' already tracks while the merge option stays AppendOnly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property OrderStatuses() As DataServiceQuery(Of OrderStatus)
        Get
            If (Me._OrderStatuses Is Nothing) Then
                Me._OrderStatuses = MyBase.CreateQuery(Of OrderStatus)("OrderStatuses")
            End If
            Return Me._OrderStatuses
        End Get
    End Property
    Private _OrderStatuses As DataServiceQuery(Of OrderStatus)
    
    ''' <summary>
    ''' Root of "Warehouses". Filtering here, for example with Where, produces a new query and
    ''' leaves this root unchanged for other callers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Warehouses() As DataServiceQuery(Of Warehouse)
        Get
            If (Me._Warehouses Is Nothing) Then
                Me._Warehouses = MyBase.CreateQuery(Of Warehouse)("Warehouses")
            End If
            Return Me._Warehouses
        End Get
    End Property
    Private _Warehouses As DataServiceQuery(Of Warehouse)
    
    ''' <summary>
    ''' The set name joins two words, "WarehouseCurrencies", and the class is WarehouseCurrency.
    ''' Only the literal decides the address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property WarehouseCurrencies() As DataServiceQuery(Of WarehouseCurrency)
        Get
            If (Me._WarehouseCurrencies Is Nothing) Then
                ' Not validated against the service until the query first runs.
                Me._WarehouseCurrencies = MyBase.CreateQuery(Of WarehouseCurrency)("WarehouseCurrencies")
            End If
            Return Me._WarehouseCurrencies
        End Get
    End Property
    Private _WarehouseCurrencies As DataServiceQuery(Of WarehouseCurrency)
    
    ''' <summary>
    ''' "Currencies" holds Currency, an irregular plural that nothing in code derives; the literal
    ''' alone carries it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Currencies() As DataServiceQuery(Of Currency)
        Get
            If (Me._Currencies Is Nothing) Then
                Me._Currencies = MyBase.CreateQuery(Of Currency)("Currencies")
            End If
            Return Me._Currencies
        End Get
    End Property
    Private _Currencies As DataServiceQuery(Of Currency)
    
    ''' <summary>
    ''' Same lazy cache as the other roots. The first read of ShipMethods on a context allocates the
    ''' query, and later reads are free.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ShipMethods() As DataServiceQuery(Of ShipMethod)
        Get
            If (Me._ShipMethods Is Nothing) Then
                Me._ShipMethods = MyBase.CreateQuery(Of ShipMethod)("ShipMethods")
            End If
            Return Me._ShipMethods
        End Get
    End Property
    ''' <summary>
    ''' Nothing until ShipMethods is read; no request is ever made by assigning it.
    ''' </summary>
    Private _ShipMethods As DataServiceQuery(Of ShipMethod)
    
    ''' <summary>
    ''' Results arrive as ShipCarrier instances tracked by this context; detaching or clearing them
    ''' is done through the inherited Detach method, not through this property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ShipCarriers() As DataServiceQuery(Of ShipCarrier)
        Get
            If (Me._ShipCarriers Is Nothing) Then
                Me._ShipCarriers = MyBase.CreateQuery(Of ShipCarrier)("ShipCarriers")
            End If
            Return Me._ShipCarriers
        End Get
    End Property
    Private _ShipCarriers As DataServiceQuery(Of ShipCarrier)
    
    ''' <summary>
    ''' OrderTypes follows the same pattern; its literal also appears in AddToOrderTypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property OrderTypes() As DataServiceQuery(Of OrderType)
        Get
            If (Me._OrderTypes Is Nothing) Then
                Me._OrderTypes = MyBase.CreateQuery(Of OrderType)("OrderTypes")
            End If
            Return Me._OrderTypes
        End Get
    End Property
    Private _OrderTypes As DataServiceQuery(Of OrderType)
    
    ''' <summary>
    ''' "Parties" maps to the Party class. For an insert, ResolveNameFromType writes the type name
    ''' "Solnenia.Api.Models.Party" while the request goes to the Parties set address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Parties() As DataServiceQuery(Of Party)
        Get
            If (Me._Parties Is Nothing) Then
                ' Only this literal ties the property to the server; the irregular plural is not
                ' computed.
                Me._Parties = MyBase.CreateQuery(Of Party)("Parties")
            End If
            Return Me._Parties
        End Get
    End Property
    Private _Parties As DataServiceQuery(Of Party)
    
    ''' <summary>
    ''' PartyTypes root, created on first read and reused afterwards on this instance only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PartyTypes() As DataServiceQuery(Of PartyType)
        Get
            If (Me._PartyTypes Is Nothing) Then
                Me._PartyTypes = MyBase.CreateQuery(Of PartyType)("PartyTypes")
            End If
            Return Me._PartyTypes
        End Get
    End Property
    Private _PartyTypes As DataServiceQuery(Of PartyType)
    
    ''' <summary>
    ''' PartyStatuses follows the same pattern; composing on it never alters the cached root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PartyStatuses() As DataServiceQuery(Of PartyStatus)
        Get
            If (Me._PartyStatuses Is Nothing) Then
                Me._PartyStatuses = MyBase.CreateQuery(Of PartyStatus)("PartyStatuses")
            End If
            Return Me._PartyStatuses
        End Get
    End Property
    Private _PartyStatuses As DataServiceQuery(Of PartyStatus)
    
    ''' <summary>
    ''' Each enumeration of the Languages root is a separate request; caching the query does not
    ''' cache its rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Languages() As DataServiceQuery(Of Language)
        Get
            If (Me._Languages Is Nothing) Then
                Me._Languages = MyBase.CreateQuery(Of Language)("Languages")
            End If
            Return Me._Languages
        End Get
    End Property
    Private _Languages As DataServiceQuery(Of Language)
    
    ''' <summary>
    ''' Guests read through this query can be changed and sent back by SaveChanges, provided
    ''' UpdateObject marks them modified first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Guests() As DataServiceQuery(Of Guest)
        Get
            If (Me._Guests Is Nothing) Then
                Me._Guests = MyBase.CreateQuery(Of Guest)("Guests")
            End If
            Return Me._Guests
        End Get
    End Property
    Private _Guests As DataServiceQuery(Of Guest)
    
    ''' <summary>
    ''' Same pattern as the other status sets; the literal "GuestStatuses" must match
    ''' AddToGuestStatuses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property GuestStatuses() As DataServiceQuery(Of GuestStatus)
        Get
            If (Me._GuestStatuses Is Nothing) Then
                Me._GuestStatuses = MyBase.CreateQuery(Of GuestStatus)("GuestStatuses")
            End If
            Return Me._GuestStatuses
        End Get
    End Property
    Private _GuestStatuses As DataServiceQuery(Of GuestStatus)
    
    ''' <summary>
    ''' "GuestSocialNetworks" is a set of its own. It is not reached through Guests unless the query
    ''' expands a navigation property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property GuestSocialNetworks() As DataServiceQuery(Of GuestSocialNetwork)
        Get
            If (Me._GuestSocialNetworks Is Nothing) Then
                Me._GuestSocialNetworks = MyBase.CreateQuery(Of GuestSocialNetwork)("GuestSocialNetworks")
            End If
            Return Me._GuestSocialNetworks
        End Get
    End Property
    Private _GuestSocialNetworks As DataServiceQuery(Of GuestSocialNetwork)
    
    ''' <summary>
    ''' Same lazy root. A large set such as EmailAttachments is fetched in full on an unfiltered
    ''' enumeration, so callers usually compose a filter first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EmailAttachments() As DataServiceQuery(Of EmailAttachment)
        Get
            If (Me._EmailAttachments Is Nothing) Then
                Me._EmailAttachments = MyBase.CreateQuery(Of EmailAttachment)("EmailAttachments")
            End If
            Return Me._EmailAttachments
        End Get
    End Property
    Private _EmailAttachments As DataServiceQuery(Of EmailAttachment)
    
    ''' <summary>
    ''' Root of "Emails"; its element class Email is mapped to "Solnenia.Api.Models.Email" on the
    ''' way out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Emails() As DataServiceQuery(Of Email)
        Get
            If (Me._Emails Is Nothing) Then
                Me._Emails = MyBase.CreateQuery(Of Email)("Emails")
            End If
            Return Me._Emails
        End Get
    End Property
    Private _Emails As DataServiceQuery(Of Email)
    
    ''' <summary>
    ''' EmailFolders follows the same pattern; the field below holds it per context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EmailFolders() As DataServiceQuery(Of EmailFolder)
        Get
            If (Me._EmailFolders Is Nothing) Then
                Me._EmailFolders = MyBase.CreateQuery(Of EmailFolder)("EmailFolders")
            End If
            Return Me._EmailFolders
        End Get
    End Property
    Private _EmailFolders As DataServiceQuery(Of EmailFolder)
    
    ''' <summary>
    ''' EmailFolderTypes root; building it sends no request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EmailFolderTypes() As DataServiceQuery(Of EmailFolderType)
        Get
            If (Me._EmailFolderTypes Is Nothing) Then
                Me._EmailFolderTypes = MyBase.CreateQuery(Of EmailFolderType)("EmailFolderTypes")
            End If
            Return Me._EmailFolderTypes
        End Get
    End Property
    Private _EmailFolderTypes As DataServiceQuery(Of EmailFolderType)
    
    ''' <summary>
    ''' EmailStatusTypes root. Like every root here, it is cached per instance and not Shared, so
    ''' two contexts never share it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EmailStatusTypes() As DataServiceQuery(Of EmailStatusType)
        Get
            If (Me._EmailStatusTypes Is Nothing) Then
                Me._EmailStatusTypes = MyBase.CreateQuery(Of EmailStatusType)("EmailStatusTypes")
            End If
            Return Me._EmailStatusTypes
        End Get
    End Property
    Private _EmailStatusTypes As DataServiceQuery(Of EmailStatusType)
    
    ''' <summary>
    ''' Root of "AutoOrders". Its details, schedules and statuses live in separate sets below, each
    ''' with its own root and literal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property AutoOrders() As DataServiceQuery(Of AutoOrder)
        Get
            If (Me._AutoOrders Is Nothing) Then
                Me._AutoOrders = MyBase.CreateQuery(Of AutoOrder)("AutoOrders")
            End If
            Return Me._AutoOrders
        End Get
    End Property
    Private _AutoOrders As DataServiceQuery(Of AutoOrder)
    
    ''' <summary>
    ''' AutoOrderDetails set; read directly, or reached from an AutoOrder only through Expand or
    ''' LoadProperty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property AutoOrderDetails() As DataServiceQuery(Of AutoOrderDetail)
        Get
            If (Me._AutoOrderDetails Is Nothing) Then
                Me._AutoOrderDetails = MyBase.CreateQuery(Of AutoOrderDetail)("AutoOrderDetails")
            End If
            Return Me._AutoOrderDetails
        End Get
    End Property
    Private _AutoOrderDetails As DataServiceQuery(Of AutoOrderDetail)
    
    ''' <summary>
    ''' Same pattern; "AutoOrderSchedules" appears again in AddToAutoOrderSchedules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property AutoOrderSchedules() As DataServiceQuery(Of AutoOrderSchedule)
        Get
            If (Me._AutoOrderSchedules Is Nothing) Then
                Me._AutoOrderSchedules = MyBase.CreateQuery(Of AutoOrderSchedule)("AutoOrderSchedules")
            End If
            Return Me._AutoOrderSchedules
        End Get
    End Property
    Private _AutoOrderSchedules As DataServiceQuery(Of AutoOrderSchedule)
    
    ''' <summary>
    ''' AutoOrderStatuses root, created once on first read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property AutoOrderStatuses() As DataServiceQuery(Of AutoOrderStatus)
        Get
            If (Me._AutoOrderStatuses Is Nothing) Then
                Me._AutoOrderStatuses = MyBase.CreateQuery(Of AutoOrderStatus)("AutoOrderStatuses")
            End If
            Return Me._AutoOrderStatuses
        End Get
    End Property
    Private _AutoOrderStatuses As DataServiceQuery(Of AutoOrderStatus)
    
    ''' <summary>
    ''' FrequencyTypes follows the same pattern; its element class is FrequencyType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property FrequencyTypes() As DataServiceQuery(Of FrequencyType)
        Get
            If (Me._FrequencyTypes Is Nothing) Then
                Me._FrequencyTypes = MyBase.CreateQuery(Of FrequencyType)("FrequencyTypes")
            End If
            Return Me._FrequencyTypes
        End Get
    End Property
    Private _FrequencyTypes As DataServiceQuery(Of FrequencyType)
    
    ''' <summary>
    ''' AutoOrderPaymentTypes root; the literal must match the server's set name exactly, or
    ''' execution fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property AutoOrderPaymentTypes() As DataServiceQuery(Of AutoOrderPaymentType)
        Get
            If (Me._AutoOrderPaymentTypes Is Nothing) Then
                Me._AutoOrderPaymentTypes = MyBase.CreateQuery(Of AutoOrderPaymentType)("AutoOrderPaymentTypes")
            End If
            Return Me._AutoOrderPaymentTypes
        End Get
    End Property
    Private _AutoOrderPaymentTypes As DataServiceQuery(Of AutoOrderPaymentType)
    
    ''' <summary>
    ''' AutoOrderProcessTypes root; no server contact until enumeration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property AutoOrderProcessTypes() As DataServiceQuery(Of AutoOrderProcessType)
        Get
            If (Me._AutoOrderProcessTypes Is Nothing) Then
                Me._AutoOrderProcessTypes = MyBase.CreateQuery(Of AutoOrderProcessType)("AutoOrderProcessTypes")
            End If
            Return Me._AutoOrderProcessTypes
        End Get
    End Property
    Private _AutoOrderProcessTypes As DataServiceQuery(Of AutoOrderProcessType)
    
    ''' <summary>
    ''' Root of "Items". Filtering or expanding item data goes through operators on this root, each
    ''' returning a new query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Items() As DataServiceQuery(Of Item)
        Get
            If (Me._Items Is Nothing) Then
                Me._Items = MyBase.CreateQuery(Of Item)("Items")
            End If
            Return Me._Items
        End Get
    End Property
    Private _Items As DataServiceQuery(Of Item)
    
    ''' <summary>
    ''' ItemTypes follows the same pattern; the cached root carries no filter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemTypes() As DataServiceQuery(Of ItemType)
        Get
            If (Me._ItemTypes Is Nothing) Then
                Me._ItemTypes = MyBase.CreateQuery(Of ItemType)("ItemTypes")
            End If
            Return Me._ItemTypes
        End Get
    End Property
    Private _ItemTypes As DataServiceQuery(Of ItemType)
    
    ''' <summary>
    ''' ItemGroupMembers root; results are tracked like every other set on this context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemGroupMembers() As DataServiceQuery(Of ItemGroupMember)
        Get
            If (Me._ItemGroupMembers Is Nothing) Then
                Me._ItemGroupMembers = MyBase.CreateQuery(Of ItemGroupMember)("ItemGroupMembers")
            End If
            Return Me._ItemGroupMembers
        End Get
    End Property
    Private _ItemGroupMembers As DataServiceQuery(Of ItemGroupMember)
    
    ''' <summary>
    ''' The set name "ItemDynamicKitCategoryMembers" is distinct from
    ''' "ItemDynamicKitCategoryItemMembers" further down. Mixing up the two literals would compile
    ''' and address the wrong set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemDynamicKitCategoryMembers() As DataServiceQuery(Of ItemDynamicKitCategoryMember)
        Get
            If (Me._ItemDynamicKitCategoryMembers Is Nothing) Then
                Me._ItemDynamicKitCategoryMembers = MyBase.CreateQuery(Of ItemDynamicKitCategoryMember)("ItemDynamicKitCategoryMembers")
            End If
            Return Me._ItemDynamicKitCategoryMembers
        End Get
    End Property
    Private _ItemDynamicKitCategoryMembers As DataServiceQuery(Of ItemDynamicKitCategoryMember)
    
    ''' <summary>
    ''' "ItemDynamicKitCategories" holds ItemDynamicKitCategory; the irregular plural is carried by
    ''' the literal alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemDynamicKitCategories() As DataServiceQuery(Of ItemDynamicKitCategory)
        Get
            If (Me._ItemDynamicKitCategories Is Nothing) Then
                Me._ItemDynamicKitCategories = MyBase.CreateQuery(Of ItemDynamicKitCategory)("ItemDynamicKitCategories")
            End If
            Return Me._ItemDynamicKitCategories
        End Get
    End Property
    Private _ItemDynamicKitCategories As DataServiceQuery(Of ItemDynamicKitCategory)
    
    ''' <summary>
    ''' Longest of the kit set names. It must match AddToItemDynamicKitCategoryItemMembers character
    ''' for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemDynamicKitCategoryItemMembers() As DataServiceQuery(Of ItemDynamicKitCategoryItemMember)
        Get
            If (Me._ItemDynamicKitCategoryItemMembers Is Nothing) Then
                Me._ItemDynamicKitCategoryItemMembers = MyBase.CreateQuery(Of ItemDynamicKitCategoryItemMember)("ItemDynamicKitCategoryItemMembers")
            End If
            Return Me._ItemDynamicKitCategoryItemMembers
        End Get
    End Property
    Private _ItemDynamicKitCategoryItemMembers As DataServiceQuery(Of ItemDynamicKitCategoryItemMember)
    
    ''' <summary>
    ''' ItemPointAccounts root. It is separate from PointAccounts and CustomerPointAccounts, each
    ''' with its own literal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemPointAccounts() As DataServiceQuery(Of ItemPointAccount)
        Get
            If (Me._ItemPointAccounts Is Nothing) Then
                Me._ItemPointAccounts = MyBase.CreateQuery(Of ItemPointAccount)("ItemPointAccounts")
            End If
            Return Me._ItemPointAccounts
        End Get
    End Property
    Private _ItemPointAccounts As DataServiceQuery(Of ItemPointAccount)
    
    ''' <summary>
    ''' PointAccounts follows the same pattern, built once per context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PointAccounts() As DataServiceQuery(Of PointAccount)
        Get
            If (Me._PointAccounts Is Nothing) Then
                Me._PointAccounts = MyBase.CreateQuery(Of PointAccount)("PointAccounts")
            End If
            Return Me._PointAccounts
        End Get
    End Property
    Private _PointAccounts As DataServiceQuery(Of PointAccount)
    
    ''' <summary>
    ''' ItemSubscriptions root; Subscriptions and CustomerSubscriptions are separate sets with
    ''' separate caches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemSubscriptions() As DataServiceQuery(Of ItemSubscription)
        Get
            If (Me._ItemSubscriptions Is Nothing) Then
                Me._ItemSubscriptions = MyBase.CreateQuery(Of ItemSubscription)("ItemSubscriptions")
            End If
            Return Me._ItemSubscriptions
        End Get
    End Property
    Private _ItemSubscriptions As DataServiceQuery(Of ItemSubscription)
    
    ''' <summary>
    ''' Subscriptions root; enumeration sends a request each time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Subscriptions() As DataServiceQuery(Of Subscription)
        Get
            If (Me._Subscriptions Is Nothing) Then
                Me._Subscriptions = MyBase.CreateQuery(Of Subscription)("Subscriptions")
            End If
            Return Me._Subscriptions
        End Get
    End Property
    Private _Subscriptions As DataServiceQuery(Of Subscription)
    
    ''' <summary>
    ''' ItemPrices root; ItemWarehousePrices below is a different set, even though both carry prices
    ''' in their names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemPrices() As DataServiceQuery(Of ItemPrice)
        Get
            If (Me._ItemPrices Is Nothing) Then
                Me._ItemPrices = MyBase.CreateQuery(Of ItemPrice)("ItemPrices")
            End If
            Return Me._ItemPrices
        End Get
    End Property
    Private _ItemPrices As DataServiceQuery(Of ItemPrice)
    
    ''' <summary>
    ''' ItemWarehousePrices follows the same pattern; the literal must equal the server set name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemWarehousePrices() As DataServiceQuery(Of ItemWarehousePrice)
        Get
            If (Me._ItemWarehousePrices Is Nothing) Then
                Me._ItemWarehousePrices = MyBase.CreateQuery(Of ItemWarehousePrice)("ItemWarehousePrices")
            End If
            Return Me._ItemWarehousePrices
        End Get
    End Property
    Private _ItemWarehousePrices As DataServiceQuery(Of ItemWarehousePrice)
    
    ''' <summary>
    ''' ItemLanguages root, created on first read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemLanguages() As DataServiceQuery(Of ItemLanguage)
        Get
            If (Me._ItemLanguages Is Nothing) Then
                Me._ItemLanguages = MyBase.CreateQuery(Of ItemLanguage)("ItemLanguages")
            End If
            Return Me._ItemLanguages
        End Get
    End Property
    Private _ItemLanguages As DataServiceQuery(Of ItemLanguage)
    
    ''' <summary>
    ''' ItemStaticKitMembers root; unrelated in code to the dynamic kit sets above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemStaticKitMembers() As DataServiceQuery(Of ItemStaticKitMember)
        Get
            If (Me._ItemStaticKitMembers Is Nothing) Then
                Me._ItemStaticKitMembers = MyBase.CreateQuery(Of ItemStaticKitMember)("ItemStaticKitMembers")
            End If
            Return Me._ItemStaticKitMembers
        End Get
    End Property
    Private _ItemStaticKitMembers As DataServiceQuery(Of ItemStaticKitMember)
    
    ''' <summary>
    ''' ItemWarehouses root. The field below keeps it for this context only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ItemWarehouses() As DataServiceQuery(Of ItemWarehouse)
        Get
            If (Me._ItemWarehouses Is Nothing) Then
                Me._ItemWarehouses = MyBase.CreateQuery(Of ItemWarehouse)("ItemWarehouses")
            End If
            Return Me._ItemWarehouses
        End Get
    End Property
    Private _ItemWarehouses As DataServiceQuery(Of ItemWarehouse)
    
    ''' <summary>
    ''' The set is named "EnrollerTree" but its element class is EnrollerNode. The address uses the
    ''' set name, while ResolveNameFromType writes "Solnenia.Api.Models.EnrollerNode" as the type
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EnrollerTree() As DataServiceQuery(Of EnrollerNode)
        Get
            If (Me._EnrollerTree Is Nothing) Then
                ' The literal is the set name, not a pluralized class name, so it cannot be
                ' rebuilt from EnrollerNode.
                Me._EnrollerTree = MyBase.CreateQuery(Of EnrollerNode)("EnrollerTree")
            End If
            Return Me._EnrollerTree
        End Get
    End Property
    Private _EnrollerTree As DataServiceQuery(Of EnrollerNode)
    
    ''' <summary>
    ''' "EnrollerTreePeriodVolumes" holds EnrollerNodePeriodVolume. As with EnrollerTree, the set
    ''' name and class name follow different words.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EnrollerTreePeriodVolumes() As DataServiceQuery(Of EnrollerNodePeriodVolume)
        Get
            If (Me._EnrollerTreePeriodVolumes Is Nothing) Then
                Me._EnrollerTreePeriodVolumes = MyBase.CreateQuery(Of EnrollerNodePeriodVolume)("EnrollerTreePeriodVolumes")
            End If
            Return Me._EnrollerTreePeriodVolumes
        End Get
    End Property
    Private _EnrollerTreePeriodVolumes As DataServiceQuery(Of EnrollerNodePeriodVolume)
    
    ''' <summary>
    ''' PeriodVolumes root; the tree-specific period volume sets are separate sets with their own
    ''' roots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PeriodVolumes() As DataServiceQuery(Of PeriodVolume)
        Get
            If (Me._PeriodVolumes Is Nothing) Then
                Me._PeriodVolumes = MyBase.CreateQuery(Of PeriodVolume)("PeriodVolumes")
            End If
            Return Me._PeriodVolumes
        End Get
    End Property
    Private _PeriodVolumes As DataServiceQuery(Of PeriodVolume)
    
    ''' <summary>
    ''' Periods follows the same pattern, reused on every read after the first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Periods() As DataServiceQuery(Of Period)
        Get
            If (Me._Periods Is Nothing) Then
                Me._Periods = MyBase.CreateQuery(Of Period)("Periods")
            End If
            Return Me._Periods
        End Get
    End Property
    Private _Periods As DataServiceQuery(Of Period)
    
    ''' <summary>
    ''' PeriodTypes root; composing on it leaves the cache untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PeriodTypes() As DataServiceQuery(Of PeriodType)
        Get
            If (Me._PeriodTypes Is Nothing) Then
                Me._PeriodTypes = MyBase.CreateQuery(Of PeriodType)("PeriodTypes")
            End If
            Return Me._PeriodTypes
        End Get
    End Property
    Private _PeriodTypes As DataServiceQuery(Of PeriodType)
    
    ''' <summary>
    ''' Set "UniLevelTree" holds UniLevelNode; the class name, not the set name, is what the
    ''' resolvers translate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property UniLevelTree() As DataServiceQuery(Of UniLevelNode)
        Get
            If (Me._UniLevelTree Is Nothing) Then
                Me._UniLevelTree = MyBase.CreateQuery(Of UniLevelNode)("UniLevelTree")
            End If
            Return Me._UniLevelTree
        End Get
    End Property
    Private _UniLevelTree As DataServiceQuery(Of UniLevelNode)
    
    ''' <summary>
    ''' "UniLevelTreePeriodVolumes" holds UniLevelNodePeriodVolume, following the same
    ''' tree-versus-node naming as the enroller sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property UniLevelTreePeriodVolumes() As DataServiceQuery(Of UniLevelNodePeriodVolume)
        Get
            If (Me._UniLevelTreePeriodVolumes Is Nothing) Then
                Me._UniLevelTreePeriodVolumes = MyBase.CreateQuery(Of UniLevelNodePeriodVolume)("UniLevelTreePeriodVolumes")
            End If
            Return Me._UniLevelTreePeriodVolumes
        End Get
    End Property
    Private _UniLevelTreePeriodVolumes As DataServiceQuery(Of UniLevelNodePeriodVolume)
    
    ''' <summary>
    ''' Set "BinaryTree" holds BinaryNode. A query on it returns BinaryNode objects, and
    ''' ResolveTypeFromName maps "Solnenia.Api.Models.BinaryNode" back to them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property BinaryTree() As DataServiceQuery(Of BinaryNode)
        Get
            If (Me._BinaryTree Is Nothing) Then
                Me._BinaryTree = MyBase.CreateQuery(Of BinaryNode)("BinaryTree")
            End If
            Return Me._BinaryTree
        End Get
    End Property
    Private _BinaryTree As DataServiceQuery(Of BinaryNode)
    
    ''' <summary>
    ''' BinaryTreePeriodVolumes holds BinaryNodePeriodVolume; the literal below is the only place
    ''' the set name appears for reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property BinaryTreePeriodVolumes() As DataServiceQuery(Of BinaryNodePeriodVolume)
        Get
            If (Me._BinaryTreePeriodVolumes Is Nothing) Then
                Me._BinaryTreePeriodVolumes = MyBase.CreateQuery(Of BinaryNodePeriodVolume)("BinaryTreePeriodVolumes")
            End If
            Return Me._BinaryTreePeriodVolumes
        End Get
    End Property
    Private _BinaryTreePeriodVolumes As DataServiceQuery(Of BinaryNodePeriodVolume)
    
    ''' <summary>
    ''' CustomerContacts root; like the other customer sets, it is reached from a Customer only
    ''' through Expand or LoadProperty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerContacts() As DataServiceQuery(Of CustomerContact)
        Get
            If (Me._CustomerContacts Is Nothing) Then
                Me._CustomerContacts = MyBase.CreateQuery(Of CustomerContact)("CustomerContacts")
            End If
            Return Me._CustomerContacts
        End Get
    End Property
    Private _CustomerContacts As DataServiceQuery(Of CustomerContact)
    
    ''' <summary>
    ''' CustomerAccounts follows the same pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerAccounts() As DataServiceQuery(Of CustomerAccount)
        Get
            If (Me._CustomerAccounts Is Nothing) Then
                Me._CustomerAccounts = MyBase.CreateQuery(Of CustomerAccount)("CustomerAccounts")
            End If
            Return Me._CustomerAccounts
        End Get
    End Property
    Private _CustomerAccounts As DataServiceQuery(Of CustomerAccount)
    
    ''' <summary>
    ''' SubscriptionStatuses root, created once per context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property SubscriptionStatuses() As DataServiceQuery(Of SubscriptionStatus)
        Get
            If (Me._SubscriptionStatuses Is Nothing) Then
                Me._SubscriptionStatuses = MyBase.CreateQuery(Of SubscriptionStatus)("SubscriptionStatuses")
            End If
            Return Me._SubscriptionStatuses
        End Get
    End Property
    Private _SubscriptionStatuses As DataServiceQuery(Of SubscriptionStatus)
    
    ''' <summary>
    ''' CustomerSubscriptions root; each enumeration is a new request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerSubscriptions() As DataServiceQuery(Of CustomerSubscription)
        Get
            If (Me._CustomerSubscriptions Is Nothing) Then
                Me._CustomerSubscriptions = MyBase.CreateQuery(Of CustomerSubscription)("CustomerSubscriptions")
            End If
            Return Me._CustomerSubscriptions
        End Get
    End Property
    Private _CustomerSubscriptions As DataServiceQuery(Of CustomerSubscription)
    
    ''' <summary>
    ''' CustomerPointAccounts root; distinct from ItemPointAccounts and PointAccounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerPointAccounts() As DataServiceQuery(Of CustomerPointAccount)
        Get
            If (Me._CustomerPointAccounts Is Nothing) Then
                Me._CustomerPointAccounts = MyBase.CreateQuery(Of CustomerPointAccount)("CustomerPointAccounts")
            End If
            Return Me._CustomerPointAccounts
        End Get
    End Property
    Private _CustomerPointAccounts As DataServiceQuery(Of CustomerPointAccount)
    
    ''' <summary>
    ''' CommissionRuns root; commissions, bonuses and details below are separate sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CommissionRuns() As DataServiceQuery(Of CommissionRun)
        Get
            If (Me._CommissionRuns Is Nothing) Then
                Me._CommissionRuns = MyBase.CreateQuery(Of CommissionRun)("CommissionRuns")
            End If
            Return Me._CommissionRuns
        End Get
    End Property
    Private _CommissionRuns As DataServiceQuery(Of CommissionRun)
    
    ''' <summary>
    ''' Commissions follows the same pattern; results are tracked with AppendOnly merging by
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Commissions() As DataServiceQuery(Of Commission)
        Get
            If (Me._Commissions Is Nothing) Then
                Me._Commissions = MyBase.CreateQuery(Of Commission)("Commissions")
            End If
            Return Me._Commissions
        End Get
    End Property
    Private _Commissions As DataServiceQuery(Of Commission)
    
    ''' <summary>
    ''' "CommissionBonuses" holds CommissionBonus; the plural is spelled out in the literal, not
    ''' derived.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CommissionBonuses() As DataServiceQuery(Of CommissionBonus)
        Get
            If (Me._CommissionBonuses Is Nothing) Then
                Me._CommissionBonuses = MyBase.CreateQuery(Of CommissionBonus)("CommissionBonuses")
            End If
            Return Me._CommissionBonuses
        End Get
    End Property
    Private _CommissionBonuses As DataServiceQuery(Of CommissionBonus)
    
    ''' <summary>
    ''' CommissionDetails root, built on first read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CommissionDetails() As DataServiceQuery(Of CommissionDetail)
        Get
            If (Me._CommissionDetails Is Nothing) Then
                Me._CommissionDetails = MyBase.CreateQuery(Of CommissionDetail)("CommissionDetails")
            End If
            Return Me._CommissionDetails
        End Get
    End Property
    Private _CommissionDetails As DataServiceQuery(Of CommissionDetail)
    
    ''' <summary>
    ''' CustomerExtendedGroups root; CustomerExtendedDetails is a separate set with its own literal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerExtendedGroups() As DataServiceQuery(Of CustomerExtendedGroup)
        Get
            If (Me._CustomerExtendedGroups Is Nothing) Then
                Me._CustomerExtendedGroups = MyBase.CreateQuery(Of CustomerExtendedGroup)("CustomerExtendedGroups")
            End If
            Return Me._CustomerExtendedGroups
        End Get
    End Property
    Private _CustomerExtendedGroups As DataServiceQuery(Of CustomerExtendedGroup)
    
    ''' <summary>
    ''' Same pattern; the cached query holds no data, only the set address and element type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerExtendedDetails() As DataServiceQuery(Of CustomerExtendedDetail)
        Get
            If (Me._CustomerExtendedDetails Is Nothing) Then
                Me._CustomerExtendedDetails = MyBase.CreateQuery(Of CustomerExtendedDetail)("CustomerExtendedDetails")
            End If
            Return Me._CustomerExtendedDetails
        End Get
    End Property
    Private _CustomerExtendedDetails As DataServiceQuery(Of CustomerExtendedDetail)
    
    ''' <summary>
    ''' PayoutBills root; distinct from both Payouts and Bills.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PayoutBills() As DataServiceQuery(Of PayoutBill)
        Get
            If (Me._PayoutBills Is Nothing) Then
                Me._PayoutBills = MyBase.CreateQuery(Of PayoutBill)("PayoutBills")
            End If
            Return Me._PayoutBills
        End Get
    End Property
    Private _PayoutBills As DataServiceQuery(Of PayoutBill)
    
    ''' <summary>
    ''' Payouts follows the same pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Payouts() As DataServiceQuery(Of Payout)
        Get
            If (Me._Payouts Is Nothing) Then
                Me._Payouts = MyBase.CreateQuery(Of Payout)("Payouts")
            End If
            Return Me._Payouts
        End Get
    End Property
    Private _Payouts As DataServiceQuery(Of Payout)
    
    ''' <summary>
    ''' PayoutTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PayoutTypes() As DataServiceQuery(Of PayoutType)
        Get
            If (Me._PayoutTypes Is Nothing) Then
                Me._PayoutTypes = MyBase.CreateQuery(Of PayoutType)("PayoutTypes")
            End If
            Return Me._PayoutTypes
        End Get
    End Property
    Private _PayoutTypes As DataServiceQuery(Of PayoutType)
    
    ''' <summary>
    ''' Bills root; BillStatuses and BillTypes are separate lookup sets with their own caches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Bills() As DataServiceQuery(Of Bill)
        Get
            If (Me._Bills Is Nothing) Then
                Me._Bills = MyBase.CreateQuery(Of Bill)("Bills")
            End If
            Return Me._Bills
        End Get
    End Property
    Private _Bills As DataServiceQuery(Of Bill)
    
    ''' <summary>
    ''' BillStatuses follows the same pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property BillStatuses() As DataServiceQuery(Of BillStatus)
        Get
            If (Me._BillStatuses Is Nothing) Then
                Me._BillStatuses = MyBase.CreateQuery(Of BillStatus)("BillStatuses")
            End If
            Return Me._BillStatuses
        End Get
    End Property
    Private _BillStatuses As DataServiceQuery(Of BillStatus)
    
    ''' <summary>
    ''' BillTypes root, built once per context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property BillTypes() As DataServiceQuery(Of BillType)
        Get
            If (Me._BillTypes Is Nothing) Then
                Me._BillTypes = MyBase.CreateQuery(Of BillType)("BillTypes")
            End If
            Return Me._BillTypes
        End Get
    End Property
    Private _BillTypes As DataServiceQuery(Of BillType)
    
    ''' <summary>
    ''' "Countries" holds Country, another irregular plural kept only in the literal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Countries() As DataServiceQuery(Of Country)
        Get
            If (Me._Countries Is Nothing) Then
                Me._Countries = MyBase.CreateQuery(Of Country)("Countries")
            End If
            Return Me._Countries
        End Get
    End Property
    Private _Countries As DataServiceQuery(Of Country)
    
    ''' <summary>
    ''' CountryRegions root; a region list for one country is usually a filter composed on this
    ''' root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CountryRegions() As DataServiceQuery(Of CountryRegion)
        Get
            If (Me._CountryRegions Is Nothing) Then
                Me._CountryRegions = MyBase.CreateQuery(Of CountryRegion)("CountryRegions")
            End If
            Return Me._CountryRegions
        End Get
    End Property
    Private _CountryRegions As DataServiceQuery(Of CountryRegion)
    
    ''' <summary>
    ''' CustomerSites root; the field below holds it for this context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerSites() As DataServiceQuery(Of CustomerSite)
        Get
            If (Me._CustomerSites Is Nothing) Then
                Me._CustomerSites = MyBase.CreateQuery(Of CustomerSite)("CustomerSites")
            End If
            Return Me._CustomerSites
        End Get
    End Property
    Private _CustomerSites As DataServiceQuery(Of CustomerSite)
    
    ''' <summary>
    ''' CustomerPayoutSettings root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerPayoutSettings() As DataServiceQuery(Of CustomerPayoutSetting)
        Get
            If (Me._CustomerPayoutSettings Is Nothing) Then
                Me._CustomerPayoutSettings = MyBase.CreateQuery(Of CustomerPayoutSetting)("CustomerPayoutSettings")
            End If
            Return Me._CustomerPayoutSettings
        End Get
    End Property
    Private _CustomerPayoutSettings As DataServiceQuery(Of CustomerPayoutSetting)
    
    ''' <summary>
    ''' TaxAddressTypes root; TaxNameTypes and TaxCodeTypes below follow the same pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property TaxAddressTypes() As DataServiceQuery(Of TaxAddressType)
        Get
            If (Me._TaxAddressTypes Is Nothing) Then
                Me._TaxAddressTypes = MyBase.CreateQuery(Of TaxAddressType)("TaxAddressTypes")
            End If
            Return Me._TaxAddressTypes
        End Get
    End Property
    Private _TaxAddressTypes As DataServiceQuery(Of TaxAddressType)
    
    ''' <summary>
    ''' TaxNameTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property TaxNameTypes() As DataServiceQuery(Of TaxNameType)
        Get
            If (Me._TaxNameTypes Is Nothing) Then
                Me._TaxNameTypes = MyBase.CreateQuery(Of TaxNameType)("TaxNameTypes")
            End If
            Return Me._TaxNameTypes
        End Get
    End Property
    Private _TaxNameTypes As DataServiceQuery(Of TaxNameType)
    
    ''' <summary>
    ''' TaxCodeTypes root, reused after the first read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property TaxCodeTypes() As DataServiceQuery(Of TaxCodeType)
        Get
            If (Me._TaxCodeTypes Is Nothing) Then
                Me._TaxCodeTypes = MyBase.CreateQuery(Of TaxCodeType)("TaxCodeTypes")
            End If
            Return Me._TaxCodeTypes
        End Get
    End Property
    Private _TaxCodeTypes As DataServiceQuery(Of TaxCodeType)
    
    ''' <summary>
    ''' "CustomerInquiries" holds CustomerInquiry; the categories, types and statuses below are
    ''' separate sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerInquiries() As DataServiceQuery(Of CustomerInquiry)
        Get
            If (Me._CustomerInquiries Is Nothing) Then
                Me._CustomerInquiries = MyBase.CreateQuery(Of CustomerInquiry)("CustomerInquiries")
            End If
            Return Me._CustomerInquiries
        End Get
    End Property
    Private _CustomerInquiries As DataServiceQuery(Of CustomerInquiry)
    
    ''' <summary>
    ''' "CustomerInquiryCategories" holds CustomerInquiryCategory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerInquiryCategories() As DataServiceQuery(Of CustomerInquiryCategory)
        Get
            If (Me._CustomerInquiryCategories Is Nothing) Then
                Me._CustomerInquiryCategories = MyBase.CreateQuery(Of CustomerInquiryCategory)("CustomerInquiryCategories")
            End If
            Return Me._CustomerInquiryCategories
        End Get
    End Property
    Private _CustomerInquiryCategories As DataServiceQuery(Of CustomerInquiryCategory)
    
    ''' <summary>
    ''' CustomerInquiryTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerInquiryTypes() As DataServiceQuery(Of CustomerInquiryType)
        Get
            If (Me._CustomerInquiryTypes Is Nothing) Then
                Me._CustomerInquiryTypes = MyBase.CreateQuery(Of CustomerInquiryType)("CustomerInquiryTypes")
            End If
            Return Me._CustomerInquiryTypes
        End Get
    End Property
    Private _CustomerInquiryTypes As DataServiceQuery(Of CustomerInquiryType)
    
    ''' <summary>
    ''' CustomerInquiryStatuses root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerInquiryStatuses() As DataServiceQuery(Of CustomerInquiryStatus)
        Get
            If (Me._CustomerInquiryStatuses Is Nothing) Then
                Me._CustomerInquiryStatuses = MyBase.CreateQuery(Of CustomerInquiryStatus)("CustomerInquiryStatuses")
            End If
            Return Me._CustomerInquiryStatuses
        End Get
    End Property
    Private _CustomerInquiryStatuses As DataServiceQuery(Of CustomerInquiryStatus)
    
    ''' <summary>
    ''' Sessions root; entities read here are tracked like the others and stay in the context until
    ''' detached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Sessions() As DataServiceQuery(Of Session)
        Get
            If (Me._Sessions Is Nothing) Then
                Me._Sessions = MyBase.CreateQuery(Of Session)("Sessions")
            End If
            Return Me._Sessions
        End Get
    End Property
    Private _Sessions As DataServiceQuery(Of Session)
    
    ''' <summary>
    ''' PeriodRankScores root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PeriodRankScores() As DataServiceQuery(Of PeriodRankScore)
        Get
            If (Me._PeriodRankScores Is Nothing) Then
                Me._PeriodRankScores = MyBase.CreateQuery(Of PeriodRankScore)("PeriodRankScores")
            End If
            Return Me._PeriodRankScores
        End Get
    End Property
    Private _PeriodRankScores As DataServiceQuery(Of PeriodRankScore)
    
    ''' <summary>
    ''' PaymentTotals root; like any set, its rows are read fresh on each enumeration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PaymentTotals() As DataServiceQuery(Of PaymentTotal)
        Get
            If (Me._PaymentTotals Is Nothing) Then
                Me._PaymentTotals = MyBase.CreateQuery(Of PaymentTotal)("PaymentTotals")
            End If
            Return Me._PaymentTotals
        End Get
    End Property
    Private _PaymentTotals As DataServiceQuery(Of PaymentTotal)
    
    ''' <summary>
    ''' NodeSearchResults root; a filter is composed on it before execution to narrow the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property NodeSearchResults() As DataServiceQuery(Of NodeSearchResult)
        Get
            If (Me._NodeSearchResults Is Nothing) Then
                Me._NodeSearchResults = MyBase.CreateQuery(Of NodeSearchResult)("NodeSearchResults")
            End If
            Return Me._NodeSearchResults
        End Get
    End Property
    Private _NodeSearchResults As DataServiceQuery(Of NodeSearchResult)
    
    ''' <summary>
    ''' The set is "CustomerWall" but its element class is WallItem. An insert goes to the
    ''' CustomerWall address with the type name "Solnenia.Api.Models.WallItem".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerWall() As DataServiceQuery(Of WallItem)
        Get
            If (Me._CustomerWall Is Nothing) Then
                ' The set name here cannot be derived from WallItem; this literal and the one in
                ' AddToCustomerWall must stay equal.
                Me._CustomerWall = MyBase.CreateQuery(Of WallItem)("CustomerWall")
            End If
            Return Me._CustomerWall
        End Get
    End Property
    Private _CustomerWall As DataServiceQuery(Of WallItem)
    
    ''' <summary>
    ''' ImageFiles root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property ImageFiles() As DataServiceQuery(Of ImageFile)
        Get
            If (Me._ImageFiles Is Nothing) Then
                Me._ImageFiles = MyBase.CreateQuery(Of ImageFile)("ImageFiles")
            End If
            Return Me._ImageFiles
        End Get
    End Property
    Private _ImageFiles As DataServiceQuery(Of ImageFile)
    
    ''' <summary>
    ''' CalendarItems root; the calendar type, view, status and priority sets that follow are
    ''' separate lookups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CalendarItems() As DataServiceQuery(Of CalendarItem)
        Get
            If (Me._CalendarItems Is Nothing) Then
                Me._CalendarItems = MyBase.CreateQuery(Of CalendarItem)("CalendarItems")
            End If
            Return Me._CalendarItems
        End Get
    End Property
    Private _CalendarItems As DataServiceQuery(Of CalendarItem)
    
    ''' <summary>
    ''' CalendarTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CalendarTypes() As DataServiceQuery(Of CalendarType)
        Get
            If (Me._CalendarTypes Is Nothing) Then
                Me._CalendarTypes = MyBase.CreateQuery(Of CalendarType)("CalendarTypes")
            End If
            Return Me._CalendarTypes
        End Get
    End Property
    Private _CalendarTypes As DataServiceQuery(Of CalendarType)
    
    ''' <summary>
    ''' CalendarViewTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CalendarViewTypes() As DataServiceQuery(Of CalendarViewType)
        Get
            If (Me._CalendarViewTypes Is Nothing) Then
                Me._CalendarViewTypes = MyBase.CreateQuery(Of CalendarViewType)("CalendarViewTypes")
            End If
            Return Me._CalendarViewTypes
        End Get
    End Property
    Private _CalendarViewTypes As DataServiceQuery(Of CalendarViewType)
    
    ''' <summary>
    ''' CalendarItemTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CalendarItemTypes() As DataServiceQuery(Of CalendarItemType)
        Get
            If (Me._CalendarItemTypes Is Nothing) Then
                Me._CalendarItemTypes = MyBase.CreateQuery(Of CalendarItemType)("CalendarItemTypes")
            End If
            Return Me._CalendarItemTypes
        End Get
    End Property
    Private _CalendarItemTypes As DataServiceQuery(Of CalendarItemType)
    
    ''' <summary>
    ''' CalendarItemStatusTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CalendarItemStatusTypes() As DataServiceQuery(Of CalendarItemStatusType)
        Get
            If (Me._CalendarItemStatusTypes Is Nothing) Then
                Me._CalendarItemStatusTypes = MyBase.CreateQuery(Of CalendarItemStatusType)("CalendarItemStatusTypes")
            End If
            Return Me._CalendarItemStatusTypes
        End Get
    End Property
    Private _CalendarItemStatusTypes As DataServiceQuery(Of CalendarItemStatusType)
    
    ''' <summary>
    ''' CalendarItemPriorityTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CalendarItemPriorityTypes() As DataServiceQuery(Of CalendarItemPriorityType)
        Get
            If (Me._CalendarItemPriorityTypes Is Nothing) Then
                Me._CalendarItemPriorityTypes = MyBase.CreateQuery(Of CalendarItemPriorityType)("CalendarItemPriorityTypes")
            End If
            Return Me._CalendarItemPriorityTypes
        End Get
    End Property
    Private _CalendarItemPriorityTypes As DataServiceQuery(Of CalendarItemPriorityType)
    
    ''' <summary>
    ''' Calendars root; its class Calendar is mapped to "Solnenia.Api.Models.Calendar" on inserts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property Calendars() As DataServiceQuery(Of Calendar)
        Get
            If (Me._Calendars Is Nothing) Then
                Me._Calendars = MyBase.CreateQuery(Of Calendar)("Calendars")
            End If
            Return Me._Calendars
        End Get
    End Property
    Private _Calendars As DataServiceQuery(Of Calendar)
    
    ''' <summary>
    ''' EmailFromSettings root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EmailFromSettings() As DataServiceQuery(Of EmailFromSetting)
        Get
            If (Me._EmailFromSettings Is Nothing) Then
                Me._EmailFromSettings = MyBase.CreateQuery(Of EmailFromSetting)("EmailFromSettings")
            End If
            Return Me._EmailFromSettings
        End Get
    End Property
    Private _EmailFromSettings As DataServiceQuery(Of EmailFromSetting)
    
    ''' <summary>
    ''' EmailTemplates root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property EmailTemplates() As DataServiceQuery(Of EmailTemplate)
        Get
            If (Me._EmailTemplates Is Nothing) Then
                Me._EmailTemplates = MyBase.CreateQuery(Of EmailTemplate)("EmailTemplates")
            End If
            Return Me._EmailTemplates
        End Get
    End Property
    Private _EmailTemplates As DataServiceQuery(Of EmailTemplate)
    
    ''' <summary>
    ''' "WebCategories" holds WebCategory; WebCategoryItems below is a separate set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property WebCategories() As DataServiceQuery(Of WebCategory)
        Get
            If (Me._WebCategories Is Nothing) Then
                Me._WebCategories = MyBase.CreateQuery(Of WebCategory)("WebCategories")
            End If
            Return Me._WebCategories
        End Get
    End Property
    Private _WebCategories As DataServiceQuery(Of WebCategory)
    
    ''' <summary>
    ''' WebCategoryItems root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property WebCategoryItems() As DataServiceQuery(Of WebCategoryItem)
        Get
            If (Me._WebCategoryItems Is Nothing) Then
                Me._WebCategoryItems = MyBase.CreateQuery(Of WebCategoryItem)("WebCategoryItems")
            End If
            Return Me._WebCategoryItems
        End Get
    End Property
    Private _WebCategoryItems As DataServiceQuery(Of WebCategoryItem)
    
    ''' <summary>
    ''' PartyGuests root; separate from both Parties and Guests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PartyGuests() As DataServiceQuery(Of PartyGuest)
        Get
            If (Me._PartyGuests Is Nothing) Then
                Me._PartyGuests = MyBase.CreateQuery(Of PartyGuest)("PartyGuests")
            End If
            Return Me._PartyGuests
        End Get
    End Property
    Private _PartyGuests As DataServiceQuery(Of PartyGuest)
    
    ''' <summary>
    ''' PointTransactionTypes root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PointTransactionTypes() As DataServiceQuery(Of PointTransactionType)
        Get
            If (Me._PointTransactionTypes Is Nothing) Then
                Me._PointTransactionTypes = MyBase.CreateQuery(Of PointTransactionType)("PointTransactionTypes")
            End If
            Return Me._PointTransactionTypes
        End Get
    End Property
    Private _PointTransactionTypes As DataServiceQuery(Of PointTransactionType)
    
    ''' <summary>
    ''' PointTransactions root, cached like the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property PointTransactions() As DataServiceQuery(Of PointTransaction)
        Get
            If (Me._PointTransactions Is Nothing) Then
                Me._PointTransactions = MyBase.CreateQuery(Of PointTransaction)("PointTransactions")
            End If
            Return Me._PointTransactions
        End Get
    End Property
    Private _PointTransactions As DataServiceQuery(Of PointTransaction)
    
    ''' <summary>
    ''' CustomerLeads root; it follows the same lazy pattern as Customers at the top of the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public ReadOnly Property CustomerLeads() As DataServiceQuery(Of CustomerLead)
        Get
            If (Me._CustomerLeads Is Nothing) Then
                Me._CustomerLeads = MyBase.CreateQuery(Of CustomerLead)("CustomerLeads")
            End If
            Return Me._CustomerLeads
        End Get
    End Property
    ''' <summary>
    ''' Last of the per-set caches; each stays Nothing until its property is read.
    ''' </summary>
    Private _CustomerLeads As DataServiceQuery(Of CustomerLead)
    
    '''<summary>
    '''Adds the specified object to the Customers collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomers(ByVal customer As Customer)
        ' AddObject puts customer in the Added state under the "Customers" set. Only this object
        ' is tracked: related objects need their own AddTo calls, and links through AddLink or
        ' SetLink, before SaveChanges sends them. Adding an object the context already tracks
        ' throws InvalidOperationException.
        MyBase.AddObject("Customers", customer)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Ranks collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToRanks(ByVal rank As Rank)
        ' The set literal must equal the one in the Ranks property, or the insert goes to a
        ' different address than reads come from.
        MyBase.AddObject("Ranks", rank)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerTypes(ByVal customerType As CustomerType)
        ' The parameter type limits this method to CustomerType. The inherited AddObject is Public
        ' and accepts any object, so this check holds only for callers that use the wrapper.
        MyBase.AddObject("CustomerTypes", customerType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PriceTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPriceTypes(ByVal priceType As PriceType)
        ' Same pattern; SaveChanges later writes "Solnenia.Api.Models.PriceType" as the type name
        ' through ResolveNameFromType.
        MyBase.AddObject("PriceTypes", priceType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerStatuses(ByVal customerStatus As CustomerStatus)
        ' Queues the status for insertion; nothing reaches the server before SaveChanges.
        MyBase.AddObject("CustomerStatuses", customerStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerSocialNetworks collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerSocialNetworks(ByVal customerSocialNetwork As CustomerSocialNetwork)
        ' Queues the object under "CustomerSocialNetworks"; links to a Customer are added
        ' separately.
        MyBase.AddObject("CustomerSocialNetworks", customerSocialNetwork)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the SocialNetworks collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToSocialNetworks(ByVal socialNetwork As SocialNetwork)
        ' Same pattern for "SocialNetworks".
        MyBase.AddObject("SocialNetworks", socialNetwork)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Orders collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToOrders(ByVal order As Order)
        ' Only the order itself is added. Its details need AddToOrderDetails, plus links if the
        ' service expects them.
        MyBase.AddObject("Orders", order)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the OrderDetails collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToOrderDetails(ByVal orderDetail As OrderDetail)
        ' Queues an OrderDetail under "OrderDetails".
        MyBase.AddObject("OrderDetails", orderDetail)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Payments collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPayments(ByVal payment As Payment)
        ' Queues a Payment; a payment already tracked from a query cannot be added again.
        MyBase.AddObject("Payments", payment)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PaymentTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPaymentTypes(ByVal paymentType As PaymentType)
        ' Same pattern for "PaymentTypes".
        MyBase.AddObject("PaymentTypes", paymentType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CreditCardTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCreditCardTypes(ByVal creditCardType As CreditCardType)
        ' Same pattern for "CreditCardTypes".
        MyBase.AddObject("CreditCardTypes", creditCardType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the OrderStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToOrderStatuses(ByVal orderStatus As OrderStatus)
        ' Same pattern for "OrderStatuses".
        MyBase.AddObject("OrderStatuses", orderStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Warehouses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToWarehouses(ByVal warehouse As Warehouse)
        ' Queues a Warehouse under "Warehouses".
        MyBase.AddObject("Warehouses", warehouse)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the WarehouseCurrencies collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToWarehouseCurrencies(ByVal warehouseCurrency As WarehouseCurrency)
        ' Queues a WarehouseCurrency under "WarehouseCurrencies".
        MyBase.AddObject("WarehouseCurrencies", warehouseCurrency)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Currencies collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCurrencies(ByVal currency As Currency)
        ' The set literal is "Currencies" while the class is Currency.
        MyBase.AddObject("Currencies", currency)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ShipMethods collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToShipMethods(ByVal shipMethod As ShipMethod)
        ' Same pattern for "ShipMethods".
        MyBase.AddObject("ShipMethods", shipMethod)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ShipCarriers collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToShipCarriers(ByVal shipCarrier As ShipCarrier)
        ' Same pattern for "ShipCarriers".
        MyBase.AddObject("ShipCarriers", shipCarrier)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the OrderTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToOrderTypes(ByVal orderType As OrderType)
        ' Same pattern for "OrderTypes".
        MyBase.AddObject("OrderTypes", orderType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Parties collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToParties(ByVal party As Party)
        ' Inserts go to "Parties" with the type name "Solnenia.Api.Models.Party".
        MyBase.AddObject("Parties", party)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PartyTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPartyTypes(ByVal partyType As PartyType)
        ' Same pattern for "PartyTypes".
        MyBase.AddObject("PartyTypes", partyType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PartyStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPartyStatuses(ByVal partyStatus As PartyStatus)
        ' Same pattern for "PartyStatuses".
        MyBase.AddObject("PartyStatuses", partyStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Languages collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToLanguages(ByVal language As Language)
        ' Same pattern for "Languages".
        MyBase.AddObject("Languages", language)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Guests collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToGuests(ByVal guest As Guest)
        ' Queues a Guest under "Guests".
        MyBase.AddObject("Guests", guest)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the GuestStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToGuestStatuses(ByVal guestStatus As GuestStatus)
        ' Same pattern for "GuestStatuses".
        MyBase.AddObject("GuestStatuses", guestStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the GuestSocialNetworks collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToGuestSocialNetworks(ByVal guestSocialNetwork As GuestSocialNetwork)
        ' Same pattern for "GuestSocialNetworks".
        MyBase.AddObject("GuestSocialNetworks", guestSocialNetwork)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EmailAttachments collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmailAttachments(ByVal emailAttachment As EmailAttachment)
        ' Queues an EmailAttachment; the owning Email is added on its own.
        MyBase.AddObject("EmailAttachments", emailAttachment)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Emails collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmails(ByVal email As Email)
        ' Queues an Email under "Emails".
        MyBase.AddObject("Emails", email)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EmailFolders collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmailFolders(ByVal emailFolder As EmailFolder)
        ' Same pattern for "EmailFolders".
        MyBase.AddObject("EmailFolders", emailFolder)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EmailFolderTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmailFolderTypes(ByVal emailFolderType As EmailFolderType)
        ' Same pattern for "EmailFolderTypes".
        MyBase.AddObject("EmailFolderTypes", emailFolderType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EmailStatusTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmailStatusTypes(ByVal emailStatusType As EmailStatusType)
        ' Same pattern for "EmailStatusTypes".
        MyBase.AddObject("EmailStatusTypes", emailStatusType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the AutoOrders collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToAutoOrders(ByVal autoOrder As AutoOrder)
        ' Queues an AutoOrder; its details and schedules use their own AddTo methods.
        MyBase.AddObject("AutoOrders", autoOrder)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the AutoOrderDetails collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToAutoOrderDetails(ByVal autoOrderDetail As AutoOrderDetail)
        ' Same pattern for "AutoOrderDetails".
        MyBase.AddObject("AutoOrderDetails", autoOrderDetail)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the AutoOrderSchedules collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToAutoOrderSchedules(ByVal autoOrderSchedule As AutoOrderSchedule)
        ' Same pattern for "AutoOrderSchedules".
        MyBase.AddObject("AutoOrderSchedules", autoOrderSchedule)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the AutoOrderStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToAutoOrderStatuses(ByVal autoOrderStatus As AutoOrderStatus)
        ' Same pattern for "AutoOrderStatuses".
        MyBase.AddObject("AutoOrderStatuses", autoOrderStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the FrequencyTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToFrequencyTypes(ByVal frequencyType As FrequencyType)
        ' Same pattern for "FrequencyTypes".
        MyBase.AddObject("FrequencyTypes", frequencyType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the AutoOrderPaymentTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToAutoOrderPaymentTypes(ByVal autoOrderPaymentType As AutoOrderPaymentType)
        ' Same pattern for "AutoOrderPaymentTypes".
        MyBase.AddObject("AutoOrderPaymentTypes", autoOrderPaymentType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the AutoOrderProcessTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToAutoOrderProcessTypes(ByVal autoOrderProcessType As AutoOrderProcessType)
        ' Same pattern for "AutoOrderProcessTypes".
        MyBase.AddObject("AutoOrderProcessTypes", autoOrderProcessType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Items collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItems(ByVal item As Item)
        ' Queues an Item under "Items".
        MyBase.AddObject("Items", item)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemTypes(ByVal itemType As ItemType)
        ' Same pattern for "ItemTypes".
        MyBase.AddObject("ItemTypes", itemType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemGroupMembers collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemGroupMembers(ByVal itemGroupMember As ItemGroupMember)
        ' Same pattern for "ItemGroupMembers".
        MyBase.AddObject("ItemGroupMembers", itemGroupMember)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemDynamicKitCategoryMembers collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemDynamicKitCategoryMembers(ByVal itemDynamicKitCategoryMember As ItemDynamicKitCategoryMember)
        ' Uses "ItemDynamicKitCategoryMembers", which is not the same set as
        ' "ItemDynamicKitCategoryItemMembers".
        MyBase.AddObject("ItemDynamicKitCategoryMembers", itemDynamicKitCategoryMember)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemDynamicKitCategories collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemDynamicKitCategories(ByVal itemDynamicKitCategory As ItemDynamicKitCategory)
        ' The set literal is "ItemDynamicKitCategories" for class ItemDynamicKitCategory.
        MyBase.AddObject("ItemDynamicKitCategories", itemDynamicKitCategory)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemDynamicKitCategoryItemMembers collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemDynamicKitCategoryItemMembers(ByVal itemDynamicKitCategoryItemMember As ItemDynamicKitCategoryItemMember)
        ' Must match the ItemDynamicKitCategoryItemMembers property literal exactly.
        MyBase.AddObject("ItemDynamicKitCategoryItemMembers", itemDynamicKitCategoryItemMember)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemPointAccounts collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemPointAccounts(ByVal itemPointAccount As ItemPointAccount)
        ' Same pattern for "ItemPointAccounts".
        MyBase.AddObject("ItemPointAccounts", itemPointAccount)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PointAccounts collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPointAccounts(ByVal pointAccount As PointAccount)
        ' Same pattern for "PointAccounts".
        MyBase.AddObject("PointAccounts", pointAccount)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemSubscriptions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemSubscriptions(ByVal itemSubscription As ItemSubscription)
        ' Same pattern for "ItemSubscriptions".
        MyBase.AddObject("ItemSubscriptions", itemSubscription)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Subscriptions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToSubscriptions(ByVal subscription As Subscription)
        ' Same pattern for "Subscriptions".
        MyBase.AddObject("Subscriptions", subscription)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemPrices collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemPrices(ByVal itemPrice As ItemPrice)
        ' Same pattern for "ItemPrices".
        MyBase.AddObject("ItemPrices", itemPrice)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemWarehousePrices collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemWarehousePrices(ByVal itemWarehousePrice As ItemWarehousePrice)
        ' Same pattern for "ItemWarehousePrices".
        MyBase.AddObject("ItemWarehousePrices", itemWarehousePrice)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemLanguages collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemLanguages(ByVal itemLanguage As ItemLanguage)
        ' Same pattern for "ItemLanguages".
        MyBase.AddObject("ItemLanguages", itemLanguage)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemStaticKitMembers collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemStaticKitMembers(ByVal itemStaticKitMember As ItemStaticKitMember)
        ' Same pattern for "ItemStaticKitMembers".
        MyBase.AddObject("ItemStaticKitMembers", itemStaticKitMember)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ItemWarehouses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToItemWarehouses(ByVal itemWarehouse As ItemWarehouse)
        ' Same pattern for "ItemWarehouses".
        MyBase.AddObject("ItemWarehouses", itemWarehouse)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EnrollerTree collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEnrollerTree(ByVal enrollerNode As EnrollerNode)
        ' The set name "EnrollerTree" differs from the class EnrollerNode. The request goes to
        ' EnrollerTree, and the type name written is "Solnenia.Api.Models.EnrollerNode".
        MyBase.AddObject("EnrollerTree", enrollerNode)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EnrollerTreePeriodVolumes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEnrollerTreePeriodVolumes(ByVal enrollerNodePeriodVolume As EnrollerNodePeriodVolume)
        ' Set "EnrollerTreePeriodVolumes", class EnrollerNodePeriodVolume.
        MyBase.AddObject("EnrollerTreePeriodVolumes", enrollerNodePeriodVolume)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PeriodVolumes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPeriodVolumes(ByVal periodVolume As PeriodVolume)
        ' Same pattern for "PeriodVolumes".
        MyBase.AddObject("PeriodVolumes", periodVolume)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Periods collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPeriods(ByVal period As Period)
        ' Same pattern for "Periods".
        MyBase.AddObject("Periods", period)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PeriodTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPeriodTypes(ByVal periodType As PeriodType)
        ' Same pattern for "PeriodTypes".
        MyBase.AddObject("PeriodTypes", periodType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the UniLevelTree collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToUniLevelTree(ByVal uniLevelNode As UniLevelNode)
        ' Set "UniLevelTree", class UniLevelNode.
        MyBase.AddObject("UniLevelTree", uniLevelNode)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the UniLevelTreePeriodVolumes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToUniLevelTreePeriodVolumes(ByVal uniLevelNodePeriodVolume As UniLevelNodePeriodVolume)
        ' Set "UniLevelTreePeriodVolumes", class UniLevelNodePeriodVolume.
        MyBase.AddObject("UniLevelTreePeriodVolumes", uniLevelNodePeriodVolume)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the BinaryTree collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToBinaryTree(ByVal binaryNode As BinaryNode)
        ' Set "BinaryTree", class BinaryNode.
        MyBase.AddObject("BinaryTree", binaryNode)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the BinaryTreePeriodVolumes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToBinaryTreePeriodVolumes(ByVal binaryNodePeriodVolume As BinaryNodePeriodVolume)
        ' Set "BinaryTreePeriodVolumes", class BinaryNodePeriodVolume.
        MyBase.AddObject("BinaryTreePeriodVolumes", binaryNodePeriodVolume)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerContacts collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerContacts(ByVal customerContact As CustomerContact)
        ' Same pattern for "CustomerContacts".
        MyBase.AddObject("CustomerContacts", customerContact)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerAccounts collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerAccounts(ByVal customerAccount As CustomerAccount)
        ' Same pattern for "CustomerAccounts".
        MyBase.AddObject("CustomerAccounts", customerAccount)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the SubscriptionStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToSubscriptionStatuses(ByVal subscriptionStatus As SubscriptionStatus)
        ' Same pattern for "SubscriptionStatuses".
        MyBase.AddObject("SubscriptionStatuses", subscriptionStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerSubscriptions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerSubscriptions(ByVal customerSubscription As CustomerSubscription)
        ' Same pattern for "CustomerSubscriptions".
        MyBase.AddObject("CustomerSubscriptions", customerSubscription)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerPointAccounts collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerPointAccounts(ByVal customerPointAccount As CustomerPointAccount)
        ' Same pattern for "CustomerPointAccounts".
        MyBase.AddObject("CustomerPointAccounts", customerPointAccount)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CommissionRuns collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCommissionRuns(ByVal commissionRun As CommissionRun)
        ' Same pattern for "CommissionRuns".
        MyBase.AddObject("CommissionRuns", commissionRun)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Commissions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCommissions(ByVal commission As Commission)
        ' Same pattern for "Commissions".
        MyBase.AddObject("Commissions", commission)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CommissionBonuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCommissionBonuses(ByVal commissionBonus As CommissionBonus)
        ' The set literal is "CommissionBonuses" for class CommissionBonus.
        MyBase.AddObject("CommissionBonuses", commissionBonus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CommissionDetails collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCommissionDetails(ByVal commissionDetail As CommissionDetail)
        ' Same pattern for "CommissionDetails".
        MyBase.AddObject("CommissionDetails", commissionDetail)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerExtendedGroups collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerExtendedGroups(ByVal customerExtendedGroup As CustomerExtendedGroup)
        ' Same pattern for "CustomerExtendedGroups".
        MyBase.AddObject("CustomerExtendedGroups", customerExtendedGroup)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerExtendedDetails collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerExtendedDetails(ByVal customerExtendedDetail As CustomerExtendedDetail)
        ' Same pattern for "CustomerExtendedDetails".
        MyBase.AddObject("CustomerExtendedDetails", customerExtendedDetail)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PayoutBills collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPayoutBills(ByVal payoutBill As PayoutBill)
        ' Same pattern for "PayoutBills".
        MyBase.AddObject("PayoutBills", payoutBill)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Payouts collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPayouts(ByVal payout As Payout)
        ' Same pattern for "Payouts".
        MyBase.AddObject("Payouts", payout)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PayoutTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPayoutTypes(ByVal payoutType As PayoutType)
        ' Same pattern for "PayoutTypes".
        MyBase.AddObject("PayoutTypes", payoutType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Bills collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToBills(ByVal bill As Bill)
        ' Queues a Bill under "Bills".
        MyBase.AddObject("Bills", bill)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the BillStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToBillStatuses(ByVal billStatus As BillStatus)
        ' Same pattern for "BillStatuses".
        MyBase.AddObject("BillStatuses", billStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the BillTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToBillTypes(ByVal billType As BillType)
        ' Same pattern for "BillTypes".
        MyBase.AddObject("BillTypes", billType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Countries collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCountries(ByVal country As Country)
        ' The set literal is "Countries" for class Country.
        MyBase.AddObject("Countries", country)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CountryRegions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCountryRegions(ByVal countryRegion As CountryRegion)
        ' Same pattern for "CountryRegions".
        MyBase.AddObject("CountryRegions", countryRegion)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerSites collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerSites(ByVal customerSite As CustomerSite)
        ' Same pattern for "CustomerSites".
        MyBase.AddObject("CustomerSites", customerSite)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerPayoutSettings collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerPayoutSettings(ByVal customerPayoutSetting As CustomerPayoutSetting)
        ' Same pattern for "CustomerPayoutSettings".
        MyBase.AddObject("CustomerPayoutSettings", customerPayoutSetting)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the TaxAddressTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToTaxAddressTypes(ByVal taxAddressType As TaxAddressType)
        ' Same pattern for "TaxAddressTypes".
        MyBase.AddObject("TaxAddressTypes", taxAddressType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the TaxNameTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToTaxNameTypes(ByVal taxNameType As TaxNameType)
        ' Same pattern for "TaxNameTypes".
        MyBase.AddObject("TaxNameTypes", taxNameType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the TaxCodeTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToTaxCodeTypes(ByVal taxCodeType As TaxCodeType)
        ' Same pattern for "TaxCodeTypes".
        MyBase.AddObject("TaxCodeTypes", taxCodeType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerInquiries collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerInquiries(ByVal customerInquiry As CustomerInquiry)
        ' The set literal is "CustomerInquiries" for class CustomerInquiry.
        MyBase.AddObject("CustomerInquiries", customerInquiry)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerInquiryCategories collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerInquiryCategories(ByVal customerInquiryCategory As CustomerInquiryCategory)
        ' Same pattern for "CustomerInquiryCategories".
        MyBase.AddObject("CustomerInquiryCategories", customerInquiryCategory)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerInquiryTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerInquiryTypes(ByVal customerInquiryType As CustomerInquiryType)
        ' Same pattern for "CustomerInquiryTypes".
        MyBase.AddObject("CustomerInquiryTypes", customerInquiryType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerInquiryStatuses collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerInquiryStatuses(ByVal customerInquiryStatus As CustomerInquiryStatus)
        ' Same pattern for "CustomerInquiryStatuses".
        MyBase.AddObject("CustomerInquiryStatuses", customerInquiryStatus)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Sessions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToSessions(ByVal session As Session)
        ' Queues a Session under "Sessions".
        MyBase.AddObject("Sessions", session)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PeriodRankScores collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPeriodRankScores(ByVal periodRankScore As PeriodRankScore)
        ' Same pattern for "PeriodRankScores".
        MyBase.AddObject("PeriodRankScores", periodRankScore)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PaymentTotals collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPaymentTotals(ByVal paymentTotal As PaymentTotal)
        ' Same pattern for "PaymentTotals".
        MyBase.AddObject("PaymentTotals", paymentTotal)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the NodeSearchResults collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToNodeSearchResults(ByVal nodeSearchResult As NodeSearchResult)
        ' Same pattern for "NodeSearchResults".
        MyBase.AddObject("NodeSearchResults", nodeSearchResult)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerWall collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerWall(ByVal wallItem As WallItem)
        ' The set is "CustomerWall" while the class is WallItem. The POST address uses
        ' CustomerWall, and the type name written is "Solnenia.Api.Models.WallItem".
        MyBase.AddObject("CustomerWall", wallItem)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the ImageFiles collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToImageFiles(ByVal imageFile As ImageFile)
        ' Same pattern for "ImageFiles".
        MyBase.AddObject("ImageFiles", imageFile)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CalendarItems collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendarItems(ByVal calendarItem As CalendarItem)
        ' Same pattern for "CalendarItems".
        MyBase.AddObject("CalendarItems", calendarItem)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CalendarTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendarTypes(ByVal calendarType As CalendarType)
        ' Same pattern for "CalendarTypes".
        MyBase.AddObject("CalendarTypes", calendarType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CalendarViewTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendarViewTypes(ByVal calendarViewType As CalendarViewType)
        ' Same pattern for "CalendarViewTypes".
        MyBase.AddObject("CalendarViewTypes", calendarViewType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CalendarItemTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendarItemTypes(ByVal calendarItemType As CalendarItemType)
        ' Same pattern for "CalendarItemTypes".
        MyBase.AddObject("CalendarItemTypes", calendarItemType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CalendarItemStatusTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendarItemStatusTypes(ByVal calendarItemStatusType As CalendarItemStatusType)
        ' Same pattern for "CalendarItemStatusTypes".
        MyBase.AddObject("CalendarItemStatusTypes", calendarItemStatusType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CalendarItemPriorityTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendarItemPriorityTypes(ByVal calendarItemPriorityType As CalendarItemPriorityType)
        ' Same pattern for "CalendarItemPriorityTypes".
        MyBase.AddObject("CalendarItemPriorityTypes", calendarItemPriorityType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the Calendars collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCalendars(ByVal calendar As Calendar)
        ' Same pattern for "Calendars".
        MyBase.AddObject("Calendars", calendar)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EmailFromSettings collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmailFromSettings(ByVal emailFromSetting As EmailFromSetting)
        ' Same pattern for "EmailFromSettings".
        MyBase.AddObject("EmailFromSettings", emailFromSetting)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the EmailTemplates collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToEmailTemplates(ByVal emailTemplate As EmailTemplate)
        ' Same pattern for "EmailTemplates".
        MyBase.AddObject("EmailTemplates", emailTemplate)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the WebCategories collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToWebCategories(ByVal webCategory As WebCategory)
        ' The set literal is "WebCategories" for class WebCategory.
        MyBase.AddObject("WebCategories", webCategory)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the WebCategoryItems collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToWebCategoryItems(ByVal webCategoryItem As WebCategoryItem)
        ' Same pattern for "WebCategoryItems".
        MyBase.AddObject("WebCategoryItems", webCategoryItem)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PartyGuests collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPartyGuests(ByVal partyGuest As PartyGuest)
        ' Same pattern for "PartyGuests"; the Party and Guest it refers to are added or linked
        ' separately.
        MyBase.AddObject("PartyGuests", partyGuest)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PointTransactionTypes collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPointTransactionTypes(ByVal pointTransactionType As PointTransactionType)
        ' Same pattern for "PointTransactionTypes".
        MyBase.AddObject("PointTransactionTypes", pointTransactionType)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the PointTransactions collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToPointTransactions(ByVal pointTransaction As PointTransaction)
        ' Same pattern for "PointTransactions".
        MyBase.AddObject("PointTransactions", pointTransaction)
    End Sub
    
    '''<summary>
    '''Adds the specified object to the CustomerLeads collection.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Sub AddToCustomerLeads(ByVal customerLead As CustomerLead)
        ' Same pattern for "CustomerLeads". Updates and deletions of tracked objects use the
        ' inherited UpdateObject and DeleteObject, which need no set name.
        MyBase.AddObject("CustomerLeads", customerLead)
    End Sub
    
End Class

End Namespace
