' Declares XML-serialized request objects for a customer and guest web API: a customer search
' request, add, remove and list requests for party guests, create and update requests for a guest,
' and get and set requests for a guest's social networks. Each class derives from ApiRequest and
' is a property bag whose accessors store and return private fields without checks, so properties
' can be filled in any order and no instance shares state with another. The XML serialization
' attributes decide what is sent. A property marked IsNullable:=true writes a nil-marked element
' when empty, an unmarked reference property is dropped when Nothing, and an unmarked value type
' is always written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    ''' <summary>
    ''' Holds optional customer criteria. Every scalar member is a Nullable or a string marked
    ''' IsNullable:=true, so an unset value is sent as an explicit nil element rather than left out,
    ''' and the receiver can tell unset from zero or empty. Serializable lets runtime serialization
    ''' copy the private fields, DebuggerStepThrough makes the debugger step over the accessors, and
    ''' XmlType places the type in the service's XML namespace. No constructor is declared, so the
    ''' implicit public parameterless one that XmlSerializer requires exists; adding a constructor
    ''' with parameters removes it unless a parameterless one is also written.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomersRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' When this is Nothing it serializes as a CustomerID element with xsi:nil="true", and when
        ''' it is 42 it serializes as CustomerID containing 42. A plain Integer could not express
        ''' the first case, because its default of 0 would be sent as a real value.
        ''' </summary>
        Private customerIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Starts as Nothing. Because its property has IsNullable:=true, an unset login name still
        ''' produces an element, marked nil, while an empty string produces an empty element with no
        ''' nil marker, so the two states stay distinct in the XML.
        ''' </summary>
        Private loginNameField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private companyField As String
        
        Private emailField As String
        
        Private phoneField As String
        
        Private phone2Field As String
        
        Private mobilePhoneField As String
        
        Private faxField As String
        
        ''' <summary>
        ''' The three address lines are separate fields and separate elements. Nothing here joins
        ''' them, moves text between them or fills a gap when an earlier line is Nothing.
        ''' </summary>
        Private mainAddress1Field As String
        
        Private mainAddress2Field As String
        
        Private mainAddress3Field As String
        
        Private mainCityField As String
        
        Private mainStateField As String
        
        Private mainZipField As String
        
        Private mainCountryField As String
        
        ''' <summary>
        ''' Held as a String rather than a number, so leading zeros, spaces and punctuation in a tax
        ''' identifier pass through unchanged.
        ''' </summary>
        Private taxIDField As String
        
        ''' <summary>
        ''' The two Integer arrays are the only members of this class without an XmlElement
        ''' attribute, so they use the default array form. {1, 3} serializes as a CustomerTypes
        ''' element wrapping int elements holding 1 and 3, an empty array as an empty CustomerTypes
        ''' element, and Nothing as no element at all.
        ''' </summary>
        Private customerTypesField() As Integer
        
        ''' <summary>
        ''' Same layout as the type array, and independent of it. No setter here rejects duplicate,
        ''' negative or zero entries; they are written exactly as given and in the given order.
        ''' </summary>
        Private customerStatusesField() As Integer
        
        ''' <summary>
        ''' Enroller and sponsor follow the same nullable pattern as CustomerID. Setting one to 15
        ''' and leaving the other Nothing sends 15 for the first and a nil element for the second.
        ''' </summary>
        Private enrollerIDField As System.Nullable(Of Integer)
        
        Private sponsorIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Field1 through Field15 are fifteen interchangeable text slots with identical handling.
        ''' Each is written under its own numbered element, so a value placed in Field3 stays under
        ''' Field3 and is never shifted down when lower-numbered slots are Nothing.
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
        ''' CreatedDateStart and CreatedDateEnd are set independently. No code here compares them,
        ''' so either may be set alone, and a start later than the end is passed through unchanged.
        ''' </summary>
        Private createdDateStartField As System.Nullable(Of Date)
        
        Private createdDateEndField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' GreaterThanCustomerID, GreaterThanModifiedDate and BatchSize are stored exactly as
        ''' given, with no range check. A zero, negative or very large value reaches the XML
        ''' unchanged, and Nothing becomes a nil element rather than a default.
        ''' </summary>
        Private greaterThanCustomerIDField As System.Nullable(Of Integer)
        
        Private greaterThanModifiedDateField As System.Nullable(Of Date)
        
        Private batchSizeField As System.Nullable(Of Integer)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerID() As System.Nullable(Of Integer)
            Get
                ' The getters return the stored field directly and never substitute a default.
                ' Reading an unset nullable member therefore yields Nothing, with HasValue False.
                Return Me.customerIDField
            End Get
            Set
                ' The setters assign without validation or side effects. Assigning the same value
                ' twice leaves the object exactly as one assignment would.
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoginName() As String
            Get
                ' A string getter returns the reference it was given. Case, surrounding whitespace
                ' and length are kept as set, because nothing trims or normalises the text.
                Return Me.loginNameField
            End Get
            Set
                Me.loginNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                ' No format check is made, so any text, including a value with no @ sign or an
                ' empty string, is stored and serialized as is.
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MobilePhone() As String
            Get
                Return Me.mobilePhoneField
            End Get
            Set
                Me.mobilePhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainAddress1() As String
            Get
                Return Me.mainAddress1Field
            End Get
            Set
                Me.mainAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainAddress2() As String
            Get
                Return Me.mainAddress2Field
            End Get
            Set
                Me.mainAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainAddress3() As String
            Get
                Return Me.mainAddress3Field
            End Get
            Set
                Me.mainAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainCity() As String
            Get
                Return Me.mainCityField
            End Get
            Set
                Me.mainCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainState() As String
            Get
                Return Me.mainStateField
            End Get
            Set
                Me.mainStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainZip() As String
            Get
                Return Me.mainZipField
            End Get
            Set
                Me.mainZipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainCountry() As String
            Get
                Return Me.mainCountryField
            End Get
            Set
                Me.mainCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TaxID() As String
            Get
                Return Me.taxIDField
            End Get
            Set
                Me.taxIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerTypes() As Integer()
            Get
                ' Returns the same array object that was stored, not a copy. A caller who changes
                ' an element after reading it also changes what this request will serialize.
                Return Me.customerTypesField
            End Get
            Set
                ' Stores the caller's array reference. If the caller edits that array before the
                ' request is serialized, the edits appear in the XML, so reusing one buffer across
                ' several requests makes them share contents.
                Me.customerTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerStatuses() As Integer()
            Get
                Return Me.customerStatusesField
            End Get
            Set
                Me.customerStatusesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EnrollerID() As System.Nullable(Of Integer)
            Get
                Return Me.enrollerIDField
            End Get
            Set
                Me.enrollerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SponsorID() As System.Nullable(Of Integer)
            Get
                Return Me.sponsorIDField
            End Get
            Set
                Me.sponsorIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field1() As String
            Get
                ' Each numbered accessor reads and writes only its own backing field. When
                ' editing, keep every property paired with the field of the same number, or two
                ' slots silently exchange values.
                Return Me.field1Field
            End Get
            Set
                Me.field1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set
                Me.field2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set
                Me.field3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field4() As String
            Get
                Return Me.field4Field
            End Get
            Set
                Me.field4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field5() As String
            Get
                Return Me.field5Field
            End Get
            Set
                Me.field5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field6() As String
            Get
                Return Me.field6Field
            End Get
            Set
                Me.field6Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field7() As String
            Get
                Return Me.field7Field
            End Get
            Set
                Me.field7Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field8() As String
            Get
                Return Me.field8Field
            End Get
            Set
                Me.field8Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field9() As String
            Get
                Return Me.field9Field
            End Get
            Set
                Me.field9Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field10() As String
            Get
                Return Me.field10Field
            End Get
            Set
                Me.field10Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field11() As String
            Get
                Return Me.field11Field
            End Get
            Set
                Me.field11Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field12() As String
            Get
                Return Me.field12Field
            End Get
            Set
                Me.field12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field13() As String
            Get
                Return Me.field13Field
            End Get
            Set
                Me.field13Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field14() As String
            Get
                Return Me.field14Field
            End Get
            Set
                Me.field14Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field15() As String
            Get
                Return Me.field15Field
            End Get
            Set
                Me.field15Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedDateStart() As System.Nullable(Of Date)
            Get
                ' Returns the Nullable(Of Date) as stored, keeping its Kind. When serialized, a
                ' Utc value is written with a Z suffix, a Local value with its offset and an
                ' Unspecified value with neither, so the Kind chosen by the caller shapes the text
                ' sent.
                Return Me.createdDateStartField
            End Get
            Set
                Me.createdDateStartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedDateEnd() As System.Nullable(Of Date)
            Get
                ' The end bound gets the same Kind-dependent date text as the start. Giving the
                ' two bounds different Kinds produces one value with a zone marker and one
                ' without.
                Return Me.createdDateEndField
            End Get
            Set
                Me.createdDateEndField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GreaterThanCustomerID() As System.Nullable(Of Integer)
            Get
                Return Me.greaterThanCustomerIDField
            End Get
            Set
                Me.greaterThanCustomerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GreaterThanModifiedDate() As System.Nullable(Of Date)
            Get
                ' Behaves like the created-date accessors. Nothing is sent as nil, and a set value
                ' keeps its Kind through to the serialized text.
                Return Me.greaterThanModifiedDateField
            End Get
            Set
                Me.greaterThanModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BatchSize() As System.Nullable(Of Integer)
            Get
                ' Nothing and 0 give two different messages: nil yields a BatchSize element marked
                ' nil, and 0 yields a BatchSize element containing 0.
                Return Me.batchSizeField
            End Get
            Set
                Me.batchSizeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RemovePartyGuestsRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' PartyID is a plain Integer with no attribute, so it is always serialized. If never set
        ''' it is sent as 0 rather than omitted, and nothing here rejects that.
        ''' </summary>
        Private partyIDField As Integer
        
        ''' <summary>
        ''' Guest IDs use the default array layout. {7, 9} becomes a GuestIDs element wrapping int
        ''' elements holding 7 and 9, Nothing omits the element, and an empty array sends an empty
        ''' wrapper. Duplicate IDs are not removed.
        ''' </summary>
        Private guestIDsField() As Integer
        
        '''<remarks/>
        Public Property PartyID() As Integer
            Get
                Return Me.partyIDField
            End Get
            Set
                ' No check that the value is positive, so a negative or zero party number is
                ' accepted and serialized as given.
                Me.partyIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GuestIDs() As Integer()
            Get
                ' Returns the stored array itself, so mutating it after assignment changes this
                ' request.
                Return Me.guestIDsField
            End Get
            Set
                Me.guestIDsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AddPartyGuestsRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' AddPartyGuestsRequest has exactly the same two members and serialization rules as
        ''' RemovePartyGuestsRequest. The two are separate classes with separate XML type names, so
        ''' a change made to one does not carry over to the other.
        ''' </summary>
        Private partyIDField As Integer
        
        ''' <summary>
        ''' The same array rules as the removal request apply: the reference is stored, not copied.
        ''' An unset PartyID still serializes as 0 next to these IDs.
        ''' </summary>
        Private guestIDsField() As Integer
        
        '''<remarks/>
        Public Property PartyID() As Integer
            Get
                Return Me.partyIDField
            End Get
            Set
                Me.partyIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GuestIDs() As Integer()
            Get
                ' Hands back the stored reference, so a caller reading the list and appending to a
                ' copy must assign the new array back for the change to be sent.
                Return Me.guestIDsField
            End Get
            Set
                Me.guestIDsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateGuestRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' GuestID is the only member of UpdateGuestRequest without IsNullable, so it is always
        ''' written, as 0 when unset. Every other member is a Nullable or a string marked
        ''' IsNullable:=true.
        ''' </summary>
        Private guestIDField As Integer
        
        ''' <summary>
        ''' Unlike the plain Integer GuestID, a Nothing here produces a nil CustomerID element,
        ''' which keeps "no value" separate from a customer number of 0.
        ''' </summary>
        Private customerIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' In this class a Nothing name is sent as a nil element. The same-named string members of
        ''' CreateGuestRequest have no IsNullable and are left out of the XML when Nothing, so code
        ''' that copies values between the two classes produces different XML for the same empty
        ''' input.
        ''' </summary>
        Private firstNameField As String
        
        Private middleNameField As String
        
        Private lastNameField As String
        
        Private nameSuffixField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' Gender is a value type, since it is wrapped in Nullable. Nothing yields a nil element,
        ''' and a set value is stored without any check.
        ''' </summary>
        Private genderField As System.Nullable(Of Gender)
        
        ''' <summary>
        ''' GuestStatus is a nullable Integer here and in CreateGuestRequest, so in both classes an
        ''' unset status is sent as nil rather than as 0.
        ''' </summary>
        Private guestStatusField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' LanguageID is nullable here, but in CreateGuestRequest it is a plain Integer that is
        ''' always written. An unset language on an update therefore arrives as nil, while an unset
        ''' language on a create arrives as 0.
        ''' </summary>
        Private languageIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Address lines, city, county, state, zip and country are stored as free text. None is
        ''' trimmed or validated, and each one left as Nothing becomes its own nil element.
        ''' </summary>
        Private address1Field As String
        
        Private address2Field As String
        
        Private address3Field As String
        
        Private cityField As String
        
        Private countyField As String
        
        Private stateField As String
        
        Private zipField As String
        
        Private countryField As String
        
        ''' <summary>
        ''' The three phone members are independent strings with no format rule. Digits, spaces,
        ''' plus signs and extensions are sent exactly as typed.
        ''' </summary>
        Private phoneField As String
        
        Private phone2Field As String
        
        Private mobilePhoneField As String
        
        ''' <summary>
        ''' Any text is accepted as the email. An empty string gives an empty element, while Nothing
        ''' gives a nil one.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' The fifteen numbered text slots behave as in GetCustomersRequest: each has its own
        ''' element, and Nothing is written as nil rather than dropped.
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
        ''' Date1 through Date5 are independent nullable dates. Nothing is sent as a nil element,
        ''' and a set value's Kind decides whether a zone suffix appears in the serialized text.
        ''' </summary>
        Private date1Field As System.Nullable(Of Date)
        
        Private date2Field As System.Nullable(Of Date)
        
        Private date3Field As System.Nullable(Of Date)
        
        Private date4Field As System.Nullable(Of Date)
        
        Private date5Field As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Notes is free text with no length limit here. Characters that XML cannot carry are not
        ''' filtered by this class.
        ''' </summary>
        Private notesField As String
        
        '''<remarks/>
        Public Property GuestID() As Integer
            Get
                Return Me.guestIDField
            End Get
            Set
                ' Accepts any Integer. Because the field is not nullable, there is no way to leave
                ' the guest number out of the serialized request.
                Me.guestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerID() As System.Nullable(Of Integer)
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NameSuffix() As String
            Get
                Return Me.nameSuffixField
            End Get
            Set
                Me.nameSuffixField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Gender() As System.Nullable(Of Gender)
            Get
                ' Returns Nothing until a value is assigned, and that Nothing is what produces the
                ' nil Gender element.
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GuestStatus() As System.Nullable(Of Integer)
            Get
                Return Me.guestStatusField
            End Get
            Set
                Me.guestStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LanguageID() As System.Nullable(Of Integer)
            Get
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Address3() As String
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MobilePhone() As String
            Get
                Return Me.mobilePhoneField
            End Get
            Set
                Me.mobilePhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field1() As String
            Get
                Return Me.field1Field
            End Get
            Set
                Me.field1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set
                Me.field2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set
                Me.field3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field4() As String
            Get
                Return Me.field4Field
            End Get
            Set
                Me.field4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field5() As String
            Get
                Return Me.field5Field
            End Get
            Set
                Me.field5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field6() As String
            Get
                Return Me.field6Field
            End Get
            Set
                Me.field6Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field7() As String
            Get
                Return Me.field7Field
            End Get
            Set
                Me.field7Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field8() As String
            Get
                Return Me.field8Field
            End Get
            Set
                Me.field8Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field9() As String
            Get
                Return Me.field9Field
            End Get
            Set
                Me.field9Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field10() As String
            Get
                Return Me.field10Field
            End Get
            Set
                Me.field10Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field11() As String
            Get
                Return Me.field11Field
            End Get
            Set
                Me.field11Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field12() As String
            Get
                Return Me.field12Field
            End Get
            Set
                Me.field12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field13() As String
            Get
                Return Me.field13Field
            End Get
            Set
                Me.field13Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field14() As String
            Get
                Return Me.field14Field
            End Get
            Set
                Me.field14Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Field15() As String
            Get
                Return Me.field15Field
            End Get
            Set
                Me.field15Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date1() As System.Nullable(Of Date)
            Get
                ' Returns the stored Nullable(Of Date) unchanged, including its Kind, with no
                ' conversion to local or universal time.
                Return Me.date1Field
            End Get
            Set
                Me.date1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date2() As System.Nullable(Of Date)
            Get
                Return Me.date2Field
            End Get
            Set
                Me.date2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date3() As System.Nullable(Of Date)
            Get
                Return Me.date3Field
            End Get
            Set
                Me.date3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date4() As System.Nullable(Of Date)
            Get
                Return Me.date4Field
            End Get
            Set
                Me.date4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date5() As System.Nullable(Of Date)
            Get
                Return Me.date5Field
            End Get
            Set
                Me.date5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                ' Stores the text as given. Line breaks and leading or trailing spaces survive
                ' into the XML.
                Me.notesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateGuestRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' CreateGuestRequest mixes three serialization rules. Members marked IsNullable:=true (the
        ''' five dates, PartyID, CustomerID, Gender and GuestStatus) send nil when Nothing. Unmarked
        ''' strings such as the names, address lines and numbered fields are left out when Nothing.
        ''' The unmarked value types HostID, LanguageID and EntryDate are always sent, carrying
        ''' their defaults if never set.
        ''' </summary>
        Private date1Field As System.Nullable(Of Date)
        
        Private date2Field As System.Nullable(Of Date)
        
        Private date3Field As System.Nullable(Of Date)
        
        Private date4Field As System.Nullable(Of Date)
        
        Private date5Field As System.Nullable(Of Date)
        
        ''' <summary>
        ''' HostID is a plain Integer with no attribute, so it is always serialized. An unset host
        ''' goes out as 0, and nothing here rejects that.
        ''' </summary>
        Private hostIDField As Integer
        
        ''' <summary>
        ''' PartyID is optional here, unlike the party guest requests where it is a plain Integer.
        ''' Nothing sends a nil PartyID element, and a number sends that number.
        ''' </summary>
        Private partyIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same nullable handling as PartyID. Nothing produces a nil element, keeping an absent
        ''' customer separate from customer number 0.
        ''' </summary>
        Private customerIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' With no IsNullable on its property, a Nothing first name produces no FirstName element
        ''' at all. An empty string produces an empty FirstName element, and a value such as Ann
        ''' produces FirstName containing Ann.
        ''' </summary>
        Private firstNameField As String
        
        Private middleNameField As String
        
        Private lastNameField As String
        
        Private nameSuffixField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' Gender keeps IsNullable:=true even though the surrounding strings do not, so it appears
        ''' as a nil element when Nothing.
        ''' </summary>
        Private genderField As System.Nullable(Of Gender)
        
        ''' <summary>
        ''' Unlike in UpdateGuestRequest, LanguageID here is a plain Integer. It is always written,
        ''' as 0 if the caller never sets it.
        ''' </summary>
        Private languageIDField As Integer
        
        Private guestStatusField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The address, contact and numbered text members are all omitted from the XML when
        ''' Nothing, which differs from UpdateGuestRequest, where the same members become nil
        ''' elements.
        ''' </summary>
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
        ''' Notes is also unmarked, so Nothing removes the element, while an empty string still
        ''' sends an empty Notes element.
        ''' </summary>
        Private notesField As String
        
        ''' <summary>
        ''' EntryDate is a plain Date. If never set it holds Date.MinValue and is serialized as
        ''' 0001-01-01T00:00:00 rather than omitted, so callers need to assign it explicitly.
        ''' </summary>
        Private entryDateField As Date
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date1() As System.Nullable(Of Date)
            Get
                ' Date getters here behave as in UpdateGuestRequest: the stored value is returned
                ' with its Kind, and Nothing means a nil element.
                Return Me.date1Field
            End Get
            Set
                Me.date1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date2() As System.Nullable(Of Date)
            Get
                Return Me.date2Field
            End Get
            Set
                Me.date2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date3() As System.Nullable(Of Date)
            Get
                Return Me.date3Field
            End Get
            Set
                Me.date3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date4() As System.Nullable(Of Date)
            Get
                Return Me.date4Field
            End Get
            Set
                Me.date4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Date5() As System.Nullable(Of Date)
            Get
                Return Me.date5Field
            End Get
            Set
                Me.date5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HostID() As Integer
            Get
                Return Me.hostIDField
            End Get
            Set
                ' Any Integer is accepted as the host, including 0 and negative values.
                Me.hostIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PartyID() As System.Nullable(Of Integer)
            Get
                Return Me.partyIDField
            End Get
            Set
                Me.partyIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerID() As System.Nullable(Of Integer)
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                ' Returns Nothing until set. Because the property has no IsNullable, that Nothing
                ' means the element is skipped when the object is serialized.
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NameSuffix() As String
            Get
                Return Me.nameSuffixField
            End Get
            Set
                Me.nameSuffixField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Gender() As System.Nullable(Of Gender)
            Get
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LanguageID() As Integer
            Get
                ' Returns 0 until set, which cannot be told apart from an explicit 0 either here
                ' or in the XML.
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GuestStatus() As System.Nullable(Of Integer)
            Get
                Return Me.guestStatusField
            End Get
            Set
                Me.guestStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address3() As String
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MobilePhone() As String
            Get
                Return Me.mobilePhoneField
            End Get
            Set
                Me.mobilePhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field1() As String
            Get
                Return Me.field1Field
            End Get
            Set
                Me.field1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set
                Me.field2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set
                Me.field3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field4() As String
            Get
                Return Me.field4Field
            End Get
            Set
                Me.field4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field5() As String
            Get
                Return Me.field5Field
            End Get
            Set
                Me.field5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field6() As String
            Get
                Return Me.field6Field
            End Get
            Set
                Me.field6Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field7() As String
            Get
                Return Me.field7Field
            End Get
            Set
                Me.field7Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field8() As String
            Get
                Return Me.field8Field
            End Get
            Set
                Me.field8Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field9() As String
            Get
                Return Me.field9Field
            End Get
            Set
                Me.field9Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field10() As String
            Get
                Return Me.field10Field
            End Get
            Set
                Me.field10Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field11() As String
            Get
                Return Me.field11Field
            End Get
            Set
                Me.field11Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field12() As String
            Get
                Return Me.field12Field
            End Get
            Set
                Me.field12Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field13() As String
            Get
                Return Me.field13Field
            End Get
            Set
                Me.field13Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field14() As String
            Get
                Return Me.field14Field
            End Get
            Set
                Me.field14Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field15() As String
            Get
                Return Me.field15Field
            End Get
            Set
                Me.field15Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                ' Stores the given reference. Assigning Nothing after a value removes the Notes
                ' element from later serializations.
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntryDate() As Date
            Get
                ' Returns Date.MinValue until a date is assigned, because the field is a value
                ' type with no unset state.
                Return Me.entryDateField
            End Get
            Set
                ' Stores the date with its Kind unchanged. A Utc value is later written with a Z
                ' suffix, and an Unspecified one without a zone.
                Me.entryDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetGuestSocialNetworksRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' The guest number is a plain Integer, so it is always written, as 0 when unset.
        ''' </summary>
        Private guestIDField As Integer
        
        ''' <summary>
        ''' Serialized in the default array layout: a GuestSocialNetworks wrapper with one
        ''' GuestSocialNetworkRequest child per item. Nothing omits the wrapper and an empty array
        ''' sends an empty one, which in XML are two different messages.
        ''' </summary>
        Private guestSocialNetworksField() As GuestSocialNetworkRequest
        
        '''<remarks/>
        Public Property GuestID() As Integer
            Get
                Return Me.guestIDField
            End Get
            Set
                Me.guestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GuestSocialNetworks() As GuestSocialNetworkRequest()
            Get
                ' Returns the stored array, not a copy, so changes to its items or slots after the
                ' read still affect this request.
                Return Me.guestSocialNetworksField
            End Get
            Set
                ' Keeps the caller's array reference as is. No check is made for Nothing entries
                ' or for repeated entries.
                Me.guestSocialNetworksField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetGuestSocialNetworksRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' GetGuestSocialNetworksRequest carries only a guest number. As a plain Integer it is
        ''' always serialized, and an unset request asks with 0.
        ''' </summary>
        Private guestIDField As Integer
        
        '''<remarks/>
        Public Property GuestID() As Integer
            Get
                Return Me.guestIDField
            End Get
            Set
                ' No range check is made, so 0 and negative numbers are stored and sent unchanged.
                Me.guestIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPartyGuestsRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' GetPartyGuestsRequest carries only a party number. It is always written, and is 0 if the
        ''' caller never assigns it.
        ''' </summary>
        Private partyIDField As Integer
        
        '''<remarks/>
        Public Property PartyID() As Integer
            Get
                Return Me.partyIDField
            End Get
            Set
                ' Accepts any Integer without validation. The value is serialized exactly as set.
                Me.partyIDField = value
            End Set
        End Property
    End Class
    
End Namespace
