' Defines the reply payload types that an XmlSerializer-based SOAP client fills when it reads
' results from the service. Each class derives from ApiResponse and adds only the values one
' operation returns. When a reply is read, the serializer creates the object with its implicit
' parameterless constructor and calls each property setter in the sequence fixed by the Order
' values. When a reply is written, it reads the getters in that same sequence. No class holds
' logic, validation or shared state, so every value is stored and returned exactly as given,
' including Nothing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    ''' <summary>
    ''' Carries a single count on top of the ApiResponse members. The same five attributes sit on
    ''' every class in this file. Serializable allows runtime serialization, DebuggerStepThrough
    ''' makes the debugger step over the trivial accessors, DesignerCategory("code") makes the IDE
    ''' open the file as code, and XmlType qualifies the type's XML name with the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptInEmailResponse
        Inherits ApiResponse
        
        ''' <summary>
        ''' Because this is a value type, a reply that lacks the RecordsAffected element leaves it
        ''' at 0. That case cannot be told apart from a reply that reports zero records.
        ''' </summary>
        Private recordsAffectedField As Integer
        
        ''' <summary>
        ''' Once any element of a type has an explicit Order, XmlSerializer requires every element
        ''' of that type to have one. Members inherited from ApiResponse are written before the
        ''' members declared here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property RecordsAffected() As Integer
            Get
                Return Me.recordsAffectedField
            End Get
            Set
                Me.recordsAffectedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds thirteen values, written as thirteen elements in the fixed sequence Order 0 to 12.
    ''' Eleven are strings and two are the typed values at Order 3 and Order 10. A string property
    ''' left at Nothing is omitted when the object is written, and an absent element leaves it at
    ''' Nothing when a reply is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetAccountDirectDepositResponse
        Inherits ApiResponse
        
        Private nameOnAccountField As String
        
        ''' <summary>
        ''' Stored and returned exactly as received. No masking, trimming or formatting happens in
        ''' this class.
        ''' </summary>
        Private bankAccountNumberDisplayField As String
        
        Private bankRoutingNumberField As String
        
        Private depositAccountTypeField As DepositAccountType
        
        Private bankNameField As String
        
        Private bankAddressField As String
        
        Private bankCityField As String
        
        Private bankStateField As String
        
        Private bankZipField As String
        
        Private bankCountryField As String
        
        Private bankAccountTypeField As BankAccountType
        
        Private ibanField As String
        
        Private swiftCodeField As String
        
        ''' <summary>
        ''' Order values must be unique within this type. Renumbering or inserting an element in the
        ''' middle changes the element sequence that the other side expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NameOnAccount() As String
            Get
                Return Me.nameOnAccountField
            End Get
            Set
                Me.nameOnAccountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property BankAccountNumberDisplay() As String
            Get
                Return Me.bankAccountNumberDisplayField
            End Get
            Set
                Me.bankAccountNumberDisplayField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property BankRoutingNumber() As String
            Get
                Return Me.bankRoutingNumberField
            End Get
            Set
                Me.bankRoutingNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One of only two properties in this class whose type is not String. The other is
        ''' BankAccountType at Order 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property DepositAccountType() As DepositAccountType
            Get
                Return Me.depositAccountTypeField
            End Get
            Set
                Me.depositAccountTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property BankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set
                Me.bankNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property BankAddress() As String
            Get
                Return Me.bankAddressField
            End Get
            Set
                Me.bankAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property BankCity() As String
            Get
                Return Me.bankCityField
            End Get
            Set
                Me.bankCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property BankState() As String
            Get
                Return Me.bankStateField
            End Get
            Set
                Me.bankStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property BankZip() As String
            Get
                Return Me.bankZipField
            End Get
            Set
                Me.bankZipField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property BankCountry() As String
            Get
                Return Me.bankCountryField
            End Get
            Set
                Me.bankCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property BankAccountType() As BankAccountType
            Get
                Return Me.bankAccountTypeField
            End Get
            Set
                Me.bankAccountTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Iban and SwiftCode are the last two elements. Adding a value after them means giving it
        ''' Order 13, which leaves the existing sequence unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property Iban() As String
            Get
                Return Me.ibanField
            End Get
            Set
                Me.ibanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property SwiftCode() As String
            Get
                Return Me.swiftCodeField
            End Get
            Set
                Me.swiftCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The report arrives as a DataSet, which XmlSerializer writes and reads through DataSet's own
    ''' IXmlSerializable implementation rather than property by property. The tables and columns are
    ''' therefore not fixed by any class here. Callers must look them up by name at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetReportResponse
        Inherits ApiResponse
        
        ''' <summary>
        ''' When this is Nothing, no ReportData element is written. A reply without that element
        ''' leaves it at Nothing.
        ''' </summary>
        Private reportDataField As System.Data.DataSet
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportData() As System.Data.DataSet
            Get
                Return Me.reportDataField
            End Get
            Set
                Me.reportDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape as GetReportResponse, but it is a separate XML type with its own name.
    ''' Instances of the two classes cannot be used in place of each other, and a change to one
    ''' class is not carried over to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomReportResponse
        Inherits ApiResponse
        
        Private reportDataField As System.Data.DataSet
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportData() As System.Data.DataSet
            Get
                Return Me.reportDataField
            End Get
            Set
                Me.reportDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlArray writes a wrapper element named Payments with one child element per item. For
    ''' example, a two-item array becomes a Payments element with two children, and an empty array
    ''' becomes an empty Payments element. Nothing writes no element at all. When a reply is read, a
    ''' missing wrapper leaves Nothing, while an empty wrapper gives a zero-length array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPaymentsResponse
        Inherits ApiResponse
        
        Private paymentsField() As PaymentResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Payments() As PaymentResponse()
            Get
                ' Returns the stored array itself, not a copy, so changes a caller makes to its
                ' items also change this response.
                Return Me.paymentsField
            End Get
            Set
                Me.paymentsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same wrapper-array pattern as Payments. Here the wrapper element is named Items after the
    ''' property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerExtendedResponse
        Inherits ApiResponse
        
        Private itemsField() As CustomerExtendedResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Items() As CustomerExtendedResponse()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The class name is used as it stands. XmlType sets no TypeName, so the XML type name follows
    ''' the class name, and renaming the class changes the name that goes over the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetQualitificationOverridesResponse
        Inherits ApiResponse
        
        ''' <summary>
        ''' Each item is a GetQualificationOverrideResponse. Nothing in this class checks the item
        ''' count or looks for Nothing entries.
        ''' </summary>
        Private qualificationOverridesField() As GetQualificationOverrideResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property QualificationOverrides() As GetQualificationOverrideResponse()
            Get
                Return Me.qualificationOverridesField
            End Get
            Set
                Me.qualificationOverridesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one array of CommissionDetailResponse items, written inside a CommissionDetails
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetRealTimeCommissionDetailResponse
        Inherits ApiResponse
        
        Private commissionDetailsField() As CommissionDetailResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property CommissionDetails() As CommissionDetailResponse()
            Get
                Return Me.commissionDetailsField
            End Get
            Set
                Me.commissionDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one array of CommissionResponse items under a Commissions wrapper. The null and empty
    ''' cases behave as described for Payments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetRealTimeCommissionsResponse
        Inherits ApiResponse
        
        Private commissionsField() As CommissionResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Commissions() As CommissionResponse()
            Get
                Return Me.commissionsField
            End Get
            Set
                Me.commissionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one array of VolumeResponse items under a Volumes wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetVolumesResponse
        Inherits ApiResponse
        
        Private volumesField() As VolumeResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Volumes() As VolumeResponse()
            Get
                Return Me.volumesField
            End Get
            Set
                Me.volumesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns only the customer identifier beyond the base members. Because it is an Integer, a
    ''' missing element reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AppendCustomerNotesResponse
        Inherits ApiResponse
        
        Private customerIDField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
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
    ''' Notes arrive as an array of CustomerNotesResponse items under a CustomerNotes wrapper, in
    ''' the order the reply lists them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerNotesResponse
        Inherits ApiResponse
        
        Private customerNotesField() As CustomerNotesResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property CustomerNotes() As CustomerNotesResponse()
            Get
                Return Me.customerNotesField
            End Get
            Set
                Me.customerNotesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines a list with a separate count. Customers is written first (Order 0) and RecordCount
    ''' second (Order 1).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomersResponse
        Inherits ApiResponse
        
        Private customersField() As CustomerResponse
        
        ''' <summary>
        ''' Set independently of Customers. Nothing in this class derives it from Customers.Length
        ''' or keeps the two equal, so code must not assume they match.
        ''' </summary>
        Private recordCountField As Integer
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Customers() As CustomerResponse()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from its own element. When that element is absent, this stays 0 even if Customers
        ''' holds items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RecordCount() As Integer
            Get
                Return Me.recordCountField
            End Get
            Set
                Me.recordCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the new guest's identifier. As with the other Integer results, a missing element
    ''' reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateGuestResponse
        Inherits ApiResponse
        
        Private guestIDField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property GuestID() As Integer
            Get
                Return Me.guestIDField
            End Get
            Set
                Me.guestIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one array of GuestSocialNetworksResponse items under a GuestSocialNetworks wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetGuestSocialNetworksResponse
        Inherits ApiResponse
        
        Private guestSocialNetworksField() As GuestSocialNetworksResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property GuestSocialNetworks() As GuestSocialNetworksResponse()
            Get
                Return Me.guestSocialNetworksField
            End Get
            Set
                Me.guestSocialNetworksField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape as GetGuestsResponse, with a Guests array of GuestResponse, but it is a
    ''' distinct XML type. The two cannot stand in for each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPartyGuestsResponse
        Inherits ApiResponse
        
        Private guestsField() As GuestResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Guests() As GuestResponse()
            Get
                Return Me.guestsField
            End Get
            Set
                Me.guestsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member and element layout as GetPartyGuestsResponse. Changes made to one class
    ''' do not reach the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetGuestsResponse
        Inherits ApiResponse
        
        Private guestsField() As GuestResponse
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property Guests() As GuestResponse()
            Get
                Return Me.guestsField
            End Get
            Set
                ' Stores the caller's array reference directly, so the array is shared with
                ' whoever assigned it.
                Me.guestsField = value
            End Set
        End Property
    End Class
    
End Namespace
