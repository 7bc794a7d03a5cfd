' Holds one order record for the client side of an OData service as a set of private fields. Each
' field sits behind a public property whose getter returns it and whose setter writes it and then
' calls OnPropertyChanged with the property's name. That call raises PropertyChanged, which is how
' bound controls and any tracking collection learn of an edit. CreateOrder builds a new instance
' by pushing its 49 required values through those same setters in parameter order. No property
' derives its value from another, so totals, tax amounts, IDs and related objects agree only when
' the caller sets each one.
Option Strict On
Option Explicit On

Namespace SytarelOdata
    
    ''' <summary>
    ''' One order as the client sees the "Orders" entity set. DataServiceKeyAttribute names OrderID
    ''' as the key the client library uses to address an entity, so an order with OrderID 42 is
    ''' reached as Orders(42). The string in the attribute must match the property name, including
    ''' if the property is renamed. Change notification comes from INotifyPropertyChanged, raised by
    ''' every setter.
    ''' </summary>
    <System.Data.Services.Common.EntitySetAttribute("Orders"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("OrderID")>  _
    Public Class Order
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each property is backed by one of these fields. Code inside the class that writes a
        ''' field directly skips OnPropertyChanged, so bindings and change tracking never see that
        ''' edit. Every member is marked as tool-generated, and regenerating the service reference
        ''' rewrites this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderID As Integer
        
        ''' <summary>
        ''' _CustomerID starts at 0 on New Order(). CreateOrder writes it from its second argument,
        ''' so an order built that way holds exactly the number the caller passed, 0 included. No
        ''' matching customer is looked up or checked.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        ''' <summary>
        ''' As with every plain Integer ID here, there is no separate unset state. The default 0 and
        ''' an assigned 0 look the same to any reader of OrderStatusID, and no code in this class
        ''' tells them apart.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderStatusID As Integer
        
        ''' <summary>
        ''' Date is System.DateTime, so this field keeps both the calendar day and the time of day
        ''' exactly as the setter received them. Nothing in this class rounds to midnight or
        ''' converts between local time and UTC before storing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderDate As Date
        
        ''' <summary>
        ''' Starts as Nothing. Text is kept exactly as assigned, so "usd" and "USD" are two
        ''' different stored values, and a trailing space is kept as part of the code.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CurrencyCode As String
        
        ''' <summary>
        ''' Starts at 0 and is written by CreateOrder from its fifth argument. It holds only the
        ''' number, while the Warehouse object lives in _Warehouse and is filled by separate code.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WarehouseID As Integer
        
        ''' <summary>
        ''' Written by CreateOrder from its sixth argument. Like the other IDs it goes straight into
        ''' the field through the setter, with no range check, so a negative number is stored just
        ''' as a positive one is.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipMethodID As Integer
        
        ''' <summary>
        ''' Written by CreateOrder from orderTypeID, the seventh argument. That argument is an
        ''' Integer placed right before priceTypeID, so swapping the two at a call site still
        ''' compiles and stores each number in the other field.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderTypeID As Integer
        
        ''' <summary>
        ''' Written by CreateOrder from the eighth argument. It is not checked against any PriceType
        ''' here, so a number with no matching record is stored as given and read back unchanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PriceTypeID As Integer
        
        ''' <summary>
        ''' Starts as Nothing rather than an empty string. In Visual Basic the comparison FirstName
        ''' = "" is True for both, but FirstName.Length throws NullReferenceException while the
        ''' field is Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FirstName As String
        
        ''' <summary>
        ''' Joining name parts with &amp; treats a Nothing part as empty text. So FirstName &amp; "
        ''' " &amp; MiddleName gives "Ann " rather than throwing when MiddleName was never set, but
        ''' a call on MiddleName itself, such as MiddleName.Trim(), throws.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MiddleName As String
        
        ''' <summary>
        ''' With Visual Basic's default Option Compare Binary, LastName = "smith" is False when the
        ''' field holds "Smith". Comparisons on these text fields are case-sensitive unless the
        ''' calling code chooses otherwise.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _LastName As String
        
        ''' <summary>
        ''' There is no fixed list of allowed suffixes in this class. Any string, an empty one, or
        ''' Nothing is kept as assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _NameSuffix As String
        
        ''' <summary>
        ''' Company is independent of the person name fields. An order may carry a company with
        ''' every name part left Nothing, or the reverse, and nothing here requires either.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Company As String
        
        ''' <summary>
        ''' Address1, Address2 and Address3 are three separate lines. Clearing Address1 leaves
        ''' Address2 where it is, so a reader that prints the lines in order may start with a blank
        ''' one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Address1 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Address2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Address3 As String
        
        ''' <summary>
        ''' The address parts are set one property at a time. A handler watching "City" can
        ''' therefore run while State and Zip still hold the previous address, because their setters
        ''' have not been called yet.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _City As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _County As String
        
        ''' <summary>
        ''' No list of valid states is enforced. A full name, a two-letter code or any other text is
        ''' stored as given.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _State As String
        
        ''' <summary>
        ''' Kept as a String, so a code such as "01234" keeps its leading zero. Stored in an Integer
        ''' it would have become 1234.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Zip As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Country As String
        
        ''' <summary>
        ''' No format check runs here. An empty string, Nothing, or text without an @ sign are all
        ''' stored.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Email As String
        
        ''' <summary>
        ''' A String, so a plus sign, spaces, dashes and leading zeros all stay as typed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Phone As String
        
        ''' <summary>
        ''' Notes has no length limit in this class, and line breaks inside the text are kept.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Notes As String
        
        ''' <summary>
        ''' Starts at 0D. Decimal is base ten, so 0.1D + 0.2D is exactly 0.3D, unlike Double. Money
        ''' values read from these fields can be compared with = without the rounding drift binary
        ''' floating point would bring.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Total As Decimal
        
        ''' <summary>
        ''' Decimal keeps the scale it was given. 12.50D prints as "12.50" and 12.5D as "12.5", yet
        ''' the two compare equal, so display text may differ for amounts that are the same.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SubTotal As Decimal
        
        ''' <summary>
        ''' Written by CreateOrder from its eleventh argument. That argument sits among 29 Decimal
        ''' parameters running unbroken from total to countyLocalShippingTax, all of which accept
        ''' each other's values without a compile error.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxTotal As Decimal
        
        ''' <summary>
        ''' ShippingTotal comes from CreateOrder's twelfth argument. The per-jurisdiction shipping
        ''' taxes further down are stored in their own fields and are not added into it here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShippingTotal As Decimal
        
        ''' <summary>
        ''' Whether a discount is held as a positive or a negative amount is not fixed by this
        ''' class, and the setter stores either sign. A caller that computes DiscountTotal /
        ''' SubTotal on a new order divides by 0D, because SubTotal also starts at zero, and gets
        ''' DivideByZeroException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _DiscountTotal As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _DiscountPercent As Decimal
        
        ''' <summary>
        ''' The unit of weight is not fixed here. The value is not summed from Details; it is only
        ''' what was last assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WeightTotal As Decimal
        
        ''' <summary>
        ''' Like every Decimal field, this starts at 0D and is set by CreateOrder from its matching
        ''' argument, here the sixteenth.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _BusinessVolumeTotal As Decimal
        
        ''' <summary>
        ''' Set by CreateOrder from the seventeenth argument, directly after businessVolumeTotal.
        ''' Both are Decimal, so an exchanged pair compiles and each value lands in the other field.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CommissionableVolumeTotal As Decimal
        
        ''' <summary>
        ''' These are five separate properties, not an array. Code cannot index them by number
        ''' without listing each one or using reflection, and each starts as Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TrackingNumber1 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TrackingNumber2 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TrackingNumber3 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TrackingNumber4 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TrackingNumber5 As String
        
        ''' <summary>
        ''' Other1Total to Other10Total start at 0D and are CreateOrder arguments eighteen to
        ''' twenty-seven. The factory therefore writes all ten even when the caller passes 0 for
        ''' every one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other1Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other2Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other3Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other4Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other5Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other6Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other7Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other8Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other9Total As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other10Total As Decimal
        
        ''' <summary>
        ''' Starts at 0D. CreateOrder sets it from argument twenty-eight, the first one after the
        ''' ten Other totals.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShippingTax As Decimal
        
        ''' <summary>
        ''' OrderTax is stored apart from TaxTotal, and no code in this class copies one into the
        ''' other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderTax As Decimal
        
        ''' <summary>
        ''' FedTaxTotal and StateTaxTotal come from CreateOrder arguments thirty and thirty-one.
        ''' Neither is derived from the matching rate fields declared later.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FedTaxTotal As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _StateTaxTotal As Decimal
        
        ''' <summary>
        ''' Tax amounts are stored at full Decimal precision. 8.2375D stays 8.2375, because no
        ''' setter here rounds to cents.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FedShippingTax As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _StateShippingTax As Decimal
        
        ''' <summary>
        ''' The city, city-local, county and county-local shipping taxes are four distinct Decimal
        ''' fields. CreateOrder fills them from arguments thirty-four to thirty-seven, in that
        ''' order.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CityShippingTax As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CityLocalShippingTax As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CountyShippingTax As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CountyLocalShippingTax As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other11 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other12 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other13 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other14 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other15 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other16 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other17 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other18 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other19 As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Other20 As String
        
        ''' <summary>
        ''' Nullable(Of Integer) is a structure, so this field holds its flag and number inline.
        ''' Reading AutoOrderID into a variable copies both, and later changes to the order do not
        ''' reach that copy.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _AutoOrderID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Holds another order's number when set. No check here stops it from equalling this
        ''' order's own OrderID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReturnOrderID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' There is no matching navigation field for a parent order in this class; only the number
        ''' is kept.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ParentOrderID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A customer number separate from _CustomerID. Setting one never changes the other, and
        ''' there is no Customer object paired with this one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TransferToCustomerID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A plain Integer starting at 0. Unlike the nullable links above it, CreateOrder requires
        ''' a value for it, as argument thirty-eight.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _DeclineCount As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShippedDate As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Filled only from CreateOrder's thirty-ninth argument or by direct assignment. Neither
        ''' path reads the system clock, so the value is whatever the caller supplies.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CreatedDate As Date
        
        ''' <summary>
        ''' The seven Decimal rate fields start at 0D and are CreateOrder arguments forty to
        ''' forty-six, in the same order as they are declared here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxFedRate As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxStateRate As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCityRate As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCityLocalRate As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCountyRate As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCountyLocalRate As Decimal
        
        ''' <summary>
        ''' _TaxManualRate is stored beside the six location rates. No code in this class picks
        ''' between them based on TaxIsOverRide or any other flag.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxManualRate As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCity As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCounty As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxState As String
        
        ''' <summary>
        ''' _TaxZip is a String like _Zip, so "01234" keeps its leading zero here too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxZip As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxCountry As String
        
        ''' <summary>
        ''' False on New Order(). CreateOrder requires it as argument forty-seven, so a
        ''' factory-built order carries the value the caller chose rather than the field default.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxIsExempt As Boolean
        
        ''' <summary>
        ''' Argument forty-eight of CreateOrder. Like _TaxIsExempt, it is a plain Boolean with no
        ''' third "unknown" state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TaxIsOverRide As Boolean
        
        ''' <summary>
        ''' Set from CreateOrder's forty-ninth and last argument. Like _CreatedDate, it holds
        ''' whatever value the caller hands in.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModifiedDate As Date
        
        ''' <summary>
        ''' Nullable like the other optional links. _Party, declared further down, holds the related
        ''' object and is kept in its own field.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PartyID As Global.System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Details starts as an empty collection with no context and TrackingMode.None. So it is
        ''' never Nothing on a newly built order, and this collection reports nothing to any
        ''' DataServiceContext when items are added or removed. The Details setter can still replace
        ''' it with Nothing, so code reading it after an assignment should not assume a value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Details As Global.System.Data.Services.Client.DataServiceCollection(Of OrderDetail) = New Global.System.Data.Services.Client.DataServiceCollection(Of OrderDetail)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Same rules as Details: empty on a new order, no context, no tracking, and it can be
        ''' replaced with Nothing through the setter.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Payments As Global.System.Data.Services.Client.DataServiceCollection(Of Payment) = New Global.System.Data.Services.Client.DataServiceCollection(Of Payment)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Holds a reference, so two orders assigned the same Customer object share it. A change
        ''' made through one order's Customer is visible through the other, because no copy is
        ''' taken.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Customer As Customer
        
        ''' <summary>
        ''' Holds the related OrderStatus object. Replacing it with another instance does not alter
        ''' the object it held before, which other code may still reference.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderStatus As OrderStatus
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Warehouse As Warehouse
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ShipMethod As ShipMethod
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PriceType As PriceType
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _OrderType As OrderType
        
        ''' <summary>
        ''' PartyID, the ID partner of this field, is nullable, unlike the Integer partners of the
        ''' other navigation fields. Nothing in both is therefore a valid resting state for an order
        ''' without a party.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Party As Party
        
        ''' <summary>
        ''' RaiseEvent runs handlers synchronously on the thread that called the setter. If this
        ''' order is bound to Windows Forms controls and a property is set from a worker thread, the
        ''' handlers touch controls off the UI thread. Such updates must be marshalled to the UI
        ''' thread with Invoke.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This factory fills only the non-nullable properties, in parameter order. CurrencyCode,
        ''' all names and address parts, Email, Phone, Notes, the tracking numbers, Other11 to
        ''' Other20 and the Tax address fields stay Nothing. So do the nullable IDs, ShippedDate and
        ''' every navigation property, while Details and Payments stay empty. Many Decimal
        ''' parameters sit side by side, and swapping two of them still compiles under Option
        ''' Strict. For example, a rate could be stored as an amount without any error. Named
        ''' arguments at the call site prevent that.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateOrder(ByVal orderID As Integer, ByVal customerID As Integer, ByVal orderStatusID As Integer, ByVal orderDate As Date, ByVal warehouseID As Integer, ByVal shipMethodID As Integer, ByVal orderTypeID As Integer, ByVal priceTypeID As Integer, ByVal total As Decimal, ByVal subTotal As Decimal, ByVal taxTotal As Decimal, ByVal shippingTotal As Decimal, ByVal discountTotal As Decimal, ByVal discountPercent As Decimal, ByVal weightTotal As Decimal, ByVal businessVolumeTotal As Decimal, ByVal commissionableVolumeTotal As Decimal, ByVal other1Total As Decimal, ByVal other2Total As Decimal, ByVal other3Total As Decimal, ByVal other4Total As Decimal, ByVal other5Total As Decimal, ByVal other6Total As Decimal, ByVal other7Total As Decimal, ByVal other8Total As Decimal, ByVal other9Total As Decimal, ByVal other10Total As Decimal, ByVal shippingTax As Decimal, ByVal orderTax As Decimal, ByVal fedTaxTotal As Decimal, ByVal stateTaxTotal As Decimal, ByVal fedShippingTax As Decimal, ByVal stateShippingTax As Decimal, ByVal cityShippingTax As Decimal, ByVal cityLocalShippingTax As Decimal, ByVal countyShippingTax As Decimal, ByVal countyLocalShippingTax As Decimal, ByVal declineCount As Integer, ByVal createdDate As Date, ByVal taxFedRate As Decimal, ByVal taxStateRate As Decimal, ByVal taxCityRate As Decimal, ByVal taxCityLocalRate As Decimal, ByVal taxCountyRate As Decimal, ByVal taxCountyLocalRate As Decimal, ByVal taxManualRate As Decimal, ByVal taxIsExempt As Boolean, ByVal taxIsOverRide As Boolean, ByVal modifiedDate As Date) As Order
            ' Each assignment below goes through a setter and raises PropertyChanged. The object
            ' is brand new with no subscribers, so nothing receives those events.
            Dim newOrder As Order = New Order()
            ' The orderID argument is stored with no uniqueness check. Two calls with the same
            ' number return two orders carrying the same key.
            newOrder.OrderID = orderID
            newOrder.CustomerID = customerID
            ' orderStatusID is copied as a bare number. No status with that number has to exist
            ' for the call to succeed.
            newOrder.OrderStatusID = orderStatusID
            ' orderDate keeps the Kind and time of day it was passed with. No normalisation
            ' happens before the setter stores it.
            newOrder.OrderDate = orderDate
            newOrder.WarehouseID = warehouseID
            newOrder.ShipMethodID = shipMethodID
            newOrder.OrderTypeID = orderTypeID
            newOrder.PriceTypeID = priceTypeID
            ' total is taken from the caller, not added up from subTotal, taxTotal and
            ' shippingTotal. A call with total:=50 and subTotal:=100 returns an order whose parts
            ' exceed its total, without any error.
            newOrder.Total = total
            ' subTotal is not checked against Details, which is still empty at this point. The
            ' returned order can report a SubTotal of 100 with no detail lines at all.
            newOrder.SubTotal = subTotal
            newOrder.TaxTotal = taxTotal
            newOrder.ShippingTotal = shippingTotal
            newOrder.DiscountTotal = discountTotal
            ' discountPercent and discountTotal arrive as separate arguments. Passing 10 and 0
            ' gives an order that holds a ten and a zero side by side.
            newOrder.DiscountPercent = discountPercent
            newOrder.WeightTotal = weightTotal
            newOrder.BusinessVolumeTotal = businessVolumeTotal
            newOrder.CommissionableVolumeTotal = commissionableVolumeTotal
            ' The ten Other totals map one to one in counter order, from other1Total into
            ' Other1Total through other10Total into Other10Total.
            newOrder.Other1Total = other1Total
            newOrder.Other2Total = other2Total
            newOrder.Other3Total = other3Total
            newOrder.Other4Total = other4Total
            newOrder.Other5Total = other5Total
            newOrder.Other6Total = other6Total
            newOrder.Other7Total = other7Total
            newOrder.Other8Total = other8Total
            newOrder.Other9Total = other9Total
            newOrder.Other10Total = other10Total
            ' From here to countyLocalShippingTax the tax amounts are copied as given. None is
            ' recomputed from the rates that come later in the parameter list.
            newOrder.ShippingTax = shippingTax
            newOrder.OrderTax = orderTax
            newOrder.FedTaxTotal = fedTaxTotal
            newOrder.StateTaxTotal = stateTaxTotal
            newOrder.FedShippingTax = fedShippingTax
            newOrder.StateShippingTax = stateShippingTax
            newOrder.CityShippingTax = cityShippingTax
            newOrder.CityLocalShippingTax = cityLocalShippingTax
            newOrder.CountyShippingTax = countyShippingTax
            newOrder.CountyLocalShippingTax = countyLocalShippingTax
            ' declineCount is a required argument even for a brand-new order; the factory supplies
            ' no starting value of its own.
            newOrder.DeclineCount = declineCount
            ' createdDate comes from the caller like every other value; CreateOrder does not stamp
            ' the current time.
            newOrder.CreatedDate = createdDate
            ' Rates are assigned after the tax amounts, but nothing links the two groups.
            ' Reordering these assignments would not change any stored result.
            newOrder.TaxFedRate = taxFedRate
            newOrder.TaxStateRate = taxStateRate
            newOrder.TaxCityRate = taxCityRate
            newOrder.TaxCityLocalRate = taxCityLocalRate
            newOrder.TaxCountyRate = taxCountyRate
            newOrder.TaxCountyLocalRate = taxCountyLocalRate
            newOrder.TaxManualRate = taxManualRate
            ' Both flags are written from required arguments, so the False default of a Boolean
            ' field only survives CreateOrder when the caller passes False.
            newOrder.TaxIsExempt = taxIsExempt
            newOrder.TaxIsOverRide = taxIsOverRide
            ' ModifiedDate is written last. With it, all 49 required properties now hold the
            ' caller's values.
            newOrder.ModifiedDate = modifiedDate
            ' The returned order has no subscribers and belongs to no context until the caller
            ' attaches it.
            Return newOrder
        End Function
        
        ''' <summary>
        ''' This is the key property named in DataServiceKeyAttribute. Nothing in this class stops
        ''' it from being changed after the order is loaded.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderID() As Integer
            Get
                ' Reads 0 on a New Order() whose key was never assigned. That looks the same as an
                ' order whose key really is 0.
                Return Me._OrderID
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads OrderID
                ' gets the new value. Swapping these two lines would give handlers the old value.
                ' Every setter below keeps this same order.
                Me._OrderID = value
                ' Goes through the Overridable method rather than RaiseEvent directly, so a
                ' derived class sees key changes in the same place as every other change.
                Me.OnPropertyChanged("OrderID")
            End Set
        End Property
        
        ''' <summary>
        ''' CustomerID and the Customer navigation property are separate fields, and neither setter
        ''' touches the other. After assigning a different Customer object, CustomerID still holds
        ''' the old number until it is set as well. The same split applies to OrderStatusID and
        ''' OrderStatus, WarehouseID and Warehouse, ShipMethodID and ShipMethod, PriceTypeID and
        ''' PriceType, OrderTypeID and OrderType, and PartyID and Party.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerID() As Integer
            Get
                ' An Integer is returned by value, so the caller gets a copy. Changing that copy
                ' leaves the order untouched until it is assigned back through the setter.
                Return Me._CustomerID
            End Get
            Set
                ' If a PropertyChanged handler throws, the exception leaves this setter after the
                ' field already holds the new value. The assignment statement fails, yet the order
                ' keeps the change.
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain Integer, so it cannot mean "no value". In Visual Basic, assigning
        ''' Nothing to it stores 0.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderStatusID() As Integer
            Get
                ' The number is returned as stored. Any meaning such as a status name comes from
                ' the separate OrderStatus object, not from this getter.
                Return Me._OrderStatusID
            End Get
            Set
                Me._OrderStatusID = value
                ' Each call allocates a new PropertyChangedEventArgs that carries only the
                ' property name. Neither the old value nor the new one travels with the event.
                Me.OnPropertyChanged("OrderStatusID")
            End Set
        End Property
        
        ''' <summary>
        ''' If this order was made with New Order() and this property was never set, it reads
        ''' Date.MinValue, not an empty date.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderDate() As Date
            Get
                ' DateTime comparisons ignore Kind. Comparing a UTC OrderDate with a local
                ' CreatedDate compares raw ticks and can be off by the time zone offset.
                Return Me._OrderDate
            End Get
            Set
                ' Assigning Nothing to a Date stores Date.MinValue. The setter still raises
                ' "OrderDate" as it does for any other value.
                Me._OrderDate = value
                Me.OnPropertyChanged("OrderDate")
            End Set
        End Property
        
        ''' <summary>
        ''' CurrencyCode is not a CreateOrder parameter, so it stays Nothing until assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CurrencyCode() As String
            Get
                ' Returns Nothing until assigned, so CurrencyCode.ToUpper() throws
                ' NullReferenceException on a fresh order.
                Return Me._CurrencyCode
            End Get
            Set
                Me._CurrencyCode = value
                Me.OnPropertyChanged("CurrencyCode")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WarehouseID() As Integer
            Get
                Return Me._WarehouseID
            End Get
            Set
                ' Handlers run one after another in the order they were subscribed. Each has
                ' finished before this setter returns to its caller.
                Me._WarehouseID = value
                Me.OnPropertyChanged("WarehouseID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipMethodID() As Integer
            Get
                Return Me._ShipMethodID
            End Get
            Set
                ' A handler that assigns another property of this order raises a nested
                ' PropertyChanged, which completes before the outer RaiseEvent returns.
                Me._ShipMethodID = value
                Me.OnPropertyChanged("ShipMethodID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderTypeID() As Integer
            Get
                Return Me._OrderTypeID
            End Get
            Set
                ' Under Option Strict a Long cannot be assigned here without a conversion such as
                ' CInt. CInt(3000000000L) throws OverflowException, because the Integer range ends
                ' at 2,147,483,647.
                Me._OrderTypeID = value
                Me.OnPropertyChanged("OrderTypeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PriceTypeID() As Integer
            Get
                Return Me._PriceTypeID
            End Get
            Set
                ' The event is raised with Me as sender. A single handler can therefore serve many
                ' orders and tell them apart by the sender it receives.
                Me._PriceTypeID = value
                Me.OnPropertyChanged("PriceTypeID")
            End Set
        End Property
        
        ''' <summary>
        ''' The name, address and contact fields get no trimming, validation or length check in this
        ''' class. Nothing and an empty string are both stored exactly as assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FirstName() As String
            Get
                ' Strings are immutable, so FirstName.Trim() returns new text and leaves the
                ' stored name unchanged until the result is assigned back.
                Return Me._FirstName
            End Get
            Set
                ' Assigning "" and assigning Nothing both raise "FirstName" but leave different
                ' values. The first stores an empty string, the second no string at all.
                Me._FirstName = value
                Me.OnPropertyChanged("FirstName")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MiddleName() As String
            Get
                Return Me._MiddleName
            End Get
            Set
                ' A handler that sets MiddleName again from inside its own PropertyChanged handler
                ' recurses without end. The setter raises the event on every write, whatever the
                ' value.
                Me._MiddleName = value
                Me.OnPropertyChanged("MiddleName")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property LastName() As String
            Get
                Return Me._LastName
            End Get
            Set
                Me._LastName = value
                Me.OnPropertyChanged("LastName")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property NameSuffix() As String
            Get
                Return Me._NameSuffix
            End Get
            Set
                Me._NameSuffix = value
                Me.OnPropertyChanged("NameSuffix")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Company() As String
            Get
                Return Me._Company
            End Get
            Set
                Me._Company = value
                Me.OnPropertyChanged("Company")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Address1() As String
            Get
                Return Me._Address1
            End Get
            Set
                ' Each address line raises its own event. Setting all three lines therefore raises
                ' three separate notifications, one per property name.
                Me._Address1 = value
                Me.OnPropertyChanged("Address1")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Address2() As String
            Get
                Return Me._Address2
            End Get
            Set
                Me._Address2 = value
                Me.OnPropertyChanged("Address2")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Address3() As String
            Get
                Return Me._Address3
            End Get
            Set
                Me._Address3 = value
                Me.OnPropertyChanged("Address3")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property City() As String
            Get
                Return Me._City
            End Get
            Set
                Me._City = value
                Me.OnPropertyChanged("City")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property County() As String
            Get
                Return Me._County
            End Get
            Set
                Me._County = value
                Me.OnPropertyChanged("County")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property State() As String
            Get
                Return Me._State
            End Get
            Set
                Me._State = value
                Me.OnPropertyChanged("State")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Zip() As String
            Get
                Return Me._Zip
            End Get
            Set
                ' A handler receives only the name "Zip", not the text. It must read Zip again to
                ' get the new value.
                Me._Zip = value
                Me.OnPropertyChanged("Zip")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Country() As String
            Get
                Return Me._Country
            End Get
            Set
                Me._Country = value
                Me.OnPropertyChanged("Country")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Email() As String
            Get
                ' Returns Nothing when no email was assigned. Code that builds a mail address from
                ' it has to test for Nothing first.
                Return Me._Email
            End Get
            Set
                Me._Email = value
                Me.OnPropertyChanged("Email")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Phone() As String
            Get
                Return Me._Phone
            End Get
            Set
                Me._Phone = value
                Me.OnPropertyChanged("Phone")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Notes() As String
            Get
                ' Notes comes back character for character, line breaks included; nothing is
                ' trimmed on the way out.
                Return Me._Notes
            End Get
            Set
                Me._Notes = value
                Me.OnPropertyChanged("Notes")
            End Set
        End Property
        
        ''' <summary>
        ''' Total is stored, not computed. Suppose SubTotal is 100, ShippingTotal is 10 and TaxTotal
        ''' is 8. Changing SubTotal to 120 leaves Total at whatever it held before and raises only
        ''' "SubTotal". Nothing in this class keeps Total consistent with its parts; the code that
        ''' sets them must do so.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Total() As Decimal
            Get
                Return Me._Total
            End Get
            Set
                ' Under Option Strict, Total = 1.5 does not compile, because 1.5 is a Double and a
                ' Double to Decimal conversion is narrowing. Write 1.5D or CDec(1.5) instead; an
                ' Integer such as 10 widens without help.
                Me._Total = value
                Me.OnPropertyChanged("Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SubTotal() As Decimal
            Get
                Return Me._SubTotal
            End Get
            Set
                ' SubTotal += 5 calls the getter, adds, then calls this setter. 100 becomes 105,
                ' and "SubTotal" is raised once.
                Me._SubTotal = value
                Me.OnPropertyChanged("SubTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxTotal() As Decimal
            Get
                Return Me._TaxTotal
            End Get
            Set
                Me._TaxTotal = value
                Me.OnPropertyChanged("TaxTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShippingTotal() As Decimal
            Get
                Return Me._ShippingTotal
            End Get
            Set
                Me._ShippingTotal = value
                Me.OnPropertyChanged("ShippingTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property DiscountTotal() As Decimal
            Get
                Return Me._DiscountTotal
            End Get
            Set
                Me._DiscountTotal = value
                Me.OnPropertyChanged("DiscountTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' DiscountPercent and DiscountTotal are independent. Setting DiscountPercent to 10 on a
        ''' SubTotal of 200 does not set DiscountTotal to 20. The scale of the percentage, whether
        ''' 10 or 0.10, is not fixed by this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property DiscountPercent() As Decimal
            Get
                Return Me._DiscountPercent
            End Get
            Set
                Me._DiscountPercent = value
                Me.OnPropertyChanged("DiscountPercent")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WeightTotal() As Decimal
            Get
                Return Me._WeightTotal
            End Get
            Set
                Me._WeightTotal = value
                Me.OnPropertyChanged("WeightTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property BusinessVolumeTotal() As Decimal
            Get
                Return Me._BusinessVolumeTotal
            End Get
            Set
                Me._BusinessVolumeTotal = value
                Me.OnPropertyChanged("BusinessVolumeTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CommissionableVolumeTotal() As Decimal
            Get
                Return Me._CommissionableVolumeTotal
            End Get
            Set
                Me._CommissionableVolumeTotal = value
                Me.OnPropertyChanged("CommissionableVolumeTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' TrackingNumber1 to TrackingNumber5 are five independent slots. Nothing here makes them
        ''' fill in order, and the same number may sit in two slots. An empty earlier slot does not
        ''' shift later ones down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TrackingNumber1() As String
            Get
                ' Returns Nothing for an empty slot. A loop over the five slots must test each one
                ' before using its text.
                Return Me._TrackingNumber1
            End Get
            Set
                Me._TrackingNumber1 = value
                Me.OnPropertyChanged("TrackingNumber1")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TrackingNumber2() As String
            Get
                Return Me._TrackingNumber2
            End Get
            Set
                Me._TrackingNumber2 = value
                Me.OnPropertyChanged("TrackingNumber2")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TrackingNumber3() As String
            Get
                Return Me._TrackingNumber3
            End Get
            Set
                Me._TrackingNumber3 = value
                Me.OnPropertyChanged("TrackingNumber3")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TrackingNumber4() As String
            Get
                Return Me._TrackingNumber4
            End Get
            Set
                Me._TrackingNumber4 = value
                Me.OnPropertyChanged("TrackingNumber4")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TrackingNumber5() As String
            Get
                Return Me._TrackingNumber5
            End Get
            Set
                Me._TrackingNumber5 = value
                Me.OnPropertyChanged("TrackingNumber5")
            End Set
        End Property
        
        ''' <summary>
        ''' Other1Total to Other10Total are Decimal values. The numbering continues with Other11 to
        ''' Other20, which are Strings and have no "Total" suffix. Code that builds these names from
        ''' a counter must switch both the suffix and the type at 11.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other1Total() As Decimal
            Get
                ' Returns 0D for an unused slot, which a reader cannot tell apart from an amount
                ' of zero that was set on purpose.
                Return Me._Other1Total
            End Get
            Set
                Me._Other1Total = value
                Me.OnPropertyChanged("Other1Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other2Total() As Decimal
            Get
                Return Me._Other2Total
            End Get
            Set
                Me._Other2Total = value
                Me.OnPropertyChanged("Other2Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other3Total() As Decimal
            Get
                Return Me._Other3Total
            End Get
            Set
                Me._Other3Total = value
                Me.OnPropertyChanged("Other3Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other4Total() As Decimal
            Get
                Return Me._Other4Total
            End Get
            Set
                Me._Other4Total = value
                Me.OnPropertyChanged("Other4Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other5Total() As Decimal
            Get
                Return Me._Other5Total
            End Get
            Set
                Me._Other5Total = value
                Me.OnPropertyChanged("Other5Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other6Total() As Decimal
            Get
                Return Me._Other6Total
            End Get
            Set
                Me._Other6Total = value
                Me.OnPropertyChanged("Other6Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other7Total() As Decimal
            Get
                Return Me._Other7Total
            End Get
            Set
                Me._Other7Total = value
                Me.OnPropertyChanged("Other7Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other8Total() As Decimal
            Get
                Return Me._Other8Total
            End Get
            Set
                Me._Other8Total = value
                Me.OnPropertyChanged("Other8Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other9Total() As Decimal
            Get
                Return Me._Other9Total
            End Get
            Set
                Me._Other9Total = value
                Me.OnPropertyChanged("Other9Total")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other10Total() As Decimal
            Get
                Return Me._Other10Total
            End Get
            Set
                Me._Other10Total = value
                Me.OnPropertyChanged("Other10Total")
            End Set
        End Property
        
        ''' <summary>
        ''' ShippingTax, OrderTax and the per-jurisdiction amounts below are separate stored values,
        ''' and none is summed into another here. FedShippingTax 1 and StateShippingTax 2 do not
        ''' make ShippingTax 3 unless that is assigned too.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShippingTax() As Decimal
            Get
                ' A caller that rounds tax amounts with Math.Round(x, 2) gets banker's rounding by
                ' default. 2.345D becomes 2.34, and 2.355D becomes 2.36.
                Return Me._ShippingTax
            End Get
            Set
                Me._ShippingTax = value
                Me.OnPropertyChanged("ShippingTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderTax() As Decimal
            Get
                Return Me._OrderTax
            End Get
            Set
                Me._OrderTax = value
                Me.OnPropertyChanged("OrderTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FedTaxTotal() As Decimal
            Get
                Return Me._FedTaxTotal
            End Get
            Set
                ' Writes only FedTaxTotal. After FedTaxTotal goes from 3 to 4, a TaxTotal of 7 is
                ' still 7 until it is assigned too.
                Me._FedTaxTotal = value
                Me.OnPropertyChanged("FedTaxTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property StateTaxTotal() As Decimal
            Get
                Return Me._StateTaxTotal
            End Get
            Set
                Me._StateTaxTotal = value
                Me.OnPropertyChanged("StateTaxTotal")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FedShippingTax() As Decimal
            Get
                Return Me._FedShippingTax
            End Get
            Set
                Me._FedShippingTax = value
                Me.OnPropertyChanged("FedShippingTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property StateShippingTax() As Decimal
            Get
                Return Me._StateShippingTax
            End Get
            Set
                Me._StateShippingTax = value
                Me.OnPropertyChanged("StateShippingTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CityShippingTax() As Decimal
            Get
                Return Me._CityShippingTax
            End Get
            Set
                Me._CityShippingTax = value
                Me.OnPropertyChanged("CityShippingTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CityLocalShippingTax() As Decimal
            Get
                Return Me._CityLocalShippingTax
            End Get
            Set
                Me._CityLocalShippingTax = value
                Me.OnPropertyChanged("CityLocalShippingTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CountyShippingTax() As Decimal
            Get
                Return Me._CountyShippingTax
            End Get
            Set
                Me._CountyShippingTax = value
                Me.OnPropertyChanged("CountyShippingTax")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CountyLocalShippingTax() As Decimal
            Get
                Return Me._CountyLocalShippingTax
            End Get
            Set
                Me._CountyLocalShippingTax = value
                Me.OnPropertyChanged("CountyLocalShippingTax")
            End Set
        End Property
        
        ''' <summary>
        ''' Other11 starts the String block that follows Other10Total. It is Nothing after
        ''' CreateOrder.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other11() As String
            Get
                ' String.Empty and Nothing read back differently here, though Visual Basic's =
                ' operator calls them equal. String.IsNullOrEmpty(Other11) treats both as empty.
                Return Me._Other11
            End Get
            Set
                Me._Other11 = value
                Me.OnPropertyChanged("Other11")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other12() As String
            Get
                Return Me._Other12
            End Get
            Set
                Me._Other12 = value
                Me.OnPropertyChanged("Other12")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other13() As String
            Get
                Return Me._Other13
            End Get
            Set
                Me._Other13 = value
                Me.OnPropertyChanged("Other13")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other14() As String
            Get
                Return Me._Other14
            End Get
            Set
                Me._Other14 = value
                Me.OnPropertyChanged("Other14")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other15() As String
            Get
                Return Me._Other15
            End Get
            Set
                Me._Other15 = value
                Me.OnPropertyChanged("Other15")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other16() As String
            Get
                Return Me._Other16
            End Get
            Set
                Me._Other16 = value
                Me.OnPropertyChanged("Other16")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other17() As String
            Get
                Return Me._Other17
            End Get
            Set
                Me._Other17 = value
                Me.OnPropertyChanged("Other17")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other18() As String
            Get
                Return Me._Other18
            End Get
            Set
                Me._Other18 = value
                Me.OnPropertyChanged("Other18")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other19() As String
            Get
                Return Me._Other19
            End Get
            Set
                Me._Other19 = value
                Me.OnPropertyChanged("Other19")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Other20() As String
            Get
                Return Me._Other20
            End Get
            Set
                Me._Other20 = value
                Me.OnPropertyChanged("Other20")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here means no linked record, which is not the same as 0. Reading .Value while it
        ''' is Nothing throws InvalidOperationException, so check HasValue or use GetValueOrDefault.
        ''' The same applies to ReturnOrderID, ParentOrderID, TransferToCustomerID and PartyID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property AutoOrderID() As Global.System.Nullable(Of Integer)
            Get
                ' Visual Basic lifts arithmetic over Nullable. AutoOrderID + 1 gives Nothing while
                ' the ID is unset, rather than 1, and If AutoOrderID = 5 Then skips its body.
                Return Me._AutoOrderID
            End Get
            Set
                ' An Integer widens into Nullable(Of Integer), so AutoOrderID = 7 compiles.
                ' Assigning Nothing sets HasValue to False and still raises "AutoOrderID".
                Me._AutoOrderID = value
                Me.OnPropertyChanged("AutoOrderID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReturnOrderID() As Global.System.Nullable(Of Integer)
            Get
                ' Assigning this to an Integer variable is a narrowing conversion under Option
                ' Strict and needs an explicit conversion.
                Return Me._ReturnOrderID
            End Get
            Set
                Me._ReturnOrderID = value
                Me.OnPropertyChanged("ReturnOrderID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ParentOrderID() As Global.System.Nullable(Of Integer)
            Get
                Return Me._ParentOrderID
            End Get
            Set
                Me._ParentOrderID = value
                Me.OnPropertyChanged("ParentOrderID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TransferToCustomerID() As Global.System.Nullable(Of Integer)
            Get
                Return Me._TransferToCustomerID
            End Get
            Set
                Me._TransferToCustomerID = value
                Me.OnPropertyChanged("TransferToCustomerID")
            End Set
        End Property
        
        ''' <summary>
        ''' DeclineCount has no bounds here, and a negative number is stored as given.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property DeclineCount() As Integer
            Get
                ' DeclineCount += 1 reads, adds and writes through the setter. With Visual Basic's
                ' default overflow checking, incrementing 2,147,483,647 throws OverflowException
                ' before the setter runs, so the stored count stays as it was.
                Return Me._DeclineCount
            End Get
            Set
                Me._DeclineCount = value
                Me.OnPropertyChanged("DeclineCount")
            End Set
        End Property
        
        ''' <summary>
        ''' ShippedDate is the only nullable date. OrderDate, CreatedDate and ModifiedDate cannot be
        ''' Nothing, and on an order made with New Order() instead of CreateOrder they read
        ''' Date.MinValue until assigned.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShippedDate() As Global.System.Nullable(Of Date)
            Get
                ' GetValueOrDefault() on an unset ShippedDate returns Date.MinValue, the same
                ' value an unassigned OrderDate shows. After that call the two cases look alike.
                Return Me._ShippedDate
            End Get
            Set
                ' Only ShippedDate changes here. OrderStatusID and the tracking slots keep their
                ' values.
                Me._ShippedDate = value
                Me.OnPropertyChanged("ShippedDate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CreatedDate() As Date
            Get
                ' ShippedDate > CreatedDate is a lifted comparison. While ShippedDate is Nothing
                ' the result is Nothing, which an If statement treats as not true.
                Return Me._CreatedDate
            End Get
            Set
                Me._CreatedDate = value
                Me.OnPropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Tax rates are stored apart from the tax amounts. Changing TaxStateRate leaves
        ''' StateTaxTotal and StateShippingTax unchanged. Whether a rate is a fraction or a
        ''' percentage is not fixed by this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxFedRate() As Decimal
            Get
                Return Me._TaxFedRate
            End Get
            Set
                Me._TaxFedRate = value
                Me.OnPropertyChanged("TaxFedRate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxStateRate() As Decimal
            Get
                Return Me._TaxStateRate
            End Get
            Set
                Me._TaxStateRate = value
                Me.OnPropertyChanged("TaxStateRate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCityRate() As Decimal
            Get
                Return Me._TaxCityRate
            End Get
            Set
                Me._TaxCityRate = value
                Me.OnPropertyChanged("TaxCityRate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCityLocalRate() As Decimal
            Get
                Return Me._TaxCityLocalRate
            End Get
            Set
                Me._TaxCityLocalRate = value
                Me.OnPropertyChanged("TaxCityLocalRate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCountyRate() As Decimal
            Get
                Return Me._TaxCountyRate
            End Get
            Set
                Me._TaxCountyRate = value
                Me.OnPropertyChanged("TaxCountyRate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCountyLocalRate() As Decimal
            Get
                Return Me._TaxCountyLocalRate
            End Get
            Set
                Me._TaxCountyLocalRate = value
                Me.OnPropertyChanged("TaxCountyLocalRate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxManualRate() As Decimal
            Get
                Return Me._TaxManualRate
            End Get
            Set
                ' TaxManualRate is written on its own; setting it does not set TaxIsOverRide to
                ' True.
                Me._TaxManualRate = value
                Me.OnPropertyChanged("TaxManualRate")
            End Set
        End Property
        
        ''' <summary>
        ''' The Tax address fields are separate from City, County, State, Zip and Country. Editing
        ''' the order's address here does not change the address these fields hold.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCity() As String
            Get
                Return Me._TaxCity
            End Get
            Set
                Me._TaxCity = value
                Me.OnPropertyChanged("TaxCity")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCounty() As String
            Get
                Return Me._TaxCounty
            End Get
            Set
                Me._TaxCounty = value
                Me.OnPropertyChanged("TaxCounty")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxState() As String
            Get
                Return Me._TaxState
            End Get
            Set
                Me._TaxState = value
                Me.OnPropertyChanged("TaxState")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxZip() As String
            Get
                Return Me._TaxZip
            End Get
            Set
                Me._TaxZip = value
                Me.OnPropertyChanged("TaxZip")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxCountry() As String
            Get
                Return Me._TaxCountry
            End Get
            Set
                Me._TaxCountry = value
                Me.OnPropertyChanged("TaxCountry")
            End Set
        End Property
        
        ''' <summary>
        ''' TaxIsExempt and TaxIsOverRide are stored flags only. Setting TaxIsExempt to True zeroes
        ''' no tax amount or rate in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxIsExempt() As Boolean
            Get
                ' Returns False on a New Order() that never had the flag assigned, and that cannot
                ' be told apart from an explicit False.
                Return Me._TaxIsExempt
            End Get
            Set
                Me._TaxIsExempt = value
                Me.OnPropertyChanged("TaxIsExempt")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TaxIsOverRide() As Boolean
            Get
                Return Me._TaxIsOverRide
            End Get
            Set
                ' Setting TaxIsOverRide does not alter TaxManualRate or the location rates. The
                ' flag and the rates are read independently.
                Me._TaxIsOverRide = value
                Me.OnPropertyChanged("TaxIsOverRide")
            End Set
        End Property
        
        ''' <summary>
        ''' ModifiedDate is not touched when other properties change. Setting FirstName, for
        ''' example, leaves ModifiedDate exactly as it was.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModifiedDate() As Date
            Get
                Return Me._ModifiedDate
            End Get
            Set
                ' A handler that stamps ModifiedDate whenever any property changes fires again on
                ' its own stamp, because this setter raises "ModifiedDate" too. Such a handler has
                ' to ignore that name, or it recurses without end.
                Me._ModifiedDate = value
                Me.OnPropertyChanged("ModifiedDate")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PartyID() As Global.System.Nullable(Of Integer)
            Get
                ' PartyID = 0 and PartyID = Nothing are different assignments. The first stores a
                ' value with HasValue True, the second clears it, and both raise "PartyID".
                Return Me._PartyID
            End Get
            Set
                Me._PartyID = value
                Me.OnPropertyChanged("PartyID")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter replaces the whole collection reference. Controls bound to the old collection
        ''' keep pointing at it, which is why "Details" is raised so bindings can pick up the new
        ''' one. Assigning Nothing here makes later reads of Details return Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Details() As Global.System.Data.Services.Client.DataServiceCollection(Of OrderDetail)
            Get
                ' Returns the same collection instance the order holds. Details.Add(item) changes
                ' this order's collection without calling the setter, so no "Details"
                ' PropertyChanged is raised; the collection raises its own CollectionChanged
                ' instead.
                Return Me._Details
            End Get
            Set
                ' After Details = Nothing, a later Details.Add throws NullReferenceException. The
                ' setter does not replace Nothing with an empty collection.
                Me._Details = value
                Me.OnPropertyChanged("Details")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing Payments follows the same rules as Details. The old collection is dropped, and
        ''' Nothing is accepted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Payments() As Global.System.Data.Services.Client.DataServiceCollection(Of Payment)
            Get
                ' Payments also returns the held instance. A Payment added through it is visible
                ' to every other holder of that collection reference.
                Return Me._Payments
            End Get
            Set
                Me._Payments = value
                Me.OnPropertyChanged("Payments")
            End Set
        End Property
        
        ''' <summary>
        ''' Customer stays Nothing until it is loaded from the service or assigned. Reading a member
        ''' through it while it is Nothing throws NullReferenceException. The same holds for the
        ''' other navigation properties below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Customer() As Customer
            Get
                ' The getter performs no lookup, so reading it never sends a request to the
                ' service.
                Return Me._Customer
            End Get
            Set
                ' Only the reference is stored; the Customer object itself is not copied, so later
                ' edits to that object show through this order.
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderStatus() As OrderStatus
            Get
                Return Me._OrderStatus
            End Get
            Set
                ' Assigning Nothing clears the link and raises "OrderStatus" like any other value.
                Me._OrderStatus = value
                Me.OnPropertyChanged("OrderStatus")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Warehouse() As Warehouse
            Get
                Return Me._Warehouse
            End Get
            Set
                Me._Warehouse = value
                Me.OnPropertyChanged("Warehouse")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ShipMethod() As ShipMethod
            Get
                Return Me._ShipMethod
            End Get
            Set
                Me._ShipMethod = value
                Me.OnPropertyChanged("ShipMethod")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PriceType() As PriceType
            Get
                Return Me._PriceType
            End Get
            Set
                Me._PriceType = value
                Me.OnPropertyChanged("PriceType")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property OrderType() As OrderType
            Get
                Return Me._OrderType
            End Get
            Set
                Me._OrderType = value
                Me.OnPropertyChanged("OrderType")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Party() As Party
            Get
                ' Returns Nothing when no party object is held, whether or not PartyID has a
                ' value.
                Return Me._Party
            End Get
            Set
                Me._Party = value
                Me.OnPropertyChanged("Party")
            End Set
        End Property
        
        ''' <summary>
        ''' The string passed must match the public property name exactly. Data binding uses it to
        ''' find which control to refresh, and a misspelt name leaves that control showing the old
        ''' value. The method is Overridable so a derived class can watch every change in one place.
        ''' An override that skips the base call silences all notification from this order.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Every setter in this class ends up here, and none of them first checks whether the
            ' value changed. Assigning a property its current value still raises PropertyChanged.
            ' If this order sits in a DataServiceCollection that tracks changes, it is then marked
            ' modified and goes out on the next SaveChanges. RaiseEvent does nothing when there
            ' are no subscribers, so an order outside any bound or tracked collection notifies no
            ' one.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub
    End Class
    
End Namespace
