' Defines XML-serializable records for countries, recurring orders and their lines, orders,
' expected payments and per-currency order totals. Each property reads and writes one private
' backing field with no checks. XmlSerializer builds each object with its implicit parameterless
' constructor and sets one property for each matching child element in the namespace named by
' XmlTypeAttribute. AutoOrderResponse nests an array of AutoOrderDetailResponse, and OrderResponse
' nests arrays of lines, payments and ExpectedPaymentResponse plus one CustomerResponse. No member
' computes, checks or reconciles any amount, so values stay exactly as they were set or received.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.solnenia.com/")>  _
    Public Class CountryResponse
        
        ''' <summary>
        ''' CountryResponse pairs a code with a name and keeps no link between them. The setters do
        ''' not trim, change case or limit length, so a lookup keyed on CountryCode must match the
        ''' deserialized text exactly. An unset String stays Nothing, and XmlSerializer then omits
        ''' the element rather than writing an empty one.
        ''' </summary>
        Private countryCodeField As String
        
        ''' <summary>
        ''' This is set independently of CountryCode, so a record may carry a name without a code or
        ''' a code without a name. Code that displays both should allow either one to be Nothing.
        ''' </summary>
        Private countryNameField As String
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                ' The getter returns the stored reference unchanged, and XmlSerializer calls the
                ' matching setter once for each CountryCode element it reads. A second element
                ' with the same name would overwrite the first value.
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.solnenia.com/")>  _
    Public Class AutoOrderDetailResponse
        
        ''' <summary>
        ''' AutoOrderDetailResponse is one entry of AutoOrderResponse.Details. SerializableAttribute
        ''' lets field-copying formatters store these private field names, so renaming a field
        ''' breaks data stored that way, even though XML element names come from the properties.
        ''' ItemCode has no uniqueness rule, so the same code may appear on several lines of one
        ''' order.
        ''' </summary>
        Private itemCodeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Quantity is a Decimal rather than an Integer, so a fractional quantity such as 1.5
        ''' survives a round trip. A missing Quantity element leaves 0, which cannot be told apart
        ''' from an explicit zero.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' PriceEach is stored as received and is never multiplied by Quantity anywhere in this
        ''' class.
        ''' </summary>
        Private priceEachField As Decimal
        
        ''' <summary>
        ''' PriceTotal is not derived from Quantity and PriceEach. With Quantity 3 and PriceEach
        ''' 2.50, PriceTotal holds 7.50 only if 7.50 was sent. Editing Quantity on an instance
        ''' leaves PriceTotal unchanged.
        ''' </summary>
        Private priceTotalField As Decimal
        
        ''' <summary>
        ''' BusinessVolumeEach and BusinesVolume are unrelated stored decimals. Nothing multiplies
        ''' the per-unit value by Quantity to fill the line value.
        ''' </summary>
        Private businessVolumeEachField As Decimal
        
        ''' <summary>
        ''' The XML element for this field is named BusinesVolume, spelled exactly as the property
        ''' is. Renaming the property would rename the element, and incoming values under the old
        ''' name would no longer land here.
        ''' </summary>
        Private businesVolumeField As Decimal
        
        ''' <summary>
        ''' CommissionableVolumeEach and CommissionableVolume follow the same pattern as the
        ''' business-volume pair: two independent decimals with no arithmetic between them.
        ''' </summary>
        Private commissionableVolumeEachField As Decimal
        
        Private commissionableVolumeField As Decimal
        
        ''' <summary>
        ''' ParentItemCode holds another code as plain text. Nothing checks that a line with that
        ''' ItemCode exists in the same Details array, and the field stays Nothing when its element
        ''' is absent.
        ''' </summary>
        Private parentItemCodeField As String
        
        ''' <summary>
        ''' The five override fields use Nullable(Of Decimal) so that no value (Nothing) is distinct
        ''' from an explicit 0. HasValue False and HasValue True with 0 are different states. This
        ''' class never applies an override to PriceEach or PriceTotal, so any fallback logic
        ''' belongs to the caller.
        ''' </summary>
        Private priceEachOverrideField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' TaxableEachOverride is stored beside PriceEachOverride and is independent of it. Setting
        ''' one does not set or clear the other.
        ''' </summary>
        Private taxableEachOverrideField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' ShippingPriceEachOverride is the only shipping-related amount on a line. The order-level
        ''' ShippingTotal in AutoOrderResponse is not summed from it.
        ''' </summary>
        Private shippingPriceEachOverrideField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' This follows the same nullable rule as the other overrides: Nothing round-trips as a nil
        ''' element, not as an omitted one and not as zero.
        ''' </summary>
        Private businessVolumeEachOverrideField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' CommissionableVolumeEachOverride sits beside CommissionableVolumeEach without replacing
        ''' it. Both values can be present together, and choosing between them is up to the reader.
        ''' </summary>
        Private commissionableVolumeEachOverrideField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Reference1 is free text with no format or length check. When it is Nothing it is left
        ''' out of the XML.
        ''' </summary>
        Private reference1Field As String
        
        '''<remarks/>
        Public Property ItemCode() As String
            Get
                Return Me.itemCodeField
            End Get
            Set
                Me.itemCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriceEach() As Decimal
            Get
                Return Me.priceEachField
            End Get
            Set
                Me.priceEachField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriceTotal() As Decimal
            Get
                Return Me.priceTotalField
            End Get
            Set
                Me.priceTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessVolumeEach() As Decimal
            Get
                Return Me.businessVolumeEachField
            End Get
            Set
                Me.businessVolumeEachField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinesVolume() As Decimal
            Get
                Return Me.businesVolumeField
            End Get
            Set
                Me.businesVolumeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommissionableVolumeEach() As Decimal
            Get
                Return Me.commissionableVolumeEachField
            End Get
            Set
                Me.commissionableVolumeEachField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommissionableVolume() As Decimal
            Get
                Return Me.commissionableVolumeField
            End Get
            Set
                Me.commissionableVolumeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ParentItemCode() As String
            Get
                Return Me.parentItemCodeField
            End Get
            Set
                Me.parentItemCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PriceEachOverride() As System.Nullable(Of Decimal)
            Get
                ' IsNullable:=true makes XmlSerializer write an element marked xsi:nil when the
                ' value is Nothing, and read such an element back as Nothing. Setting IsNullable
                ' to False on a Nullable property makes XmlSerializer reject the type. Reading
                ' .Value from the result when HasValue is False throws InvalidOperationException.
                Return Me.priceEachOverrideField
            End Get
            Set
                Me.priceEachOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TaxableEachOverride() As System.Nullable(Of Decimal)
            Get
                Return Me.taxableEachOverrideField
            End Get
            Set
                Me.taxableEachOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ShippingPriceEachOverride() As System.Nullable(Of Decimal)
            Get
                Return Me.shippingPriceEachOverrideField
            End Get
            Set
                Me.shippingPriceEachOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BusinessVolumeEachOverride() As System.Nullable(Of Decimal)
            Get
                Return Me.businessVolumeEachOverrideField
            End Get
            Set
                Me.businessVolumeEachOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CommissionableVolumeEachOverride() As System.Nullable(Of Decimal)
            Get
                Return Me.commissionableVolumeEachOverrideField
            End Get
            Set
                Me.commissionableVolumeEachOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Reference1() As String
            Get
                Return Me.reference1Field
            End Get
            Set
                Me.reference1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.solnenia.com/")>  _
    Public Class AutoOrderResponse
        
        ''' <summary>
        ''' AutoOrderResponse carries one recurring order: schedule, address, totals, ten free-text
        ''' slots and the lines in Details. CustomerID and AutoOrderID are plain Integers, so a
        ''' missing element reads as 0 instead of failing. A caller matching on ID should treat 0 as
        ''' no match.
        ''' </summary>
        Private customerIDField As Integer
        
        Private autoOrderIDField As Integer
        
        ''' <summary>
        ''' Enum-typed properties serialize as member-name text. Reading a name that the enum does
        ''' not declare makes XmlSerializer throw InvalidOperationException for the whole document,
        ''' not just for this field.
        ''' </summary>
        Private autoOrderStatusField As AutoOrderStatusType
        
        ''' <summary>
        ''' Frequency, LastRunDate and NextRunDate are stored as received. Changing Frequency on an
        ''' instance does not move NextRunDate, and nothing here computes a run date.
        ''' </summary>
        Private frequencyField As FrequencyType
        
        ''' <summary>
        ''' StartDate is a non-nullable Date. When its element is missing it keeps Date's default,
        ''' the minimum DateTime value, which a caller must not take for a real start.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' StopDate is Nullable so that a schedule can carry no stop date. Nothing is written as a
        ''' nil element rather than dropped, unlike the non-nullable dates around it.
        ''' </summary>
        Private stopDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' LastRunDate and NextRunDate are non-nullable, so an order that has never run still
        ''' reports a Date value. The default minimum Date is the only sign of "never" that this
        ''' class can give.
        ''' </summary>
        Private lastRunDateField As Date
        
        Private nextRunDateField As Date
        
        ''' <summary>
        ''' The decimal totals below carry no currency of their own. They can be compared with
        ''' another record's totals only when both CurrencyCode strings match exactly.
        ''' </summary>
        Private currencyCodeField As String
        
        ''' <summary>
        ''' WarehouseID and ShipMethodID are plain Integers with no range check. Negative values or
        ''' 0 are stored as given.
        ''' </summary>
        Private warehouseIDField As Integer
        
        Private shipMethodIDField As Integer
        
        ''' <summary>
        ''' PaymentType uses AutoOrderPaymentType here, while ExpectedPaymentResponse.PaymentType
        ''' uses a different enum, PaymentType. Values are not interchangeable between the two
        ''' records without an explicit mapping.
        ''' </summary>
        Private paymentTypeField As AutoOrderPaymentType
        
        ''' <summary>
        ''' ProcessType has the same enum rule as AutoOrderStatus: an undeclared name in the XML
        ''' fails deserialization of the entire record.
        ''' </summary>
        Private processTypeField As AutoOrderProcessType
        
        ''' <summary>
        ''' FirstName, LastName, MiddleName and NameSuffix are separate strings. Nothing joins them
        ''' into a full name, so display code must skip any that are Nothing.
        ''' </summary>
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private companyField As String
        
        ''' <summary>
        ''' Address1 to Address3 are three fixed slots rather than a list. Unused slots stay Nothing
        ''' and are omitted from the XML.
        ''' </summary>
        Private address1Field As String
        
        Private address2Field As String
        
        Private address3Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' Zip is a String, so a value such as 01234 keeps its leading zero, which an Integer field
        ''' would drop.
        ''' </summary>
        Private zipField As String
        
        ''' <summary>
        ''' Country and County are separate fields whose names differ by one letter, so check which
        ''' one a change touches. Neither is checked against CountryResponse.CountryCode.
        ''' </summary>
        Private countryField As String
        
        Private countyField As String
        
        ''' <summary>
        ''' Email and Phone are stored without any format check, so malformed text passes straight
        ''' through.
        ''' </summary>
        Private emailField As String
        
        Private phoneField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' Total is not tied to SubTotal, TaxTotal, ShippingTotal or DiscountTotal. With SubTotal
        ''' 50 and TaxTotal 4, Total holds whatever was received, not 54, and editing one of them on
        ''' an instance leaves the others unchanged.
        ''' </summary>
        Private totalField As Decimal
        
        Private subTotalField As Decimal
        
        Private taxTotalField As Decimal
        
        Private shippingTotalField As Decimal
        
        Private discountTotalField As Decimal
        
        ''' <summary>
        ''' BusinessVolumeTotal is not summed from Details. It stays as sent even if lines are added
        ''' to or removed from the array.
        ''' </summary>
        Private businessVolumeTotalField As Decimal
        
        ''' <summary>
        ''' CommissionableVolumeTotal likewise ignores the per-line CommissionableVolume values and
        ''' is read and written as a single stored number.
        ''' </summary>
        Private commissionableVolumeTotalField As Decimal
        
        ''' <summary>
        ''' Description here belongs to the whole recurring order and is separate from each line's
        ''' own Description.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Other11 through Other20 are ten independent strings with no meaning assigned in this
        ''' class. Each serializes under its own element name, so the numbering is part of the XML
        ''' shape.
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
        ''' XmlSerializer writes Details as a Details element wrapping one AutoOrderDetailResponse
        ''' element per entry. A value of Nothing omits the element, while a zero-length array
        ''' writes an empty one. Code that iterates should check for Nothing first.
        ''' </summary>
        Private detailsField() As AutoOrderDetailResponse
        
        ''' <summary>
        ''' ModifiedDate and ModifiedBy are only carried here. Setting other properties never
        ''' updates them.
        ''' </summary>
        Private modifiedDateField As Date
        
        Private modifiedByField As String
        
        ''' <summary>
        ''' MiddleName and NameSuffix are declared after Details, and XmlSerializer writes elements
        ''' in declaration order. Moving these declarations moves their elements in the output.
        ''' </summary>
        Private middleNameField As String
        
        Private nameSuffixField As String
        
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
        Public Property AutoOrderID() As Integer
            Get
                Return Me.autoOrderIDField
            End Get
            Set
                Me.autoOrderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutoOrderStatus() As AutoOrderStatusType
            Get
                Return Me.autoOrderStatusField
            End Get
            Set
                Me.autoOrderStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Frequency() As FrequencyType
            Get
                Return Me.frequencyField
            End Get
            Set
                Me.frequencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property StopDate() As System.Nullable(Of Date)
            Get
                Return Me.stopDateField
            End Get
            Set
                Me.stopDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastRunDate() As Date
            Get
                Return Me.lastRunDateField
            End Get
            Set
                Me.lastRunDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NextRunDate() As Date
            Get
                Return Me.nextRunDateField
            End Get
            Set
                Me.nextRunDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WarehouseID() As Integer
            Get
                Return Me.warehouseIDField
            End Get
            Set
                Me.warehouseIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipMethodID() As Integer
            Get
                Return Me.shipMethodIDField
            End Get
            Set
                Me.shipMethodIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentType() As AutoOrderPaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProcessType() As AutoOrderProcessType
            Get
                Return Me.processTypeField
            End Get
            Set
                Me.processTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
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
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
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
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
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
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubTotal() As Decimal
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingTotal() As Decimal
            Get
                Return Me.shippingTotalField
            End Get
            Set
                Me.shippingTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscountTotal() As Decimal
            Get
                Return Me.discountTotalField
            End Get
            Set
                Me.discountTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessVolumeTotal() As Decimal
            Get
                Return Me.businessVolumeTotalField
            End Get
            Set
                Me.businessVolumeTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommissionableVolumeTotal() As Decimal
            Get
                Return Me.commissionableVolumeTotalField
            End Get
            Set
                Me.commissionableVolumeTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other11() As String
            Get
                Return Me.other11Field
            End Get
            Set
                Me.other11Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other12() As String
            Get
                Return Me.other12Field
            End Get
            Set
                Me.other12Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other13() As String
            Get
                Return Me.other13Field
            End Get
            Set
                Me.other13Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other14() As String
            Get
                Return Me.other14Field
            End Get
            Set
                Me.other14Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other15() As String
            Get
                Return Me.other15Field
            End Get
            Set
                Me.other15Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other16() As String
            Get
                Return Me.other16Field
            End Get
            Set
                Me.other16Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other17() As String
            Get
                Return Me.other17Field
            End Get
            Set
                Me.other17Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other18() As String
            Get
                Return Me.other18Field
            End Get
            Set
                Me.other18Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other19() As String
            Get
                Return Me.other19Field
            End Get
            Set
                Me.other19Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other20() As String
            Get
                Return Me.other20Field
            End Get
            Set
                Me.other20Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Details() As AutoOrderDetailResponse()
            Get
                ' The getter returns the stored array itself, not a copy. Changing an entry
                ' through the returned array changes this object's lines; assign a new array to
                ' replace them.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                Me.modifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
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
        Public Property NameSuffix() As String
            Get
                Return Me.nameSuffixField
            End Get
            Set
                Me.nameSuffixField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.solnenia.com/")>  _
    Public Class OrderTotalByCurrency
        
        ''' <summary>
        ''' OrderTotalByCurrency holds one currency's aggregate. Amount and Count are stored as
        ''' received, so an average must be computed by the caller: Amount 300 with Count 4 gives
        ''' 75. A Count of 0 must be guarded, because Decimal division by zero throws
        ''' DivideByZeroException.
        ''' </summary>
        Private currencyCodeField As String
        
        ''' <summary>
        ''' Amount is a Decimal, so summing many records keeps exact cents without binary rounding,
        ''' as long as all of them share one CurrencyCode.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Count is a 32-bit Integer. An incoming value outside that range makes deserialization
        ''' fail rather than wrap.
        ''' </summary>
        Private countField As Integer
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.solnenia.com/")>  _
    Public Class ExpectedPaymentResponse
        
        ''' <summary>
        ''' ExpectedPaymentResponse links to an order and a customer only by integer IDs. When it
        ''' appears in OrderResponse.ExpectedPayments, nothing checks that its OrderID or CustomerID
        ''' matches the containing order.
        ''' </summary>
        Private expectedPaymentIDField As Integer
        
        Private customerIDField As Integer
        
        ''' <summary>
        ''' This property's type, PaymentType, shares the property's name. An undeclared member name
        ''' in the XML fails deserialization like the other enum fields.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
        ''' <summary>
        ''' PaymentDate is non-nullable, so a missing element reads as the minimum Date rather than
        ''' as no date.
        ''' </summary>
        Private paymentDateField As Date
        
        ''' <summary>
        ''' Amount has no sign check, so negative values are stored as given. Its currency is the
        ''' CurrencyCode string on this same record, not the order's.
        ''' </summary>
        Private amountField As Decimal
        
        Private orderIDField As Integer
        
        Private currencyCodeField As String
        
        Private billingNameField As String
        
        ''' <summary>
        ''' AuthorizationCode is text, so leading zeros and letters are kept exactly. It is omitted
        ''' from the XML when Nothing.
        ''' </summary>
        Private authorizationCodeField As String
        
        '''<remarks/>
        Public Property ExpectedPaymentID() As Integer
            Get
                Return Me.expectedPaymentIDField
            End Get
            Set
                ' With Option Strict Off, a caller can assign a String such as "42" to this
                ' Integer property and it compiles. The conversion runs at the call site, and a
                ' non-numeric string throws InvalidCastException there.
                Me.expectedPaymentIDField = value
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
        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentDate() As Date
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderID() As Integer
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set
                Me.billingNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AuthorizationCode() As String
            Get
                Return Me.authorizationCodeField
            End Get
            Set
                Me.authorizationCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://api.solnenia.com/")>  _
    Public Class OrderResponse
        
        ''' <summary>
        ''' OrderResponse is an order header with address, totals, a tax breakdown, tracking slots
        ''' and audit fields. It also nests arrays of lines, payments and expected payments plus one
        ''' CustomerResponse. Every member is a plain stored value, so agreement between header
        ''' totals and nested arrays depends entirely on the data set or received.
        ''' </summary>
        Private orderIDField As Integer
        
        Private customerIDField As Integer
        
        ''' <summary>
        ''' OrderStatus uses an enum type, so an unknown status name in the XML fails
        ''' deserialization of the whole order, including its nested arrays.
        ''' </summary>
        Private orderStatusField As OrderStatusType
        
        ''' <summary>
        ''' OrderDate and CreatedDate are separate non-nullable dates, and nothing keeps them equal.
        ''' Either one reads as the minimum Date when its element is absent.
        ''' </summary>
        Private orderDateField As Date
        
        Private currencyCodeField As String
        
        Private warehouseIDField As Integer
        
        Private shipMethodIDField As Integer
        
        ''' <summary>
        ''' PriceType is a plain Integer, not an enum, so any number is accepted on read and no name
        ''' check takes place.
        ''' </summary>
        Private priceTypeField As Integer
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private companyField As String
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private address3Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private zipField As String
        
        Private countryField As String
        
        Private countyField As String
        
        Private emailField As String
        
        Private phoneField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' Total stands alone, as in AutoOrderResponse. Neither the tax fields nor the shipping,
        ''' discount or Other*Total amounts are added into it here.
        ''' </summary>
        Private totalField As Decimal
        
        Private subTotalField As Decimal
        
        Private taxTotalField As Decimal
        
        Private shippingTotalField As Decimal
        
        Private discountTotalField As Decimal
        
        ''' <summary>
        ''' DiscountPercent and DiscountTotal are stored independently. A DiscountPercent of 10 with
        ''' SubTotal 200 does not make DiscountTotal 20 in this class.
        ''' </summary>
        Private discountPercentField As Decimal
        
        ''' <summary>
        ''' WeightTotal is not summed from the lines in Details. It stays as received.
        ''' </summary>
        Private weightTotalField As Decimal
        
        Private businessVolumeTotalField As Decimal
        
        Private commissionableVolumeTotalField As Decimal
        
        ''' <summary>
        ''' There are five fixed tracking slots rather than an array. Each unused slot is Nothing
        ''' and is left out of the XML, and a sixth number would need a new property.
        ''' </summary>
        Private trackingNumber1Field As String
        
        Private trackingNumber2Field As String
        
        Private trackingNumber3Field As String
        
        Private trackingNumber4Field As String
        
        Private trackingNumber5Field As String
        
        ''' <summary>
        ''' Other1Total through Other10Total are non-nullable decimals. An unused slot reads as 0
        ''' and is still written as 0 on output, unlike the string slots, which are omitted when
        ''' Nothing.
        ''' </summary>
        Private other1TotalField As Decimal
        
        Private other2TotalField As Decimal
        
        Private other3TotalField As Decimal
        
        Private other4TotalField As Decimal
        
        Private other5TotalField As Decimal
        
        Private other6TotalField As Decimal
        
        Private other7TotalField As Decimal
        
        Private other8TotalField As Decimal
        
        Private other9TotalField As Decimal
        
        Private other10TotalField As Decimal
        
        ''' <summary>
        ''' ShippingTax and OrderTax are stored beside TaxTotal, and none of the three is computed
        ''' from the others.
        ''' </summary>
        Private shippingTaxField As Decimal
        
        Private orderTaxField As Decimal
        
        ''' <summary>
        ''' FedTaxTotal and StateTaxTotal have no city or county counterparts among the order-level
        ''' totals. Only the shipping tax is split to that level.
        ''' </summary>
        Private fedTaxTotalField As Decimal
        
        Private stateTaxTotalField As Decimal
        
        ''' <summary>
        ''' The shipping tax is split across federal, state, city, city-local, county and
        ''' county-local fields. Nothing adds them into ShippingTax, so a change to one part leaves
        ''' the sum as received.
        ''' </summary>
        Private fedShippingTaxField As Decimal
        
        Private stateShippingTaxField As Decimal
        
        Private cityShippingTaxField As Decimal
        
        Private cityLocalShippingTaxField As Decimal
        
        Private countyShippingTaxField As Decimal
        
        Private countyLocalShippingTaxField As Decimal
        
        ''' <summary>
        ''' These are the same ten free-text slots as AutoOrderResponse.Other11 to Other20, but the
        ''' two classes are unrelated types. Copying values between them has to be done field by
        ''' field.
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
        
        Private modifiedDateField As Date
        
        ''' <summary>
        ''' OrderType is a separate field from IsRMA. Both are stored as received, and nothing here
        ''' keeps them consistent.
        ''' </summary>
        Private orderTypeField As OrderType
        
        ''' <summary>
        ''' ShippedDate is Nullable, so an order can carry no shipped date. Nothing round-trips as a
        ''' nil element, whereas CreatedDate and ModifiedDate read as the minimum Date when absent.
        ''' </summary>
        Private shippedDateField As System.Nullable(Of Date)
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' CreatedBy and ModifiedBy are plain strings carried through unchanged. No setter stamps a
        ''' user or time.
        ''' </summary>
        Private createdByField As String
        
        Private modifiedByField As String
        
        ''' <summary>
        ''' The tax rates are Decimals stored with no fixed scale, so both 0.07 and 7 are accepted.
        ''' Nothing multiplies a rate by SubTotal to produce the tax amounts above.
        ''' </summary>
        Private taxFedRateField As Decimal
        
        Private taxStateRateField As Decimal
        
        Private taxCityRateField As Decimal
        
        Private taxCityLocalRateField As Decimal
        
        Private taxCountyRateField As Decimal
        
        Private taxCountyLocalRateField As Decimal
        
        ''' <summary>
        ''' TaxManualRate sits beside TaxIsOverRide, but neither one changes any other field.
        ''' Choosing between the manual rate and the separate rates is left to the reader.
        ''' </summary>
        Private taxManualRateField As Decimal
        
        ''' <summary>
        ''' The Tax* location fields are separate from City, County, State, Zip and Country above,
        ''' so they can differ from the shipping address. Updating one set never changes the other.
        ''' </summary>
        Private taxCityField As String
        
        Private taxCountyField As String
        
        Private taxStateField As String
        
        ''' <summary>
        ''' TaxZip is a String for the same reason as Zip: leading zeros are kept.
        ''' </summary>
        Private taxZipField As String
        
        Private taxCountryField As String
        
        ''' <summary>
        ''' A Boolean defaults to False when its element is absent, so a missing TaxIsExempt reads
        ''' as not exempt. XmlSerializer writes the value as lowercase true or false.
        ''' </summary>
        Private taxIsExemptField As Boolean
        
        Private taxIsOverRideField As Boolean
        
        ''' <summary>
        ''' Details wraps one OrderDetailResponse element per entry. Nothing omits the element, and
        ''' a zero-length array writes it empty.
        ''' </summary>
        Private detailsField() As OrderDetailResponse
        
        ''' <summary>
        ''' Payments follows the same array rules. Nothing checks that its entries add up to Total.
        ''' </summary>
        Private paymentsField() As PaymentResponse
        
        ''' <summary>
        ''' This reuses ExpectedPaymentResponse, so each entry carries its own OrderID and
        ''' CurrencyCode, which may differ from this order's values.
        ''' </summary>
        Private expectedPaymentsField() As ExpectedPaymentResponse
        
        ''' <summary>
        ''' Customer is a single nested object written as a Customer element with its own children.
        ''' When it is Nothing the element is omitted, so callers must check it before reading
        ''' customer fields.
        ''' </summary>
        Private customerField As CustomerResponse
        
        Private middleNameField As String
        
        Private nameSuffixField As String
        
        ''' <summary>
        ''' AutoOrderID is Nullable here, unlike the Integer AutoOrderID in AutoOrderResponse, so an
        ''' order can carry no recurring-order ID instead of 0. Check HasValue before matching it
        ''' against an AutoOrderResponse.
        ''' </summary>
        Private autoOrderIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' PartyID follows the same nullable rule: Nothing is written as a nil element, and reading
        ''' .Value without a value throws.
        ''' </summary>
        Private partyIDField As System.Nullable(Of Integer)
        
        Private reference1Field As String
        
        ''' <summary>
        ''' IsRMA is a non-nullable Boolean, so an absent element reads as False and is always
        ''' written out.
        ''' </summary>
        Private isRMAField As Boolean
        
        '''<remarks/>
        Public Property OrderID() As Integer
            Get
                Return Me.orderIDField
            End Get
            Set
                ' OrderID is the only key on this record. Nothing here enforces that nested
                ' Payments or ExpectedPayments refer back to it.
                Me.orderIDField = value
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
        Public Property OrderStatus() As OrderStatusType
            Get
                Return Me.orderStatusField
            End Get
            Set
                Me.orderStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WarehouseID() As Integer
            Get
                Return Me.warehouseIDField
            End Get
            Set
                Me.warehouseIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipMethodID() As Integer
            Get
                Return Me.shipMethodIDField
            End Get
            Set
                Me.shipMethodIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriceType() As Integer
            Get
                ' Because Option Strict is Off, assigning an enum value or a Double to PriceType
                ' compiles. A Double is rounded to the nearest Integer at the assignment.
                Return Me.priceTypeField
            End Get
            Set
                Me.priceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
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
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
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
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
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
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubTotal() As Decimal
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxTotal() As Decimal
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingTotal() As Decimal
            Get
                Return Me.shippingTotalField
            End Get
            Set
                Me.shippingTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscountTotal() As Decimal
            Get
                Return Me.discountTotalField
            End Get
            Set
                Me.discountTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscountPercent() As Decimal
            Get
                Return Me.discountPercentField
            End Get
            Set
                Me.discountPercentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WeightTotal() As Decimal
            Get
                Return Me.weightTotalField
            End Get
            Set
                Me.weightTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessVolumeTotal() As Decimal
            Get
                Return Me.businessVolumeTotalField
            End Get
            Set
                Me.businessVolumeTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommissionableVolumeTotal() As Decimal
            Get
                Return Me.commissionableVolumeTotalField
            End Get
            Set
                Me.commissionableVolumeTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber1() As String
            Get
                Return Me.trackingNumber1Field
            End Get
            Set
                Me.trackingNumber1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber2() As String
            Get
                Return Me.trackingNumber2Field
            End Get
            Set
                Me.trackingNumber2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber3() As String
            Get
                Return Me.trackingNumber3Field
            End Get
            Set
                Me.trackingNumber3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber4() As String
            Get
                Return Me.trackingNumber4Field
            End Get
            Set
                Me.trackingNumber4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber5() As String
            Get
                Return Me.trackingNumber5Field
            End Get
            Set
                Me.trackingNumber5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other1Total() As Decimal
            Get
                Return Me.other1TotalField
            End Get
            Set
                Me.other1TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other2Total() As Decimal
            Get
                Return Me.other2TotalField
            End Get
            Set
                Me.other2TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other3Total() As Decimal
            Get
                Return Me.other3TotalField
            End Get
            Set
                Me.other3TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other4Total() As Decimal
            Get
                Return Me.other4TotalField
            End Get
            Set
                Me.other4TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other5Total() As Decimal
            Get
                Return Me.other5TotalField
            End Get
            Set
                Me.other5TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other6Total() As Decimal
            Get
                Return Me.other6TotalField
            End Get
            Set
                Me.other6TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other7Total() As Decimal
            Get
                Return Me.other7TotalField
            End Get
            Set
                Me.other7TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other8Total() As Decimal
            Get
                Return Me.other8TotalField
            End Get
            Set
                Me.other8TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other9Total() As Decimal
            Get
                Return Me.other9TotalField
            End Get
            Set
                Me.other9TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other10Total() As Decimal
            Get
                Return Me.other10TotalField
            End Get
            Set
                Me.other10TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingTax() As Decimal
            Get
                Return Me.shippingTaxField
            End Get
            Set
                Me.shippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderTax() As Decimal
            Get
                Return Me.orderTaxField
            End Get
            Set
                Me.orderTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FedTaxTotal() As Decimal
            Get
                Return Me.fedTaxTotalField
            End Get
            Set
                Me.fedTaxTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateTaxTotal() As Decimal
            Get
                Return Me.stateTaxTotalField
            End Get
            Set
                Me.stateTaxTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FedShippingTax() As Decimal
            Get
                Return Me.fedShippingTaxField
            End Get
            Set
                Me.fedShippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateShippingTax() As Decimal
            Get
                Return Me.stateShippingTaxField
            End Get
            Set
                Me.stateShippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CityShippingTax() As Decimal
            Get
                Return Me.cityShippingTaxField
            End Get
            Set
                Me.cityShippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CityLocalShippingTax() As Decimal
            Get
                Return Me.cityLocalShippingTaxField
            End Get
            Set
                Me.cityLocalShippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountyShippingTax() As Decimal
            Get
                Return Me.countyShippingTaxField
            End Get
            Set
                Me.countyShippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountyLocalShippingTax() As Decimal
            Get
                Return Me.countyLocalShippingTaxField
            End Get
            Set
                Me.countyLocalShippingTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other11() As String
            Get
                Return Me.other11Field
            End Get
            Set
                Me.other11Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other12() As String
            Get
                Return Me.other12Field
            End Get
            Set
                Me.other12Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other13() As String
            Get
                Return Me.other13Field
            End Get
            Set
                Me.other13Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other14() As String
            Get
                Return Me.other14Field
            End Get
            Set
                Me.other14Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other15() As String
            Get
                Return Me.other15Field
            End Get
            Set
                Me.other15Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other16() As String
            Get
                Return Me.other16Field
            End Get
            Set
                Me.other16Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other17() As String
            Get
                Return Me.other17Field
            End Get
            Set
                Me.other17Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other18() As String
            Get
                Return Me.other18Field
            End Get
            Set
                Me.other18Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other19() As String
            Get
                Return Me.other19Field
            End Get
            Set
                Me.other19Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Other20() As String
            Get
                Return Me.other20Field
            End Get
            Set
                Me.other20Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModifiedDate() As Date
            Get
                Return Me.modifiedDateField
            End Get
            Set
                Me.modifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderType() As OrderType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ShippedDate() As System.Nullable(Of Date)
            Get
                ' HasValue False here is distinct from a real date. Format code should test
                ' HasValue rather than reading Value, which throws on Nothing.
                Return Me.shippedDateField
            End Get
            Set
                Me.shippedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModifiedBy() As String
            Get
                Return Me.modifiedByField
            End Get
            Set
                Me.modifiedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxFedRate() As Decimal
            Get
                Return Me.taxFedRateField
            End Get
            Set
                Me.taxFedRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxStateRate() As Decimal
            Get
                Return Me.taxStateRateField
            End Get
            Set
                Me.taxStateRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCityRate() As Decimal
            Get
                Return Me.taxCityRateField
            End Get
            Set
                Me.taxCityRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCityLocalRate() As Decimal
            Get
                Return Me.taxCityLocalRateField
            End Get
            Set
                Me.taxCityLocalRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCountyRate() As Decimal
            Get
                Return Me.taxCountyRateField
            End Get
            Set
                Me.taxCountyRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCountyLocalRate() As Decimal
            Get
                Return Me.taxCountyLocalRateField
            End Get
            Set
                Me.taxCountyLocalRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxManualRate() As Decimal
            Get
                Return Me.taxManualRateField
            End Get
            Set
                Me.taxManualRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCity() As String
            Get
                Return Me.taxCityField
            End Get
            Set
                Me.taxCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCounty() As String
            Get
                Return Me.taxCountyField
            End Get
            Set
                Me.taxCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxState() As String
            Get
                Return Me.taxStateField
            End Get
            Set
                Me.taxStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxZip() As String
            Get
                Return Me.taxZipField
            End Get
            Set
                Me.taxZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxCountry() As String
            Get
                Return Me.taxCountryField
            End Get
            Set
                Me.taxCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxIsExempt() As Boolean
            Get
                Return Me.taxIsExemptField
            End Get
            Set
                Me.taxIsExemptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxIsOverRide() As Boolean
            Get
                Return Me.taxIsOverRideField
            End Get
            Set
                Me.taxIsOverRideField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Details() As OrderDetailResponse()
            Get
                ' The getter returns the stored array, not a copy, so writing to an element of the
                ' result changes this order's lines directly.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payments() As PaymentResponse()
            Get
                Return Me.paymentsField
            End Get
            Set
                Me.paymentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpectedPayments() As ExpectedPaymentResponse()
            Get
                Return Me.expectedPaymentsField
            End Get
            Set
                Me.expectedPaymentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Customer() As CustomerResponse
            Get
                ' The getter returns the shared CustomerResponse reference, so editing it through
                ' one OrderResponse affects every holder of the same object.
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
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
        Public Property AutoOrderID() As System.Nullable(Of Integer)
            Get
                ' Use GetValueOrDefault only where 0 cannot be a real ID, because it turns Nothing
                ' into 0 and loses the difference.
                Return Me.autoOrderIDField
            End Get
            Set
                Me.autoOrderIDField = value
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
        Public Property Reference1() As String
            Get
                Return Me.reference1Field
            End Get
            Set
                Me.reference1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsRMA() As Boolean
            Get
                Return Me.isRMAField
            End Get
            Set
                Me.isRMAField = value
            End Set
        End Property
    End Class
End Namespace
