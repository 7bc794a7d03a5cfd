Namespace com.solnenia.api
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class SetCustomerSiteImageRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Stores an image against a customer's site. CustomerID is a plain Integer, so an instance
    ''' that never sets it carries 0 rather than an absent value.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' ImageName and ImageData are separate members, so nothing here ties the name to the bytes'
    ''' format. This string has no IsNullable marker, so a Nothing name is dropped from the XML
    ''' rather than sent as nil.
    ''' </summary>
    Private imageNameField As String
    
    ''' <summary>
    ''' Raw image bytes, kept by reference. A caller that reuses or clears its buffer after setting
    ''' ImageData changes what gets serialized.
    ''' </summary>
    Private imageDataField() As Byte
    
    ''' <summary>
    ''' Holds the CustomerSiteImageType value exactly as assigned. This class adds no default beyond
    ''' the type's own.
    ''' </summary>
    Private customerSiteImageTypeField As UpdateIXVARA.com.solnenia.api.CustomerSiteImageType
    
    Public Property CustomerID() As Integer
        Get
            ' The class's DebuggerStepThrough attribute makes the debugger step over accessors
            ' like this one, so stepping into a property access returns straight to the caller.
            ' Breakpoints set inside still stop.
            Return Me.customerIDField
        End Get
        Set
            ' Stored without range checks, so a zero or negative customer number is accepted here
            ' as readily as a positive one.
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property ImageName() As String
        Get
            Return Me.imageNameField
        End Get
        Set
            Me.imageNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' base64Binary makes the serializer write the bytes as Base64 text, which grows the payload by
    ''' about a third. For example, 3,000 bytes become 4,000 characters, and 10 bytes become 16
    ''' characters because the output is padded to a multiple of four.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property ImageData() As Byte()
        Get
            ' Returns the stored array itself, not a copy, so writing into the result edits this
            ' request.
            Return Me.imageDataField
        End Get
        Set
            Me.imageDataField = value
        End Set
    End Property
    
    Public Property CustomerSiteImageType() As UpdateIXVARA.com.solnenia.api.CustomerSiteImageType
        Get
            Return Me.customerSiteImageTypeField
        End Get
        Set
            Me.customerSiteImageTypeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetAccountDirectDepositRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' The only input to this request. As a non-nullable Integer it cannot express "no customer",
    ''' and an unset instance sends 0.
    ''' </summary>
    Private customerIDField As Integer
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetReportRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Report identifier held as a plain Integer, so 0 is what an unset instance carries.
    ''' </summary>
    Private reportIDField As Integer
    
    ''' <summary>
    ''' These parameters are ReportParameterRequest, while GetCustomReportRequest below uses
    ''' ParameterRequest. The two array types differ and cannot be swapped without converting each
    ''' element.
    ''' </summary>
    Private parametersField() As UpdateIXVARA.com.solnenia.api.ReportParameterRequest
    
    Public Property ReportID() As Integer
        Get
            Return Me.reportIDField
        End Get
        Set
            Me.reportIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With default XmlSerializer array handling, this becomes a Parameters wrapper element holding
    ''' one child per array element. Nothing omits the wrapper, while a zero-length array writes it
    ''' empty, so the two cases differ in the XML.
    ''' </summary>
    Public Property Parameters() As UpdateIXVARA.com.solnenia.api.ReportParameterRequest()
        Get
            ' Hands back the live array. Assigning to one of its elements changes the request
            ' without going through the setter.
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetCustomReportRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Same layout as GetReportRequest but with a different parameter element type. Code that
    ''' builds parameters for one of the two requests must be adapted before it can feed the other.
    ''' </summary>
    Private reportIDField As Integer
    
    ''' <summary>
    ''' ParameterRequest elements. Nothing and a zero-length array serialize differently, as
    ''' described for GetReportRequest.Parameters.
    ''' </summary>
    Private parametersField() As UpdateIXVARA.com.solnenia.api.ParameterRequest
    
    Public Property ReportID() As Integer
        Get
            Return Me.reportIDField
        End Get
        Set
            Me.reportIDField = value
        End Set
    End Property
    
    Public Property Parameters() As UpdateIXVARA.com.solnenia.api.ParameterRequest()
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetPaymentsRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Both filters are Nullable(Of Integer), so a caller can leave either one unset. An unset
    ''' filter is written as an xsi:nil element, not as 0, so the XML distinguishes "not given" from
    ''' customer 0.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' OrderID is independent of CustomerID. Nothing in this class requires one, both or neither to
    ''' be set.
    ''' </summary>
    Private orderIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an empty element marked xsi:nil="true".
    ''' A value of 0 is written as the number 0.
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
    
    ''' <summary>
    ''' Same nil handling as CustomerID: OrderID = Nothing goes out as xsi:nil, while OrderID = 0
    ''' goes out as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OrderID() As System.Nullable(Of Integer)
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetCustomerBillingRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' The sole input, held as a plain Integer. The request can therefore name exactly one customer
    ''' and holds 0 when never assigned.
    ''' </summary>
    Private customerIDField As Integer
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetCustomerExtendedRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' ExtendedGroupID is the only non-nullable member of this request, so it cannot be left unset:
    ''' a new instance carries 0. Every other member here can stay Nothing.
    ''' </summary>
    Private extendedGroupIDField As Integer
    
    ''' <summary>
    ''' CustomerID and CustomerExtendedID are optional. Each is sent as a nil element when Nothing.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private customerExtendedIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Field1 through Field30 are thirty separate string slots with identical handling. A change
    ''' meant for all of them has to be repeated in each of the thirty fields and each of the thirty
    ''' properties.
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
    
    Private field16Field As String
    
    Private field17Field As String
    
    Private field18Field As String
    
    Private field19Field As String
    
    Private field20Field As String
    
    Private field21Field As String
    
    Private field22Field As String
    
    Private field23Field As String
    
    Private field24Field As String
    
    Private field25Field As String
    
    Private field26Field As String
    
    Private field27Field As String
    
    Private field28Field As String
    
    Private field29Field As String
    
    Private field30Field As String
    
    ''' <summary>
    ''' These last three members are each Nullable, so any of them can be left out as nil. They are
    ''' only stored here and take no part in any check against the other members.
    ''' </summary>
    Private greaterThanCustomerExtendedIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A set Nullable(Of Date) is written as an xs:dateTime string. The Date's Kind decides whether
    ''' an offset, a Z or nothing is appended, so a Local and a Utc value with the same clock
    ''' reading serialize differently.
    ''' </summary>
    Private greaterThanModifiedDateField As System.Nullable(Of Date)
    
    Private batchSizeField As System.Nullable(Of Integer)
    
    Public Property ExtendedGroupID() As Integer
        Get
            Return Me.extendedGroupIDField
        End Get
        Set
            Me.extendedGroupIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerExtendedID() As System.Nullable(Of Integer)
        Get
            Return Me.customerExtendedIDField
        End Get
        Set
            Me.customerExtendedIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For these strings, IsNullable:=true means Nothing is sent as an xsi:nil element, while "" is
    ''' sent as an empty element. The two differ in the XML, so converting one into the other before
    ''' sending changes the request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field1() As String
        Get
            Return Me.field1Field
        End Get
        Set
            Me.field1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field2() As String
        Get
            Return Me.field2Field
        End Get
        Set
            Me.field2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field3() As String
        Get
            Return Me.field3Field
        End Get
        Set
            Me.field3Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field4() As String
        Get
            Return Me.field4Field
        End Get
        Set
            Me.field4Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field5() As String
        Get
            Return Me.field5Field
        End Get
        Set
            Me.field5Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field6() As String
        Get
            Return Me.field6Field
        End Get
        Set
            Me.field6Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field7() As String
        Get
            Return Me.field7Field
        End Get
        Set
            Me.field7Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field8() As String
        Get
            Return Me.field8Field
        End Get
        Set
            Me.field8Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field9() As String
        Get
            Return Me.field9Field
        End Get
        Set
            Me.field9Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field10() As String
        Get
            Return Me.field10Field
        End Get
        Set
            Me.field10Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field11() As String
        Get
            Return Me.field11Field
        End Get
        Set
            Me.field11Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field12() As String
        Get
            Return Me.field12Field
        End Get
        Set
            Me.field12Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field13() As String
        Get
            Return Me.field13Field
        End Get
        Set
            Me.field13Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field14() As String
        Get
            Return Me.field14Field
        End Get
        Set
            Me.field14Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field15() As String
        Get
            Return Me.field15Field
        End Get
        Set
            Me.field15Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field16() As String
        Get
            Return Me.field16Field
        End Get
        Set
            Me.field16Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field17() As String
        Get
            Return Me.field17Field
        End Get
        Set
            Me.field17Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field18() As String
        Get
            Return Me.field18Field
        End Get
        Set
            Me.field18Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field19() As String
        Get
            Return Me.field19Field
        End Get
        Set
            Me.field19Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field20() As String
        Get
            Return Me.field20Field
        End Get
        Set
            Me.field20Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field21() As String
        Get
            Return Me.field21Field
        End Get
        Set
            Me.field21Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field22() As String
        Get
            Return Me.field22Field
        End Get
        Set
            Me.field22Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field23() As String
        Get
            Return Me.field23Field
        End Get
        Set
            Me.field23Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field24() As String
        Get
            Return Me.field24Field
        End Get
        Set
            Me.field24Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field25() As String
        Get
            Return Me.field25Field
        End Get
        Set
            Me.field25Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field26() As String
        Get
            Return Me.field26Field
        End Get
        Set
            Me.field26Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field27() As String
        Get
            Return Me.field27Field
        End Get
        Set
            Me.field27Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field28() As String
        Get
            Return Me.field28Field
        End Get
        Set
            Me.field28Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field29() As String
        Get
            Return Me.field29Field
        End Get
        Set
            Me.field29Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field30() As String
        Get
            Return Me.field30Field
        End Get
        Set
            Me.field30Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Integer, sent as nil when Nothing. This class never compares it with
    ''' CustomerExtendedID; both are held independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GreaterThanCustomerExtendedID() As System.Nullable(Of Integer)
        Get
            Return Me.greaterThanCustomerExtendedIDField
        End Get
        Set
            Me.greaterThanCustomerExtendedIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given, Kind included, and the serializer uses that Kind when it writes the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property GreaterThanModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.greaterThanModifiedDateField
        End Get
        Set
            Me.greaterThanModifiedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' BatchSize has no bounds in this class. Any Integer, including 0 or a negative number, is
    ''' passed through unchanged, and Nothing is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BatchSize() As System.Nullable(Of Integer)
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetCustomerSiteRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' WebAlias is a plain String without IsNullable, so Nothing drops the element entirely, while
    ''' "" sends an empty one.
    ''' </summary>
    Private webAliasField As String
    
    Private customerIDField As System.Nullable(Of Integer)
    
    Public Property WebAlias() As String
        Get
            Return Me.webAliasField
        End Get
        Set
            Me.webAliasField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here makes WebAlias and CustomerID mutually exclusive or requires one of them, so
    ''' both may be set together. An unset CustomerID is sent as nil.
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class AdjustInventoryRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Four inputs with no validation. WarehouseID and Quantity are plain Integers that default to
    ''' 0, and ItemCode and Notes are strings that are dropped from the XML when Nothing.
    ''' </summary>
    Private warehouseIDField As Integer
    
    ''' <summary>
    ''' ItemCode is passed on as-is, with no trimming or case change, so "abc " and "ABC" are sent
    ''' as different strings.
    ''' </summary>
    Private itemCodeField As String
    
    ''' <summary>
    ''' Quantity is a signed Integer, so the class accepts negative values as readily as positive
    ''' ones. For example, -5 is stored and sent as -5, and its meaning is left to the receiver.
    ''' </summary>
    Private quantityField As Integer
    
    ''' <summary>
    ''' Free text kept exactly as given; this class imposes no length limit.
    ''' </summary>
    Private notesField As String
    
    Public Property WarehouseID() As Integer
        Get
            Return Me.warehouseIDField
        End Get
        Set
            Me.warehouseIDField = value
        End Set
    End Property
    
    Public Property ItemCode() As String
        Get
            Return Me.itemCodeField
        End Get
        Set
            Me.itemCodeField = value
        End Set
    End Property
    
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class DeleteQualificationOverrideRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Both identifiers are plain Integers, so an instance that sets only one of them still sends 0
    ''' for the other.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' No check here that OverrideID belongs to CustomerID; the two numbers are stored separately.
    ''' </summary>
    Private overrideIDField As Integer
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property OverrideID() As Integer
        Get
            Return Me.overrideIDField
        End Get
        Set
            Me.overrideIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetQualificationOverridesRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Unlike DeleteQualificationOverrideRequest, every member here is Nullable. The same
    ''' CustomerID and OverrideID can therefore be left as nil instead of 0.
    ''' </summary>
    Private customerIDField As System.Nullable(Of Integer)
    
    Private overrideIDField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' BatchSize is unbounded in this class and is sent as nil when Nothing.
    ''' </summary>
    Private batchSizeField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OverrideID() As System.Nullable(Of Integer)
        Get
            Return Me.overrideIDField
        End Get
        Set
            Me.overrideIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BatchSize() As System.Nullable(Of Integer)
        Get
            Return Me.batchSizeField
        End Get
        Set
            Me.batchSizeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetRealTimeCommissionDetailRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' All four members are plain Integers, so none of them can be left unset. An instance built by
    ''' setting only CustomerID sends PeriodType, PeriodID and BonusID as 0.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' PeriodType and PeriodID are separate numbers. This class does not check that a PeriodID
    ''' belongs to the given PeriodType.
    ''' </summary>
    Private periodTypeField As Integer
    
    Private periodIDField As Integer
    
    ''' <summary>
    ''' BonusID is stored unchecked; 0 is sent when it is never assigned.
    ''' </summary>
    Private bonusIDField As Integer
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property PeriodType() As Integer
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    Public Property PeriodID() As Integer
        Get
            Return Me.periodIDField
        End Get
        Set
            Me.periodIDField = value
        End Set
    End Property
    
    Public Property BonusID() As Integer
        Get
            Return Me.bonusIDField
        End Get
        Set
            Me.bonusIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetRealTimeCommissionsRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' The only input, held as a plain Integer, so an unset instance sends 0.
    ''' </summary>
    Private customerIDField As Integer
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetVolumesRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' PeriodType is a plain Integer, while PeriodID and CustomerID are nullable. A request can
    ''' therefore name a period type alone, for example PeriodType 1 with the other two sent as nil.
    ''' </summary>
    Private periodTypeField As Integer
    
    ''' <summary>
    ''' Optional period number. Nothing and 0 are kept distinct in the XML.
    ''' </summary>
    Private periodIDField As System.Nullable(Of Integer)
    
    Private customerIDField As System.Nullable(Of Integer)
    
    Public Property PeriodType() As Integer
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.periodIDField
        End Get
        Set
            Me.periodIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CustomerID() As System.Nullable(Of Integer)
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class AppendCustomerNotesRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' The text to append travels in Notes. This class does not merge it with existing notes or add
    ''' separators; it only holds the string.
    ''' </summary>
    Private customerIDField As Integer
    
    ''' <summary>
    ''' Notes has no IsNullable marker, so Nothing is left out of the XML, while "" sends an empty
    ''' element.
    ''' </summary>
    Private notesField As String
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
Partial Public Class GetCustomerNotesRequest
    Inherits UpdateIXVARA.com.solnenia.api.ApiRequest
    
    ''' <summary>
    ''' Holds only the customer number and, unlike AppendCustomerNotesRequest, carries no text. An
    ''' unset instance sends 0.
    ''' </summary>
    Private customerIDField As Integer
    
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
End Class
End Namespace
