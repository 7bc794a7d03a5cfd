' Request objects for an XML web-service API, one class per operation, each inheriting ApiRequest.
' XmlSerializer reads and writes their public properties as elements in the namespace given by
' XmlTypeAttribute. Callers fill the properties and hand the object to whatever sends ApiRequest
' instances. No accessor validates, converts or links one value to another, so ranges, required
' fields and ID meanings are left to the receiving service. The Serializable attribute also
' exposes the private backing fields to runtime serialization, so renaming a field changes that
' serialized shape.
Option Strict On
Imports System.ComponentModel

Namespace com.solnenia.api

	''' <summary>
	''' Carries one balance adjustment for a customer. Every property is a plain pass-through. The
	''' integer, Date and Decimal members are value types, so they are always written to the XML,
	''' even when the caller never set them.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class CreateCustomerBalanceAdjustmentRequest
		Inherits ApiRequest

		''' <summary>
		''' An unset ID stays 0 and is sent as 0, not left out; the class cannot tell an unset ID
		''' from a real ID of 0.
		''' </summary>
		Private customerIDField As Integer

		Private customerTransactionTypeIDField As Integer

		''' <summary>
		''' Defaults to Date.MinValue when unset. XmlSerializer writes the Date as xs:dateTime, and
		''' the Kind decides the suffix: Utc values end in "Z", Local values carry the machine's
		''' offset, and Unspecified values carry no zone at all.
		''' </summary>
		Private transactionDateField As Date

		''' <summary>
		''' The setter has no sign or scale check, so a negative amount passes through unchanged.
		''' XmlSerializer formats Decimal with the invariant culture, so 1234.5 is written as
		''' "1234.5" whatever the thread culture is.
		''' </summary>
		Private amountField As Decimal

		''' <summary>
		''' Strings are not nullable-marked, so a Nothing value leaves the element out of the XML,
		''' while an empty string writes an empty element.
		''' </summary>
		Private currencyCodeField As String

		Private notesField As String

		Public Property CustomerID() As Integer
			Get
				Return Me.customerIDField
			End Get
			Set
				Me.customerIDField = value
			End Set
		End Property

		Public Property CustomerTransactionTypeID() As Integer
			Get
				Return Me.customerTransactionTypeIDField
			End Get
			Set
				Me.customerTransactionTypeIDField = value
			End Set
		End Property

		Public Property TransactionDate() As Date
			Get
				Return Me.transactionDateField
			End Get
			Set
				Me.transactionDateField = value
			End Set
		End Property

		Public Property Amount() As Decimal
			Get
				Return Me.amountField
			End Get
			Set
				Me.amountField = value
			End Set
		End Property

		Public Property CurrencyCode() As String
			Get
				Return Me.currencyCodeField
			End Get
			Set
				Me.currencyCodeField = value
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

	''' <summary>
	''' Identifies the customer by its integer ID alone; the ID goes out as 0 when never set.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class GetCustomerBalancesRequest
		Inherits ApiRequest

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

	''' <summary>
	''' ItemCode is the only member. It is a reference type, so leaving it Nothing drops the element
	''' from the request entirely.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class GetItemCountryRegionRequest
		Inherits ApiRequest

		Private itemCodeField As String

		Public Property ItemCode() As String
			Get
				Return Me.itemCodeField
			End Get
			Set
				Me.itemCodeField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Carries item attributes keyed by ItemCode. String members left as Nothing are omitted from
	''' the XML. Nullable members left as Nothing are still written, as elements marked xsi:nil,
	''' because of their IsNullable attributes. A caller therefore sets only the values it means to
	''' send and leaves the rest Nothing; what the service does with omitted or nil elements is
	''' decided there.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class UpdateItemRequest
		Inherits ApiRequest

		Private itemCodeField As String

		Private descriptionField As String

		''' <summary>
		''' The "?" suffix on the field name makes this a Nullable(Of Decimal), matching the
		''' Decimal? property, so "no value" can be held apart from zero.
		''' </summary>
		Private weightField? As Decimal

		Private notesField As String

		Private availableInAllCountryRegionsField? As Boolean

		Private taxedInAllCountryRegionsField? As Boolean

		Private availableInAllWarehousesField? As Boolean

		Private isVirtualField? As Boolean

		''' <summary>
		''' Nullable like the Boolean flags above, so an unset type ID stays Nothing instead of
		''' becoming 0.
		''' </summary>
		Private itemTypeIDField? As Integer

		''' <summary>
		''' The ShortDetail and LongDetail strings, four of each, are independent slots with no
		''' length check here; each one is omitted from the XML when Nothing.
		''' </summary>
		Private shortDetailField As String

		Private shortDetail2Field As String

		Private shortDetail3Field As String

		Private shortDetail4Field As String

		Private longDetailField As String

		Private longDetail2Field As String

		Private longDetail3Field As String

		Private longDetail4Field As String

		''' <summary>
		''' Five independent nullable flags, each serialized the same way as the other Boolean?
		''' members.
		''' </summary>
		Private otherCheck1Field? As Boolean

		Private otherCheck2Field? As Boolean

		Private otherCheck3Field? As Boolean

		Private otherCheck4Field? As Boolean

		Private otherCheck5Field? As Boolean

		''' <summary>
		''' Ten free-form string slots with no validation or relation between them; like the other
		''' strings, each is omitted when Nothing.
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

		Private hideFromSearchField? As Boolean

		Public Property ItemCode() As String
			Get
				Return Me.itemCodeField
			End Get
			Set
				Me.itemCodeField = value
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

		''' <summary>
		''' IsNullable:=true makes XmlSerializer write &lt;Weight xsi:nil="true" /&gt; for Nothing
		''' instead of skipping the element; a value of 2.5 is written as
		''' &lt;Weight&gt;2.5&lt;/Weight&gt;. Removing the attribute would make Nothing drop the
		''' element, which changes what the receiver sees.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property Weight() As Decimal?
			Get
				Return Me.weightField
			End Get
			Set
				Me.weightField = value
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

		''' <summary>
		''' Same nil-element rule as Weight: Nothing is written as xsi:nil, while True and False are
		''' written as "true" and "false".
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property AvailableInAllCountryRegions() As Boolean?
			Get
				Return Me.availableInAllCountryRegionsField
			End Get
			Set
				Me.availableInAllCountryRegionsField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property TaxedInAllCountryRegions() As Boolean?
			Get
				Return Me.taxedInAllCountryRegionsField
			End Get
			Set
				Me.taxedInAllCountryRegionsField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property AvailableInAllWarehouses() As Boolean?
			Get
				Return Me.availableInAllWarehousesField
			End Get
			Set
				Me.availableInAllWarehousesField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property IsVirtual() As Boolean?
			Get
				Return Me.isVirtualField
			End Get
			Set
				Me.isVirtualField = value
			End Set
		End Property

		''' <summary>
		''' A set value such as 7 is written as &lt;ItemTypeID&gt;7&lt;/ItemTypeID&gt;, and Nothing
		''' as a nil element.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property ItemTypeID() As Integer?
			Get
				Return Me.itemTypeIDField
			End Get
			Set
				Me.itemTypeIDField = value
			End Set
		End Property

		Public Property ShortDetail() As String
			Get
				Return Me.shortDetailField
			End Get
			Set
				Me.shortDetailField = value
			End Set
		End Property

		Public Property ShortDetail2() As String
			Get
				Return Me.shortDetail2Field
			End Get
			Set
				Me.shortDetail2Field = value
			End Set
		End Property

		Public Property ShortDetail3() As String
			Get
				Return Me.shortDetail3Field
			End Get
			Set
				Me.shortDetail3Field = value
			End Set
		End Property

		Public Property ShortDetail4() As String
			Get
				Return Me.shortDetail4Field
			End Get
			Set
				Me.shortDetail4Field = value
			End Set
		End Property

		Public Property LongDetail() As String
			Get
				Return Me.longDetailField
			End Get
			Set
				Me.longDetailField = value
			End Set
		End Property

		Public Property LongDetail2() As String
			Get
				Return Me.longDetail2Field
			End Get
			Set
				Me.longDetail2Field = value
			End Set
		End Property

		Public Property LongDetail3() As String
			Get
				Return Me.longDetail3Field
			End Get
			Set
				Me.longDetail3Field = value
			End Set
		End Property

		Public Property LongDetail4() As String
			Get
				Return Me.longDetail4Field
			End Get
			Set
				Me.longDetail4Field = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property OtherCheck1() As Boolean?
			Get
				Return Me.otherCheck1Field
			End Get
			Set
				Me.otherCheck1Field = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property OtherCheck2() As Boolean?
			Get
				Return Me.otherCheck2Field
			End Get
			Set
				Me.otherCheck2Field = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property OtherCheck3() As Boolean?
			Get
				Return Me.otherCheck3Field
			End Get
			Set
				Me.otherCheck3Field = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property OtherCheck4() As Boolean?
			Get
				Return Me.otherCheck4Field
			End Get
			Set
				Me.otherCheck4Field = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property OtherCheck5() As Boolean?
			Get
				Return Me.otherCheck5Field
			End Get
			Set
				Me.otherCheck5Field = value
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

		''' <summary>
		''' The last property, so with the declaration-order element layout XmlSerializer uses here
		''' it is written last; reordering properties changes the element order on the wire.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
		Public Property HideFromSearch() As Boolean?
			Get
				Return Me.hideFromSearchField
			End Get
			Set
				Me.hideFromSearchField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Names a mail folder by customer and folder ID. Both are non-nullable integers, so an unset
	''' value goes out as 0.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class EmptyMailFolderRequest
		Inherits ApiRequest

		Private customerIDField As Integer

		Private mailFolderIDField As Integer

		Public Property CustomerID() As Integer
			Get
				Return Me.customerIDField
			End Get
			Set
				Me.customerIDField = value
			End Set
		End Property

		Public Property MailFolderID() As Integer
			Get
				Return Me.mailFolderIDField
			End Get
			Set
				Me.mailFolderIDField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Has the same two-ID shape as the empty-folder request; only the class, and so the XML type
	''' name, tells the two operations apart.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class DeleteMailFolderRequest
		Inherits ApiRequest

		Private customerIDField As Integer

		Private mailFolderIDField As Integer

		Public Property CustomerID() As Integer
			Get
				Return Me.customerIDField
			End Get
			Set
				Me.customerIDField = value
			End Set
		End Property

		Public Property MailFolderID() As Integer
			Get
				Return Me.mailFolderIDField
			End Get
			Set
				Me.mailFolderIDField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Adds MailFolderName to the customer and folder pair. If the name is left Nothing, the
	''' element is omitted rather than sent empty.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class UpdateMailFolderRequest
		Inherits ApiRequest

		Private customerIDField As Integer

		Private mailFolderIDField As Integer

		Private mailFolderNameField As String

		Public Property CustomerID() As Integer
			Get
				Return Me.customerIDField
			End Get
			Set
				Me.customerIDField = value
			End Set
		End Property

		Public Property MailFolderID() As Integer
			Get
				Return Me.mailFolderIDField
			End Get
			Set
				Me.mailFolderIDField = value
			End Set
		End Property

		Public Property MailFolderName() As String
			Get
				Return Me.mailFolderNameField
			End Get
			Set
				Me.mailFolderNameField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Has no folder ID, only the owning customer and a name. Any ID for the new folder must come
	''' from the response, which this class does not define.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class CreateMailFolderRequest
		Inherits ApiRequest

		Private customerIDField As Integer

		Private mailFolderNameField As String

		Public Property CustomerID() As Integer
			Get
				Return Me.customerIDField
			End Get
			Set
				Me.customerIDField = value
			End Set
		End Property

		Public Property MailFolderName() As String
			Get
				Return Me.mailFolderNameField
			End Get
			Set
				Me.mailFolderNameField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Carries only the customer ID, with the same 0 default as the other single-ID requests.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class EnsureMailFoldersRequest
		Inherits ApiRequest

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

	''' <summary>
	''' Same single CustomerID shape. The class name alone selects the operation, so two requests
	''' with equal IDs still serialize as different XML types.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class GetFilesRequest
		Inherits ApiRequest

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

	''' <summary>
	''' An abstract base with no members. It exists so that a property or parameter typed as this
	''' base can hold either derived request. The XmlInclude attributes register both subclasses
	''' with XmlSerializer, which writes an xsi:type attribute naming the concrete class. A new
	''' subclass needs its own XmlInclude here; without one, serializing it through the base type
	''' fails.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardTokenOnFileRequest)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(AuthorizeOnlyCreditCardTokenRequest)),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public MustInherit Class BaseAuthorizeOnlyCreditCardTokenRequest
		Inherits ApiRequest

	End Class

	''' <summary>
	''' The only subclass of the base shown here. It carries the card account type, warehouse,
	''' currency, customer and amount for an authorize-only call. All members except CurrencyCode
	''' are value types, so they are always written, with 0 or the enum's zero value when unset.
	''' </summary>
	<System.SerializableAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
	Public Class AuthorizeOnlyCreditCardTokenOnFileRequest
		Inherits BaseAuthorizeOnlyCreditCardTokenRequest

		''' <summary>
		''' Holds the enum's zero value until set. XmlSerializer writes enum values by member name,
		''' so writing a value that matches no declared member fails at serialization.
		''' </summary>
		Private creditCardAccountTypeField As AccountCreditCardType

		Private warehouseIDField As Integer

		''' <summary>
		''' No check on length or form; a Nothing value omits the element.
		''' </summary>
		Private currencyCodeField As String

		Private customerIDField As Integer

		''' <summary>
		''' The same Decimal rules as the balance adjustment apply: no sign check in the setter, and
		''' invariant-culture formatting, so 49.99 goes out as "49.99".
		''' </summary>
		Private amountField As Decimal

		Public Property CreditCardAccountType() As AccountCreditCardType
			Get
				Return Me.creditCardAccountTypeField
			End Get
			Set
				Me.creditCardAccountTypeField = value
			End Set
		End Property

		Public Property WarehouseID() As Integer
			Get
				Return Me.warehouseIDField
			End Get
			Set
				Me.warehouseIDField = value
			End Set
		End Property

		Public Property CurrencyCode() As String
			Get
				Return Me.currencyCodeField
			End Get
			Set
				Me.currencyCodeField = value
			End Set
		End Property

		Public Property CustomerID() As Integer
			Get
				Return Me.customerIDField
			End Get
			Set
				Me.customerIDField = value
			End Set
		End Property

		Public Property Amount() As Decimal
			Get
				Return Me.amountField
			End Get
			Set
				Me.amountField = value
			End Set
		End Property
	End Class

End Namespace
