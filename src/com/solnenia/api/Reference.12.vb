' Defines request messages for a SOAP-style web API. Each class is a plain holder of values that
' XmlSerializer turns into XML elements in one shared XML namespace. Every class inherits
' ApiRequest, so whatever that base type serializes is written first, followed by the derived
' class's properties in the order they are declared. No property checks or changes its value: a
' setter stores exactly what it is given and the getter returns it, so any validation happens
' wherever the request is consumed. Whether an unset value disappears from the XML, is sent as an
' explicit nil, or goes out as zero depends on the property's type and on whether it carries
' IsNullable.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace com.solnenia.api
    
    ''' <summary>
    ''' Carries an update for one order, identified by OrderID. It holds five tracking numbers, ten
    ''' free-text values Other11 through Other20, five carrier choices and two dates. Serializable
    ''' also lets the object go through runtime serialization. DebuggerStepThrough makes the
    ''' debugger skip these trivial accessors when stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateOrderRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Integer is a value type, so OrderID is always written: a request whose ID was never
        ''' assigned goes out as 0 rather than leaving the element out.
        ''' </summary>
        Private orderIDField As Integer
        
        ''' <summary>
        ''' Like every property below marked IsNullable, a Nothing value is written as an empty
        ''' element flagged xsi:nil="true" instead of being dropped, so the receiver can tell nil
        ''' apart from an empty string.
        ''' </summary>
        Private trackingNumber1Field As String
        
        Private trackingNumber2Field As String
        
        Private trackingNumber3Field As String
        
        Private trackingNumber4Field As String
        
        ''' <summary>
        ''' Nothing in this class ties TrackingNumberN to WebCarrierIDN. Setting tracking number 3
        ''' without carrier 3 is accepted, and the missing carrier is written as nil.
        ''' </summary>
        Private trackingNumber5Field As String
        
        ''' <summary>
        ''' Other11 through Other20 are ten independent strings with no rule linking them. Their
        ''' element names follow the property names, so renaming a property changes the XML the
        ''' receiver sees.
        ''' </summary>
        Private other11Field As String
        
        Private other12Field As String
        
        Private other13Field As String
        
        Private other14Field As String
        
        Private other15Field As String
        
        Private other16Field As String
        
        Private other17Field As String
        
        Private other18Field As String
        
        Private other19Field As String
        
        Private other20Field As String
        
        ''' <summary>
        ''' Each carrier slot is a Nullable enum, and Nothing is written as nil. A set value is
        ''' written as the enum member's XML name, so casting an integer not defined in
        ''' OrderShipCarrier into it makes XmlSerializer throw InvalidOperationException when
        ''' writing.
        ''' </summary>
        Private webCarrierID1Field As System.Nullable(Of OrderShipCarrier)
        
        Private webCarrierID2Field As System.Nullable(Of OrderShipCarrier)
        
        Private webCarrierID3Field As System.Nullable(Of OrderShipCarrier)
        
        Private webCarrierID4Field As System.Nullable(Of OrderShipCarrier)
        
        Private webCarrierID5Field As System.Nullable(Of OrderShipCarrier)
        
        ''' <summary>
        ''' Dates are written as xs:dateTime text, and the Date's Kind decides the zone part. A Utc
        ''' value ends in Z, a Local one carries an offset and an Unspecified one carries no zone,
        ''' so set Kind deliberately before sending.
        ''' </summary>
        Private lockedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Uses the same nil handling as LockedDate. The class enforces no ordering between the two
        ''' dates, so a LockedDate earlier than OrderDate is stored and sent unchanged.
        ''' </summary>
        Private orderDateField As System.Nullable(Of Date)
        
        '''<remarks/>
        Public Property OrderID() As Integer
            Get
                ' XmlSerializer calls this getter when writing XML and the matching setter when
                ' reading it back. Both accessors must stay public for the property to take part
                ' in serialization.
                Return Me.orderIDField
            End Get
            Set
                ' Stored with no range check, so negative or zero IDs pass straight through to the
                ' XML.
                Me.orderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TrackingNumber1() As String
            Get
                ' May return Nothing. After deserializing, expect Nothing wherever the incoming
                ' XML carried xsi:nil for this element.
                Return Me.trackingNumber1Field
            End Get
            Set
                ' An empty string is kept as an empty string and not turned into Nothing. ""
                ' produces a plain empty element, while Nothing produces a nil-flagged one.
                Me.trackingNumber1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TrackingNumber2() As String
            Get
                Return Me.trackingNumber2Field
            End Get
            Set
                Me.trackingNumber2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TrackingNumber3() As String
            Get
                Return Me.trackingNumber3Field
            End Get
            Set
                Me.trackingNumber3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TrackingNumber4() As String
            Get
                Return Me.trackingNumber4Field
            End Get
            Set
                Me.trackingNumber4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TrackingNumber5() As String
            Get
                Return Me.trackingNumber5Field
            End Get
            Set
                Me.trackingNumber5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other11() As String
            Get
                Return Me.other11Field
            End Get
            Set
                ' Stores the text as given; no length limit or trimming is applied to any of the
                ' Other values.
                Me.other11Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other12() As String
            Get
                Return Me.other12Field
            End Get
            Set
                Me.other12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other13() As String
            Get
                Return Me.other13Field
            End Get
            Set
                Me.other13Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other14() As String
            Get
                Return Me.other14Field
            End Get
            Set
                Me.other14Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other15() As String
            Get
                Return Me.other15Field
            End Get
            Set
                Me.other15Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other16() As String
            Get
                Return Me.other16Field
            End Get
            Set
                Me.other16Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other17() As String
            Get
                Return Me.other17Field
            End Get
            Set
                Me.other17Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other18() As String
            Get
                Return Me.other18Field
            End Get
            Set
                Me.other18Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other19() As String
            Get
                Return Me.other19Field
            End Get
            Set
                Me.other19Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Other20() As String
            Get
                Return Me.other20Field
            End Get
            Set
                Me.other20Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WebCarrierID1() As System.Nullable(Of OrderShipCarrier)
            Get
                ' Returns a Nullable. Check HasValue before reading Value, because reading Value
                ' of an unset carrier throws InvalidOperationException.
                Return Me.webCarrierID1Field
            End Get
            Set
                Me.webCarrierID1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WebCarrierID2() As System.Nullable(Of OrderShipCarrier)
            Get
                Return Me.webCarrierID2Field
            End Get
            Set
                Me.webCarrierID2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WebCarrierID3() As System.Nullable(Of OrderShipCarrier)
            Get
                Return Me.webCarrierID3Field
            End Get
            Set
                Me.webCarrierID3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WebCarrierID4() As System.Nullable(Of OrderShipCarrier)
            Get
                Return Me.webCarrierID4Field
            End Get
            Set
                Me.webCarrierID4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WebCarrierID5() As System.Nullable(Of OrderShipCarrier)
            Get
                Return Me.webCarrierID5Field
            End Get
            Set
                ' Like the other four carrier setters, it accepts any value of the enum type.
                ' Undefined values are only caught later, when the request is serialized.
                Me.webCarrierID5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LockedDate() As System.Nullable(Of Date)
            Get
                ' Same HasValue caution as the carriers: LockedDate.Value throws when the date was
                ' left Nothing.
                Return Me.lockedDateField
            End Get
            Set
                Me.lockedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OrderDate() As System.Nullable(Of Date)
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptInEmailRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Email has no IsNullable attribute. Unlike UpdateOrderRequest's strings, a Nothing value
        ''' makes XmlSerializer leave the Email element out entirely rather than send nil.
        ''' </summary>
        Private emailField As String
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                ' No format check is made, so any string, including one that is not an email
                ' address, is stored and sent.
                Me.emailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptInSmsRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Held as text, so leading zeros, a plus sign or separators survive exactly as entered. As
        ''' with Email, Nothing omits the element.
        ''' </summary>
        Private phoneNumberField As String
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                ' Stored without normalization, so "+1 555" and "+1555" reach the receiver as
                ' different values.
                Me.phoneNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerSocialNetworksRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Always written; if it is never set, the request names customer 0.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Serialized as a wrapper element named CustomerSocialNetworks with one child per array
        ''' entry. A Nothing array leaves the wrapper out, while a zero-length array writes an empty
        ''' wrapper, so the two cases reach the receiver differently.
        ''' </summary>
        Private customerSocialNetworksField() As CustomerSocialNetworkRequest
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerSocialNetworks() As CustomerSocialNetworkRequest()
            Get
                ' Returns the same array object, not a copy. Changing an element after reading it
                ' changes what this request will serialize.
                Return Me.customerSocialNetworksField
            End Get
            Set
                ' Keeps the caller's array itself, so later edits the caller makes to that array
                ' show up in this request.
                Me.customerSocialNetworksField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerSocialNetworksRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' The only value this request carries besides what ApiRequest contributes. Like every
        ''' Integer ID here, it is sent as 0 when unset.
        ''' </summary>
        Private customerIDField As Integer
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerLeadSocialNetworksRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Both IDs are plain Integers and always appear in the XML, CustomerID first and then
        ''' CustomerLeadID, following declaration order.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Nothing here checks that the lead belongs to the customer. Any pair of numbers,
        ''' including 0, is stored and sent.
        ''' </summary>
        Private customerLeadIDField As Integer
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerLeadID() As Integer
            Get
                Return Me.customerLeadIDField
            End Get
            Set
                Me.customerLeadIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerLeadSocialNetworksRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' This class declares its lead ID first, and its properties follow the same order.
        ''' CustomerLeadID is therefore written before CustomerID, the reverse of the Get and Delete
        ''' lead requests. Reordering the properties would change the element order in the XML.
        ''' </summary>
        Private customerLeadIDField As Integer
        
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Behaves like CustomerSocialNetworks: Nothing omits the wrapper, an empty array writes an
        ''' empty wrapper, and each entry becomes one child element.
        ''' </summary>
        Private customerLeadSocialNetworksField() As CustomerLeadSocialNetworkRequest
        
        '''<remarks/>
        Public Property CustomerLeadID() As Integer
            Get
                Return Me.customerLeadIDField
            End Get
            Set
                Me.customerLeadIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerLeadSocialNetworks() As CustomerLeadSocialNetworkRequest()
            Get
                Return Me.customerLeadSocialNetworksField
            End Get
            Set
                ' Keeps the caller's array rather than a copy, so edits to it after assignment
                ' affect the serialized request.
                Me.customerLeadSocialNetworksField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerLeadRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Both IDs are always sent, and the class does not require either to be set before the
        ''' request is used. An unset value goes out as 0.
        ''' </summary>
        Private customerIDField As Integer
        
        Private customerLeadIDField As Integer
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerLeadID() As Integer
            Get
                Return Me.customerLeadIDField
            End Get
            Set
                Me.customerLeadIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerLeadsRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' CustomerID is always written. The three Nullable filters that follow are written as nil
        ''' when left Nothing, so every element appears in the XML whether set or not.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' For example, with CustomerLeadID = 7, GreaterThanCustomerLeadID left Nothing and
        ''' BatchSize = 50, the XML carries &lt;CustomerLeadID&gt;7&lt;/CustomerLeadID&gt;, a nil
        ''' GreaterThanCustomerLeadID element and &lt;BatchSize&gt;50&lt;/BatchSize&gt;. The class
        ''' does not stop both IDs from being set at once.
        ''' </summary>
        Private customerLeadIDField As System.Nullable(Of Integer)
        
        Private greaterThanCustomerLeadIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' No range check is made: 0 or negative batch sizes are stored and sent unchanged.
        ''' </summary>
        Private batchSizeField As System.Nullable(Of Integer)
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerLeadID() As System.Nullable(Of Integer)
            Get
                Return Me.customerLeadIDField
            End Get
            Set
                Me.customerLeadIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GreaterThanCustomerLeadID() As System.Nullable(Of Integer)
            Get
                Return Me.greaterThanCustomerLeadIDField
            End Get
            Set
                Me.greaterThanCustomerLeadIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BatchSize() As System.Nullable(Of Integer)
            Get
                ' Returns Nothing when no batch size was chosen. Callers must test HasValue before
                ' using the number.
                Return Me.batchSizeField
            End Get
            Set
                Me.batchSizeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerWallRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Works like GetCustomerLeadsRequest: CustomerID is always sent, and the three Nullable
        ''' members below go out as nil when left Nothing.
        ''' </summary>
        Private customerIDField As Integer
        
        Private wallItemIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Serialized as xs:dateTime, so the Kind of the assigned Date decides whether a Z, an
        ''' offset or no zone appears.
        ''' </summary>
        Private olderThanEntryDateField As System.Nullable(Of Date)
        
        Private batchSizeField As System.Nullable(Of Integer)
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WallItemID() As System.Nullable(Of Integer)
            Get
                ' Reading WallItemID.Value throws InvalidOperationException when it is Nothing, so
                ' check HasValue first.
                Return Me.wallItemIDField
            End Get
            Set
                Me.wallItemIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OlderThanEntryDate() As System.Nullable(Of Date)
            Get
                Return Me.olderThanEntryDateField
            End Get
            Set
                Me.olderThanEntryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BatchSize() As System.Nullable(Of Integer)
            Get
                Return Me.batchSizeField
            End Get
            Set
                ' Stores the value as given; no upper or lower bound is enforced here.
                Me.batchSizeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerWallItemRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Has the same identity fields as GetCustomerWallRequest but no BatchSize. The customer ID
        ''' is always written.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Nothing requires WallItemID or OlderThanEntryDate to be set. Either or both may be sent
        ''' as nil, and the class does not check that they agree.
        ''' </summary>
        Private wallItemIDField As System.Nullable(Of Integer)
        
        Private olderThanEntryDateField As System.Nullable(Of Date)
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WallItemID() As System.Nullable(Of Integer)
            Get
                Return Me.wallItemIDField
            End Get
            Set
                Me.wallItemIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OlderThanEntryDate() As System.Nullable(Of Date)
            Get
                Return Me.olderThanEntryDateField
            End Get
            Set
                ' Keeps the Date unchanged, Kind included, so its zone output follows what the
                ' caller assigned.
                Me.olderThanEntryDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerWallItemRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Always written, and 0 when never assigned, like the other Integer IDs in this namespace.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Text and Field1 through Field3 lack IsNullable. Nothing omits the element, while ""
        ''' writes an empty one.
        ''' </summary>
        Private textField As String
        
        ''' <summary>
        ''' Field1 through Field3 are free strings with no rules or relation in this class; each is
        ''' serialized in declaration order after Text.
        ''' </summary>
        Private field1Field As String
        
        Private field2Field As String
        
        Private field3Field As String
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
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
                ' Stores the value unchanged. Like every setter above, it neither trims, validates
                ' nor copies its input.
                Me.field3Field = value
            End Set
        End Property
    End Class
    
End Namespace
