' Defines four request messages that XmlSerializer turns into XML for the remote service: setting
' an item's tax treatment for a country and region, storing a file for a customer, paying out a
' set of bills, and creating a bill. Each class inherits ApiRequest, so its own elements are
' written after whatever members the base class contributes. Every property is a plain get/set
' over a private field with no checks, so nothing here validates or normalises input. Callers fill
' the properties and hand the object to the serializer. The attributes and the value types decide
' how unset values appear on the wire.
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
    ''' XmlType puts the type in the service's namespace, so element names must match the service
    ''' schema exactly. Serializable lets the private fields travel through binary serialization.
    ''' DebuggerStepThrough makes the debugger skip over these one-line accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemCountryRegionRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Fields are serialized in property declaration order, so reordering them changes the
        ''' element sequence the service receives. String fields left as Nothing are dropped from
        ''' the XML entirely.
        ''' </summary>
        Private itemCodeField As String
        
        Private countryCodeField As String
        
        Private regionCodeField As String
        
        ''' <summary>
        ''' The nullable flags have three states: Nothing, True and False. Because their properties
        ''' set IsNullable=true, Nothing is still written as an element marked xsi:nil rather than
        ''' being omitted.
        ''' </summary>
        Private taxedField As System.Nullable(Of Boolean)
        
        Private taxedFedField As System.Nullable(Of Boolean)
        
        Private taxedStateField As System.Nullable(Of Boolean)
        
        Private useTaxOverrideField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' As a Decimal, a value such as 7.25 is carried exactly as 7.25, with no binary rounding,
        ''' when serialized.
        ''' </summary>
        Private taxOverridePctField As System.Nullable(Of Decimal)
        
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
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RegionCode() As String
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Taxed() As System.Nullable(Of Boolean)
            Get
                Return Me.taxedField
            End Get
            Set
                ' The setter stores whatever it is given, including Nothing, which later
                ' serializes as a nil Taxed element.
                Me.taxedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TaxedFed() As System.Nullable(Of Boolean)
            Get
                Return Me.taxedFedField
            End Get
            Set
                Me.taxedFedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TaxedState() As System.Nullable(Of Boolean)
            Get
                Return Me.taxedStateField
            End Get
            Set
                Me.taxedStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UseTaxOverride() As System.Nullable(Of Boolean)
            Get
                Return Me.useTaxOverrideField
            End Get
            Set
                Me.useTaxOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TaxOverridePct() As System.Nullable(Of Decimal)
            Get
                Return Me.taxOverridePctField
            End Get
            Set
                Me.taxOverridePctField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerFileRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Integer and Boolean fields cannot be Nothing, so they are always serialized. An unset
        ''' CustomerID goes out as 0 and OverwriteExistingFile as false.
        ''' </summary>
        Private customerIDField As Integer
        
        Private fileNameField As String
        
        ''' <summary>
        ''' The base64Binary data type makes the serializer emit the bytes as one base64 string. For
        ''' example, 3 bytes become 4 characters, so the payload grows by about a third.
        ''' </summary>
        Private fileDataField() As Byte
        
        Private overwriteExistingFileField As Boolean
        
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
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property FileData() As Byte()
            Get
                Return Me.fileDataField
            End Get
            Set
                ' The caller's array reference is kept rather than copied, so changing the array
                ' after assignment changes what gets sent.
                Me.fileDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OverwriteExistingFile() As Boolean
            Get
                Return Me.overwriteExistingFileField
            End Get
            Set
                Me.overwriteExistingFileField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePayoutRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' An unset CustomerID, BankAccountID or VendorPaymentTypeID is still sent, as 0, because
        ''' these are non-nullable integers.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Bill IDs serialize as a wrapper element holding one child per ID. An empty array yields
        ''' an empty wrapper, while Nothing omits the element altogether.
        ''' </summary>
        Private billIDs_ToPayField() As Integer
        
        Private bankAccountIDField As Integer
        
        Private referenceField As String
        
        Private transactionNoteField As String
        
        Private vendorPaymentTypeIDField As Integer
        
        ''' <summary>
        ''' PaymentDate is nullable with IsNullable=true, so leaving it unset sends a nil element
        ''' instead of a default date value.
        ''' </summary>
        Private paymentDateField As System.Nullable(Of Date)
        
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
        Public Property BillIDs_ToPay() As Integer()
            Get
                Return Me.billIDs_ToPayField
            End Get
            Set
                ' As with FileData, the array reference is stored directly, so later edits to the
                ' caller's array show up in the request.
                Me.billIDs_ToPayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BankAccountID() As Integer
            Get
                Return Me.bankAccountIDField
            End Get
            Set
                Me.bankAccountIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionNote() As String
            Get
                Return Me.transactionNoteField
            End Get
            Set
                Me.transactionNoteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VendorPaymentTypeID() As Integer
            Get
                Return Me.vendorPaymentTypeIDField
            End Get
            Set
                Me.vendorPaymentTypeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PaymentDate() As System.Nullable(Of Date)
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateBillRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' CustomerID, IsOtherIncome, DueDate and Amount are non-nullable value types, so each is
        ''' always sent even when never assigned.
        ''' </summary>
        Private customerIDField As Integer
        
        Private currencyCodeField As String
        
        Private isOtherIncomeField As Boolean
        
        ''' <summary>
        ''' An unassigned DueDate goes out as Date.MinValue, since Date has no Nothing state here.
        ''' </summary>
        Private dueDateField As Date
        
        ''' <summary>
        ''' An unset Amount is serialized as 0. Decimal keeps values such as 19.99 exact on the
        ''' wire.
        ''' </summary>
        Private amountField As Decimal
        
        Private referenceField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' BillStatusTypeID and PayableTypeIDOverride are nullable with IsNullable=true, so an
        ''' unset value is written as a nil element rather than as 0.
        ''' </summary>
        Private billStatusTypeIDField As System.Nullable(Of Integer)
        
        Private payableTypeIDOverrideField As System.Nullable(Of Integer)
        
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
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsOtherIncome() As Boolean
            Get
                Return Me.isOtherIncomeField
            End Get
            Set
                Me.isOtherIncomeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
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
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BillStatusTypeID() As System.Nullable(Of Integer)
            Get
                Return Me.billStatusTypeIDField
            End Get
            Set
                ' Assigning Nothing here clears an earlier value, and the element goes back to nil
                ' on the next serialization.
                Me.billStatusTypeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PayableTypeIDOverride() As System.Nullable(Of Integer)
            Get
                Return Me.payableTypeIDOverrideField
            End Get
            Set
                ' The setter stores the value as given. Negative or zero IDs are passed through
                ' unchanged.
                Me.payableTypeIDOverrideField = value
            End Set
        End Property
    End Class
    
End Namespace
