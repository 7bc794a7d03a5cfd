' Defines plain data classes that carry the results of an XML web service between the service and
' its callers. The XML serializer reads and writes them, not hand-written code. Each class keeps
' private backing fields behind public read/write properties with no logic, so every property
' becomes an XML element of the same name, and the shape of these classes is the wire contract.
' The classes share no state and need no call order. GuestResponse is the widest record; ApiResult
' carries a status, error texts and a key; the other classes are small records filled from one
' response element each.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    ''' <summary>
    ''' The attributes on each class work together as follows. Serializable lets runtime formatters
    ''' copy the private fields. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") opens the file as code rather than in a designer. XmlType ties the
    ''' type to the service's XML namespace, which must match what the service sends, or
    ''' deserialization finds no elements and leaves every property at its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GuestResponse
        
        ''' <summary>
        ''' Value-type fields such as this Integer can't be Nothing. If the element is absent from a
        ''' response, the field stays 0 rather than signalling "missing", so callers can't tell an
        ''' omitted ID from a real zero.
        ''' </summary>
        Private guestIDField As Integer
        
        ''' <summary>
        ''' Nullable, unlike the required HostID below. A guest can come back with no customer link,
        ''' and HasValue is the way to tell that case apart.
        ''' </summary>
        Private customerIDField As System.Nullable(Of Integer)
        
        Private hostIDField As Integer
        
        Private firstNameField As String
        
        Private middleNameField As String
        
        Private lastNameField As String
        
        Private nameSuffixField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' Typed as Gender, not as a string. The serializer has to map the element's text onto that
        ''' type, so a value the type doesn't know makes deserialization of the whole response
        ''' throw.
        ''' </summary>
        Private genderField As Gender
        
        ''' <summary>
        ''' Kept as a raw Integer. No mapping of its values appears here, so any interpretation of
        ''' the status codes belongs to the calling code.
        ''' </summary>
        Private guestStatusField As Integer
        
        Private languageIDField As System.Nullable(Of Integer)
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private address3Field As String
        
        Private cityField As String
        
        Private countyField As String
        
        Private stateField As String
        
        Private zipField As String
        
        Private countryField As String
        
        Private phoneField As String
        
        Private phone2Field As String
        
        Private mobilePhoneField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' Fifteen untyped string slots with no names of their own. Their meaning is set by whoever
        ''' fills them, and a null string simply produces no element on the wire.
        ''' </summary>
        Private field1Field As String
        
        Private field2Field As String
        
        Private field3Field As String
        
        Private field4Field As String
        
        Private field5Field As String
        
        Private field6Field As String
        
        Private field7Field As String
        
        Private field8Field As String
        
        Private field9Field As String
        
        Private field10Field As String
        
        Private field11Field As String
        
        Private field12Field As String
        
        Private field13Field As String
        
        Private field14Field As String
        
        Private field15Field As String
        
        ''' <summary>
        ''' Five optional dates paired with the string slots above. Being nullable, each one can be
        ''' cleared instead of holding a default date.
        ''' </summary>
        Private date1Field As System.Nullable(Of Date)
        
        Private date2Field As System.Nullable(Of Date)
        
        Private date3Field As System.Nullable(Of Date)
        
        Private date4Field As System.Nullable(Of Date)
        
        Private date5Field As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Non-nullable, so an unset value is Date.MinValue (year 1). That value is still
        ''' serialized as a real date, because the serializer can't omit a plain Date.
        ''' </summary>
        Private createdDateField As Date
        
        Private modifiedDateField As Date
        
        ''' <summary>
        ''' Each element is named after its property. Renaming a property, or reordering the
        ''' declarations that set element order, changes the XML that the peer expects.
        ''' </summary>
        Public Property GuestID() As Integer
            Get
                Return Me.guestIDField
            End Get
            Set
                Me.guestIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing value go out as an empty element flagged xsi:nil instead of
        ''' being dropped. On input, that nil flag deserializes back to Nothing rather than to 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerID() As System.Nullable(Of Integer)
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property HostID() As Integer
            Get
                Return Me.hostIDField
            End Get
            Set
                Me.hostIDField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property NameSuffix() As String
            Get
                Return Me.nameSuffixField
            End Get
            Set
                Me.nameSuffixField = value
            End Set
        End Property
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, and Visual Basic accepts that. Inside the As
        ''' clause, Gender still resolves to the type, while the element on the wire is called
        ''' Gender.
        ''' </summary>
        Public Property Gender() As Gender
            Get
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned exactly as received; no check limits the range of the code.
        ''' </summary>
        Public Property GuestStatus() As Integer
            Get
                Return Me.guestStatusField
            End Get
            Set
                Me.guestStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as CustomerID. A missing language is sent as xsi:nil instead of as 0,
        ''' which a receiver could mistake for a real language ID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LanguageID() As System.Nullable(Of Integer)
            Get
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The address, phone and email strings below are stored exactly as given. Nothing here
        ''' trims, validates or formats them, and Nothing is a legal value for each.
        ''' </summary>
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        Public Property Address3() As String
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        Public Property MobilePhone() As String
            Get
                Return Me.mobilePhoneField
            End Get
            Set
                Me.mobilePhoneField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-form slot number one. Like its siblings it has no XmlElement attribute, so Nothing
        ''' omits the element entirely instead of writing xsi:nil.
        ''' </summary>
        Public Property Field1() As String
            Get
                Return Me.field1Field
            End Get
            Set
                Me.field1Field = value
            End Set
        End Property
        
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set
                Me.field2Field = value
            End Set
        End Property
        
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set
                Me.field3Field = value
            End Set
        End Property
        
        Public Property Field4() As String
            Get
                Return Me.field4Field
            End Get
            Set
                Me.field4Field = value
            End Set
        End Property
        
        Public Property Field5() As String
            Get
                Return Me.field5Field
            End Get
            Set
                Me.field5Field = value
            End Set
        End Property
        
        Public Property Field6() As String
            Get
                Return Me.field6Field
            End Get
            Set
                Me.field6Field = value
            End Set
        End Property
        
        Public Property Field7() As String
            Get
                Return Me.field7Field
            End Get
            Set
                Me.field7Field = value
            End Set
        End Property
        
        Public Property Field8() As String
            Get
                Return Me.field8Field
            End Get
            Set
                Me.field8Field = value
            End Set
        End Property
        
        Public Property Field9() As String
            Get
                Return Me.field9Field
            End Get
            Set
                Me.field9Field = value
            End Set
        End Property
        
        Public Property Field10() As String
            Get
                Return Me.field10Field
            End Get
            Set
                Me.field10Field = value
            End Set
        End Property
        
        Public Property Field11() As String
            Get
                Return Me.field11Field
            End Get
            Set
                Me.field11Field = value
            End Set
        End Property
        
        Public Property Field12() As String
            Get
                Return Me.field12Field
            End Get
            Set
                Me.field12Field = value
            End Set
        End Property
        
        Public Property Field13() As String
            Get
                Return Me.field13Field
            End Get
            Set
                Me.field13Field = value
            End Set
        End Property
        
        Public Property Field14() As String
            Get
                Return Me.field14Field
            End Get
            Set
                Me.field14Field = value
            End Set
        End Property
        
        Public Property Field15() As String
            Get
                Return Me.field15Field
            End Get
            Set
                Me.field15Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The date slots carry IsNullable, unlike the string slots. For example, clearing Date1
        ''' emits a nil Date1 element, while clearing Field1 emits nothing at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date1() As System.Nullable(Of Date)
            Get
                Return Me.date1Field
            End Get
            Set
                Me.date1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date2() As System.Nullable(Of Date)
            Get
                Return Me.date2Field
            End Get
            Set
                Me.date2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date3() As System.Nullable(Of Date)
            Get
                Return Me.date3Field
            End Get
            Set
                Me.date3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date4() As System.Nullable(Of Date)
            Get
                Return Me.date4Field
            End Get
            Set
                Me.date4Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date5() As System.Nullable(Of Date)
            Get
                Return Me.date5Field
            End Get
            Set
                Me.date5Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always present in the XML because Date can't be Nothing. A record built locally without
        ''' setting this reports year 1 rather than "unknown".
        ''' </summary>
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as CreatedDate: there is no null state, so the default Date.MinValue is what a
        ''' reader sees when the value was never set.
        ''' </summary>
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                Me.modifiedDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single currency balance. A customer with balances in several currencies would arrive as
    ''' several of these records, each with its own code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerBalanceResponse
        
        Private currencyCodeField As String
        
        Private currencyDescriptionField As String
        
        ''' <summary>
        ''' Decimal rather than Double, so amounts round-trip without binary rounding: a balance of
        ''' 10.10 is read back as exactly 10.10. An absent element leaves 0.
        ''' </summary>
        Private balanceField As Decimal
        
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        Public Property CurrencyDescription() As String
            Get
                Return Me.currencyDescriptionField
            End Get
            Set
                Me.currencyDescriptionField = value
            End Set
        End Property
        
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One shipping option with its price. The ID is what a caller would send back to choose the
    ''' option, and the description is display text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ShipMethodResponse
        
        Private shipMethodIDField As Integer
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Same Decimal treatment as Balance. A missing element reads as 0, which is
        ''' indistinguishable from free shipping.
        ''' </summary>
        Private shippingAmountField As Decimal
        
        Public Property ShipMethodID() As Integer
            Get
                Return Me.shipMethodIDField
            End Get
            Set
                Me.shipMethodIDField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ShippingAmount() As Decimal
            Get
                Return Me.shippingAmountField
            End Get
            Set
                Me.shippingAmountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A social network link for a customer: a network ID, its display name and the profile address
    ''' as a plain string, with no URL check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerSocialNetworksResponse
        
        Private socialNetworkIDField As Integer
        
        Private socialNetworkDescriptionField As String
        
        Private urlField As String
        
        Public Property SocialNetworkID() As Integer
            Get
                Return Me.socialNetworkIDField
            End Get
            Set
                Me.socialNetworkIDField = value
            End Set
        End Property
        
        Public Property SocialNetworkDescription() As String
            Get
                Return Me.socialNetworkDescriptionField
            End Get
            Set
                Me.socialNetworkDescriptionField = value
            End Set
        End Property
        
        Public Property Url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same three members as the customer social network type but a separate XML type. The
    ''' serializer binds it by its own name, so the two classes can't be swapped for each other when
    ''' reading a response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerLeadSocialNetworksResponse
        
        Private socialNetworkIDField As Integer
        
        Private socialNetworkDescriptionField As String
        
        Private urlField As String
        
        Public Property SocialNetworkID() As Integer
            Get
                Return Me.socialNetworkIDField
            End Get
            Set
                Me.socialNetworkIDField = value
            End Set
        End Property
        
        Public Property SocialNetworkDescription() As String
            Get
                Return Me.socialNetworkDescriptionField
            End Get
            Set
                Me.socialNetworkDescriptionField = value
            End Set
        End Property
        
        Public Property Url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry from a customer's wall. It carries its own CustomerID as well as its entry ID, so
    ''' each record names its owner without relying on the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerWallItemResponse
        
        ''' <summary>
        ''' A required Integer here, unlike the nullable CustomerID in GuestResponse, so a missing
        ''' element reads as 0.
        ''' </summary>
        Private customerIDField As Integer
        
        Private wallItemIDField As Integer
        
        Private textField As String
        
        ''' <summary>
        ''' Non-nullable, so an entry with no date element gets Date.MinValue.
        ''' </summary>
        Private entryDateField As Date
        
        ''' <summary>
        ''' Three untyped extra strings, serialized only when they aren't Nothing.
        ''' </summary>
        Private field1Field As String
        
        Private field2Field As String
        
        Private field3Field As String
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property WallItemID() As Integer
            Get
                Return Me.wallItemIDField
            End Get
            Set
                Me.wallItemIDField = value
            End Set
        End Property
        
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
        
        Public Property EntryDate() As Date
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
            End Set
        End Property
        
        Public Property Field1() As String
            Get
                Return Me.field1Field
            End Get
            Set
                Me.field1Field = value
            End Set
        End Property
        
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set
                Me.field2Field = value
            End Set
        End Property
        
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set
                Me.field3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links a payment to an order by ID only; no amounts or dates travel in this record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PaymentsResponse
        
        Private _PaymentIDField As Integer
        
        Private _OrderIDField As Integer
        
        ''' <summary>
        ''' The leading underscore is part of the element name, so the XML must contain _PaymentID
        ''' and _OrderID. Dropping the underscore from either name would stop those values from
        ''' being read, and both would stay 0.
        ''' </summary>
        Public Property _PaymentID() As Integer
            Get
                Return Me._PaymentIDField
            End Get
            Set
                Me._PaymentIDField = value
            End Set
        End Property
        
        Public Property _OrderID() As Integer
            Get
                Return Me._OrderIDField
            End Get
            Set
                Me._OrderIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a customer ID with a file name. Only the name string is carried; no file content
    ''' travels in this record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerFilesResponse
        
        Private customerIDField As Integer
        
        Private fileNameField As String
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The general outcome of a service call. Status gives the result, Errors holds any messages,
    ''' and TransactionKey names the operation. Callers read Status before trusting the other
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ApiResult
        
        ''' <summary>
        ''' Typed as ResultStatus, so an unrecognised status value in the XML makes deserialization
        ''' throw instead of producing a default.
        ''' </summary>
        Private statusField As ResultStatus
        
        ''' <summary>
        ''' A reference array, so it is Nothing until set. Code that loops over Errors has to allow
        ''' for Nothing as well as for an empty array.
        ''' </summary>
        Private errorsField() As String
        
        Private transactionKeyField As String
        
        Public Property Status() As ResultStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a wrapper element named Errors with one child element per string. When the
        ''' array is Nothing the wrapper is left out, and reading such a response leaves the
        ''' property Nothing.
        ''' </summary>
        Public Property Errors() As String()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An opaque string kept as received. It isn't parsed or checked anywhere in this class.
        ''' </summary>
        Public Property TransactionKey() As String
            Get
                Return Me.transactionKeyField
            End Get
            Set
                Me.transactionKeyField = value
            End Set
        End Property
    End Class
    
End Namespace
