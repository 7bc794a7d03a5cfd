' Declares the data types exchanged with a web service in XML: enums, request classes built on
' ApiRequest, response classes built on ApiResponse, a few classes built on other bases, and
' standalone classes with no base. Every type carries XmlTypeAttribute with the service namespace,
' so XmlSerializer writes and reads it under the class or enum name in that namespace. Most
' classes declare no members, so their XML content comes entirely from their base type.
' UpdateCustomerRequest is the only class here with its own fields and properties. ResultStatus is
' the only enum with members other than Unknown. No type keeps shared state, and no type depends
' on any order of calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    ''' <summary>
    ''' Unknown is the only member, so it has value 0 and is also the default for any unassigned
    ''' field of this type. XmlSerializer writes the text Unknown, and rejects any other text when
    ''' reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum AccountCreditCardType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' The single member Unknown equals 0. A cast such as CType(2, AccountWalletType) compiles, but
    ''' XmlSerializer refuses to write a value that is not a declared member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum AccountWalletType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Declares nothing beyond ApiResponse, so its XML holds only the base members. Its XML type
    ''' name is the class name, because the attribute sets only a namespace, so renaming the class
    ''' changes the wire format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AddPartyGuestsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' All serialized content comes from ApiRequest, which XmlSerializer writes first. The implicit
    ''' public parameterless constructor is required for deserialization, so adding a constructor
    ''' with parameters must keep a parameterless one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AddProductsToCategoryRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only the members inherited from ApiResponse. DesignerCategory "code" makes the
    ''' designer open the file as code rather than as a component surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AdjustInventoryResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits every member from ApiRequest and adds none. Serializable also lets runtime
    ''' serializers copy its fields, including those of the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AuthenticateCustomerRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' A response shape built on ApiResponse with no additions. Code that reads this class's
    ''' members through ApiResponse sees the same members as on the class itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AuthenticateCustomerResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiRequest. The XML type name AuthenticateUserRequest comes from the class
    ''' name under the namespace in the attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AuthenticateUserRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. DebuggerStepThrough makes the debugger step over this
    ''' type's code instead of into it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AuthenticateUserResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Derives from ApiResponse without new members, so any change to ApiResponse changes this
    ''' class's XML as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AuthorizeOnlyCreditCardResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Derives from BaseAuthorizeOnlyCreditCardTokenRequest rather than from ApiRequest directly,
    ''' so its XML content is whatever that base declares, written base-first by XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class AuthorizeOnlyCreditCardTokenRequest
        Inherits BaseAuthorizeOnlyCreditCardTokenRequest
    End Class
    
    ''' <summary>
    ''' Only Unknown exists, so the value is 0 whether it was set explicitly or never set. Reading
    ''' XML with any other text raises an error during deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum AutoOrderPaymentType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Unknown, value 0, is the only accepted value. Adding a member later widens the set of texts
    ''' that deserialization accepts, while renaming Unknown changes the text that is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum AutoOrderProcessType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' With Unknown as the sole member, every valid instance equals 0. Values cast from other
    ''' integers fail when XmlSerializer writes them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum AutoOrderStatusType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' A single member, Unknown, which is also what a new field of this type holds before
    ''' assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum BankAccountType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' MustInherit, so it cannot be created with New, and XmlSerializer cannot create it while
    ''' reading. Any instance must be of a derived class, which inherits ApiRequest through this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseChargeCreditCardRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Declared MustInherit on top of ApiRequest. It adds no members, so a class derived from it
    ''' serializes the same content as one derived from ApiRequest directly, apart from the type
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseChargeWalletAccountRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Cannot be instantiated because it is MustInherit. Members added here would reach only
    ''' classes that name this type as their base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCreateExpectedPaymentRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Abstract layer over ApiRequest with no members of its own. Only derived classes can be
    ''' instantiated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCreatePaymentCreditCardRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' MustInherit over ApiRequest. It contributes only its XML type name, since it declares no
    ''' fields or properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseCreatePaymentRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Another MustInherit layer over ApiRequest with no members. Instances exist only through
    ''' derived classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public MustInherit Class BaseDebitBankAccountRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Built on BaseCalculateOrderRequest, which CreateAutoOrderRequest and CreateOrderRequest also
    ''' use, so any change to that base changes all three request shapes at once.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CalculateOrderRequest
        Inherits BaseCalculateOrderRequest
    End Class
    
    ''' <summary>
    ''' Shares BaseCalculateOrderResponse with CreateAutoOrderResponse, so the two serialize
    ''' identical content and differ only in their XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CalculateOrderResponse
        Inherits BaseCalculateOrderResponse
    End Class
    
    ''' <summary>
    ''' Unknown is the only member and equals 0. Deserializing any other priority text throws an
    ''' InvalidOperationException from XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum CalendarItemPriorityType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Single-member enum whose one value, Unknown, is also its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum CalendarItemStatusType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Only Unknown is defined. Because enum text is matched by member name, a renamed member no
    ''' longer matches the XML that was written before.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum CalendarItemType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Adds no members to ApiRequest, so XmlSerializer writes only the inherited members inside an
    ''' element of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChangeAutoOrderStatusRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' ApiResponse supplies all of its content. The public parameterless constructor the language
    ''' provides is what XmlSerializer uses to create it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChangeAutoOrderStatusResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' A request type on ApiRequest with nothing added. Its XML type name,
    ''' ChangeOrderStatusBatchRequest, changes if the class is renamed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChangeOrderStatusBatchRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiResponse. Serializable lets runtime serializers capture the
    ''' inherited fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChangeOrderStatusBatchResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Content comes wholly from ApiRequest. DebuggerStepThrough makes stepping pass over this
    ''' type's code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChangeOrderStatusRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only inherited ApiResponse members, so it has the same XML content as
    ''' ChangeOrderStatusBatchResponse under a different type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChangeOrderStatusResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest directly, not BaseChargeCreditCardRequest, so members added to that
    ''' abstract base would not appear here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeCreditCardOnFileRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Also derives straight from ApiRequest rather than from BaseChargeCreditCardRequest. Its XML
    ''' carries only the ApiRequest members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeCreditCardRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members of its own beyond ApiRequest. XmlSerializer qualifies its type name with the
    ''' namespace given in the attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeCreditCardTokenOnFileRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' A request shape that is ApiRequest under another name. Renaming the class changes the XML
    ''' type name that is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeCreditCardTokenRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest and adds nothing, so it needs no setup beyond what the base requires.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeGroupOrderCreditCardTokenRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. DesignerCategory "code" keeps the designer from
    ''' treating it as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeGroupOrderCreditCardTokenResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Based on ApiRequest directly, not on BaseChargeWalletAccountRequest, so changes to that
    ''' abstract base leave this class unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeWalletAccountOnFileRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Also derives from ApiRequest rather than BaseChargeWalletAccountRequest. It carries the
    ''' inherited members only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ChargeWalletAccountRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Has no base class beyond Object, so it carries none of the ApiResponse members and cannot be
    ''' passed where an ApiResponse is expected. With no members, it serializes as an element with
    ''' no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CommissionDetailResponse
    End Class
    
    ''' <summary>
    ''' Derives only from Object and declares nothing, so XmlSerializer writes an element with no
    ''' child elements for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CommissionResponse
    End Class
    
    ''' <summary>
    ''' A standalone class outside the ApiResponse hierarchy. Code typed against ApiResponse cannot
    ''' accept it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CompanyNewsResponse
    End Class
    
    ''' <summary>
    ''' Unknown, value 0, is the only member, so a contact phone field of this type always reads
    ''' Unknown unless an out-of-range cast was used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum ContactPhoneType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Shares BaseCalculateOrderRequest with CalculateOrderRequest and CreateOrderRequest. All
    ''' three serialize the same members and differ only in their XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateAutoOrderRequest
        Inherits BaseCalculateOrderRequest
    End Class
    
    ''' <summary>
    ''' Built on BaseCalculateOrderResponse with no additions, so its content matches
    ''' CalculateOrderResponse exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateAutoOrderResponse
        Inherits BaseCalculateOrderResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiResponse. XmlSerializer writes inherited members in base-first
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateBillResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no members. The implicit parameterless constructor must stay
    ''' available for XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCalendarItemRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiRequest, so any field it needs has to come from the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerContactRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest and declares nothing else. Its XML type name comes from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerExtendedRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Built on ApiResponse with no additions. Serializable extends to the inherited fields when
    ''' runtime serializers copy it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerExtendedResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. DebuggerStepThrough makes the debugger skip over its code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerFileResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest under a distinct type name, with nothing added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerInquiryRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse supplies. Renaming it changes the XML type name and breaks
    ''' readers that expect the old one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerInquiryResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No members beyond ApiRequest. XmlSerializer can build it through the parameterless
    ''' constructor the language provides.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerLeadRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Derives from ApiResponse and adds nothing, so its serialized form is the base members in a
    ''' CreateCustomerLeadResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerLeadResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. DesignerCategory "code" keeps it out of the
    ''' component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateCustomerWallItemResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiResponse, so changes to that base show up directly in this
    ''' class's XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateEmailResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest directly, not BaseCreateExpectedPaymentRequest, so its content is only
    ''' the ApiRequest members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateExpectedBankWireRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Also based on ApiRequest rather than on BaseCreateExpectedPaymentRequest, so members added
    ''' to that abstract base do not reach it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateExpectedCODRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Derives from ApiRequest, not from BaseCreateExpectedPaymentRequest, although the names match
    ''' apart from the prefix. Only ApiRequest members are serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateExpectedPaymentRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no fields or properties of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateItemRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only inherited ApiResponse members. The XML type name is CreateItemResponse in the
    ''' attribute's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateItemResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. Serializable lets runtime serializers copy the inherited
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateMailFolderResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Declares no members beyond ApiRequest. XmlSerializer uses its public parameterless
    ''' constructor when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateOrderImportRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' The third class on BaseCalculateOrderRequest, beside CalculateOrderRequest and
    ''' CreateAutoOrderRequest, so all three share one set of serialized members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateOrderRequest
        Inherits BaseCalculateOrderRequest
    End Class
    
    ''' <summary>
    ''' ApiRequest with no additions. DebuggerStepThrough makes the debugger step over this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePartyRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Built on ApiResponse, adding nothing, so it serializes the base members under its own type
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePartyResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest directly, not BaseCreatePaymentRequest, so members on that abstract base
    ''' do not appear here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentCheckRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Also derives from ApiRequest rather than from BaseCreatePaymentRequest, and declares nothing
    ''' of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentPointAccountRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Based directly on ApiRequest and adds no members. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePaymentWalletRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. DesignerCategory "code" makes the designer open it as
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePayoutResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. Adding a constructor with parameters requires keeping a
    ''' parameterless one, or XmlSerializer can no longer create it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePointTransactionRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype with no members, written by XmlSerializer as the base members in
    ''' base-first order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreatePointTransactionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest without additions. Serializable covers the inherited fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateVendorBillRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiRequest, so its XML content is decided entirely by the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateWebCategoryRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members. Renaming the class changes the XML type name that readers
    ''' expect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CreateWebCategoryResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Derives only from Object and has no members, so it is outside the ApiResponse hierarchy and
    ''' serializes with no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerExtendedResponse
    End Class
    
    ''' <summary>
    ''' Standalone, with no ApiRequest base, so it cannot be sent where an ApiRequest is expected.
    ''' With no members, its XML element is bare.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerLeadSocialNetworkRequest
    End Class
    
    ''' <summary>
    ''' Outside the ApiResponse hierarchy and without members. XmlSerializer writes it as an element
    ''' with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerResponse
    End Class
    
    ''' <summary>
    ''' Unknown is the sole member and equals 0, so a site image type field reads Unknown by
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum CustomerSiteImageType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' No base beyond Object and no members. Code typed against ApiRequest cannot take it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class CustomerSocialNetworkRequest
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest directly, not BaseDebitBankAccountRequest, so members of that abstract
    ''' base do not appear in its XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DebitBankAccountOnFileRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Also derives from ApiRequest rather than BaseDebitBankAccountRequest. Only the ApiRequest
    ''' members are serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DebitBankAccountRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no additions. DebuggerStepThrough makes stepping skip its code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerContactRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiRequest. XmlSerializer relies on its implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerExtendedRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' ApiResponse members only, in a DeleteCustomerExtendedResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerExtendedResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiResponse. Serializable lets runtime serializers copy the inherited
    ''' state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerLeadResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. Its XML type name comes from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteCustomerWallItemResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype with nothing of its own. DesignerCategory "code" keeps it out of the
    ''' component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteEmailResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Carries only ApiRequest content. Renaming it changes the XML type name that is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteEmailTemplateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Derives from ApiResponse and declares nothing, so base changes alter its XML directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteEmailTemplateResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members, serialized base-first by XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteMailFolderResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest with no additions. The public parameterless constructor must remain for
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteProductFromCategoryRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members. GetQualificationOverrideResponse, by contrast, has no
    ''' ApiResponse base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteQualificationOverrideResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiRequest. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DeleteWebCategoryRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' A standalone class with no base and no members, so XmlSerializer writes it with no child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DepartmentInfo
    End Class
    
    ''' <summary>
    ''' Only Unknown is defined, with value 0. Any other text in the XML fails deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum DepositAccountType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' An ApiRequest subtype with no members of its own. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DequeueCustomerEventsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. Serializable extends to those inherited fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class DequeueCustomerEventsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Derives only from Object and declares nothing, so an instance serializes with no child
    ''' content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class EmailAttachment
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiResponse. DesignerCategory "code" makes the designer open it as
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class EmptyMailFolderResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares, in an EnsureMailFoldersResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class EnsureMailFoldersResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with no additions. XmlSerializer builds it through its implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class FireResponderRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. Renaming the class changes its wire type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class FireResponderResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Unknown is the single member, so every valid value is 0, which is also the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum FrequencyType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Only Unknown exists. CType(1, Gender) compiles but cannot be written by XmlSerializer,
    ''' because 1 is not a declared member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum Gender
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Inherits ApiRequest and declares nothing, so its content is the base members alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetAutoOrdersRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. DebuggerStepThrough makes stepping skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetAutoOrdersResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No members beyond ApiRequest. Serializable also covers the base fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetBinaryPreferenceRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only inherited ApiResponse content, written base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetBinaryPreferenceResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no additions. Its XML type name differs from
    ''' GetCompanyNewsRequest, although the serialized content is the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCompanyNewsItemRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiRequest, so its serialized form matches GetCompanyNewsItemRequest
    ''' except for the type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCompanyNewsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. The implicit parameterless constructor must remain for
    ''' XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCountryRegionsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. DesignerCategory "code" keeps it out of the component
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCountryRegionsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiResponse. Its type name is written in the attribute's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerBillingResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype with nothing added. Renaming it changes the XML that readers match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerLeadSocialNetworksResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Carries the ApiResponse members only. Serializable lets runtime serializers copy them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerLeadsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing of its own, so every change to ApiResponse alters its XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerSiteResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerSocialNetworksResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype with no fields or properties. XmlSerializer writes the base members
    ''' first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetCustomerWallResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest without additions. Its XML type name comes from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetDownlineRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse content, in a GetDownlineResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetDownlineResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. XmlSerializer creates it with the implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetFileContentsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. DesignerCategory "code" makes the designer open it as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetFilesResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no members. Serializable also covers the fields inherited from
    ''' ApiRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetGuestsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. Renaming the class changes its XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetItemCountryRegionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. DebuggerStepThrough makes stepping skip this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetItemsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiResponse, so its XML holds the inherited members alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetItemsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest and adds nothing. A constructor with parameters would need a
    ''' parameterless one beside it, or XmlSerializer can no longer create the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetLanguagesRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. Its type name is qualified by the namespace in the
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetLanguagesResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiRequest. Serializable extends to the inherited state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetLoginSessionRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members. DesignerCategory "code" keeps it out of the component
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetLoginSessionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with no additions, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetOrderTotalsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries the ApiResponse members only. Renaming it breaks readers that match the old XML type
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetOrderTotalsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype declaring nothing. XmlSerializer uses its implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetOrdersRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetOrdersResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest and adds nothing, so it serializes the same content as GetGuestsRequest
    ''' under another type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPartiesRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. Its XML type name comes from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPointAccountRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. Serializable covers the inherited fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetPointAccountResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Has no ApiResponse base, unlike DeleteQualificationOverrideResponse and
    ''' SetQualificationOverrideResponse, so it cannot be handled as an ApiResponse and serializes
    ''' with no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetQualificationOverrideResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no members. DesignerCategory "code" makes the designer open it as
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetRandomMessageRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiRequest. Renaming it changes the wire type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetRankQualificationsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members, written base-first by XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetRankQualificationsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiRequest. The implicit parameterless constructor must remain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetSessionRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype with no members. DebuggerStepThrough makes stepping pass over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetSessionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Holds only ApiRequest content. Serializable extends to the base fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetShipMethodsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. Its XML type name is qualified by the attribute's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetShipMethodsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with nothing added. DesignerCategory "code" keeps it out of the component
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetShoppingCartRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. Renaming it changes what readers must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetShoppingCartResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest and declares nothing, so any field it needs comes from the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetSubscriptionRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetSubscriptionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. XmlSerializer creates it through the implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetUplineRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. DebuggerStepThrough makes the debugger skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetUplineResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiRequest. Serializable covers the inherited state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetUserPermissionsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetUserPermissionsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with no additions. DesignerCategory "code" makes the designer open it as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetWarehousesRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. A renamed class no longer matches XML written under the
    ''' old name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetWarehousesResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Standalone, with no ApiRequest base and no members, so it cannot be used where an ApiRequest
    ''' is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GuestSocialNetworkRequest
    End Class
    
    ''' <summary>
    ''' Derives from ApiRequest, not from ValidateRequest, so members added to ValidateRequest would
    ''' not appear here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class IsEnrollerChildValidateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Also based on ApiRequest directly rather than on ValidateRequest, with nothing of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class IsLoginNameAvailableValidateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest, not ValidateRequest, and declares no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class IsMatrixChildValidateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Another ApiRequest subtype outside ValidateRequest, carrying only the base members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class IsTaxIDAvailableValidateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Based directly on ApiRequest like the other Is...ValidateRequest classes, so all of them
    ''' share identical content and differ only in type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class IsUniLevelChildValidateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. The implicit parameterless constructor is what XmlSerializer uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class LoginCustomerRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. DebuggerStepThrough makes stepping skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class LoginCustomerResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Unknown is the only member, value 0. The enum name is spelled MailForderType, and since
    ''' XmlSerializer uses it as the XML type name, changing the spelling changes the wire format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum MailForderType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Only Unknown is defined. The name matches System.Net.Mail.MailPriority, so a file that
    ''' imports both namespaces must qualify the name to avoid an ambiguity error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum MailPriority
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Sole member Unknown equals 0. Deserializing any other status text fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum MailStatusType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' ApiRequest with nothing added. Serializable covers the inherited fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class MergeCustomerRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. DesignerCategory "code" keeps it out of the component
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class MergeCustomerResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. Its XML type name comes from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class MoveEmailResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Derives only from Object and declares nothing, so XmlSerializer writes it with no child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class NewsCompanySettings
    End Class
    
    ''' <summary>
    ''' A standalone, member-less class that serializes as a bare element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class NewsWebSettings
    End Class
    
    ''' <summary>
    ''' Only Unknown exists. A value cast from 1 or any other integer than 0 cannot be written by
    ''' XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum NumericCompareType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Holds only ApiResponse members, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptInSmsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiRequest. XmlSerializer relies on its implicit parameterless constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptOutEmailRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptOutEmailResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. Renaming it changes the XML type name sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptOutSmsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. Serializable extends to the base fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OptOutSmsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No base beyond Object and no members, so it is outside the ApiResponse hierarchy and
    ''' serializes empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class OrderDetailResponse
    End Class
    
    ''' <summary>
    ''' Unknown, value 0, is the only member, so a carrier field of this type reads Unknown by
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum OrderShipCarrier
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Only Unknown is declared. XML text other than Unknown makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum OrderStatusType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Single-member enum. Since XmlSerializer matches by member name, renaming Unknown breaks XML
    ''' that was stored earlier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum OrderType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Standalone class with no ApiRequest base and no members, serialized as a bare element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ParameterRequest
    End Class
    
    ''' <summary>
    ''' Derives only from Object and declares nothing, so it cannot be handled as an ApiResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PartyResponse
    End Class
    
    ''' <summary>
    ''' Only Unknown exists, value 0, which is also the default of any unassigned field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum PayableType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' Unknown is the sole member. CType(5, PaymentType) compiles but XmlSerializer rejects it on
    ''' write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum PaymentType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' ApiRequest with no additions. DesignerCategory "code" makes the designer open it as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceBinaryNodeRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceBinaryNodeResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiRequest. The implicit parameterless constructor must remain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceEnrollerNodeRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse content, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceEnrollerNodeResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no members. DebuggerStepThrough makes stepping skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceMatrixNodeRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. Serializable covers the inherited state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceMatrixNodeResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. Renaming it changes its wire type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceStackNodeRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares, under a PlaceStackNodeResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceStackNodeResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Inherits ApiRequest and adds nothing, so it matches the other Place...NodeRequest classes in
    ''' content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceUniLevelNodeRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. DesignerCategory "code" keeps it out of the
    ''' component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class PlaceUniLevelNodeResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. There is no RemovePartyGuestsRequest here, just as there
    ''' is no AddPartyGuestsRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RemovePartyGuestsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Success has value 0 and Failure value 1, by declaration order. An unassigned field of this
    ''' type therefore reads Success, and reordering the members swaps the numbers but not the XML
    ''' text, which is the member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum ResultStatus
        
        '''<remarks/>
        Success
        
        '''<remarks/>
        Failure
    End Enum
    
    ''' <summary>
    ''' ApiRequest with nothing added. XmlSerializer uses its implicit parameterless constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SendSmsRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SendSmsResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiRequest. Serializable extends to the base fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetAccountCheckingRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' ApiRequest content only, written in a SetAccountCreditCardRequest element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetAccountCreditCardRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' No members beyond ApiRequest. Renaming it changes the XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetAccountCreditCardTokenRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetAccountResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with nothing of its own. DesignerCategory "code" makes the designer
    ''' open it as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetBinaryPreferenceRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetBinaryPreferenceResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. XmlSerializer creates it with the implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerLeadSocialNetworksResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. DebuggerStepThrough makes stepping skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerSiteImageResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with no additions. Serializable covers the inherited state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerSiteRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. Renaming it breaks readers of the old type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerSiteResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse content, written base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetCustomerSocialNetworksResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. Its type name is qualified by the attribute's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetGuestSocialNetworksResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. DesignerCategory "code" keeps it out of the component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemCountryRegionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. The implicit parameterless constructor must stay available.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemImageRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemImageResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype declaring nothing. Serializable extends to the base fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemPriceRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. Its XML type name comes from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemPriceResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiRequest, so its content is set by the base alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemWarehouseRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. Renaming it changes the wire type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetItemWarehouseResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with nothing added, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetQualificationOverrideRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members, unlike GetQualificationOverrideResponse, which has no
    ''' ApiResponse base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetQualificationOverrideResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No members beyond ApiRequest. DesignerCategory "code" makes the designer open it as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetSessionRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse content. DebuggerStepThrough makes stepping skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class SetSessionResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Unknown is the only member, value 0. Any other text read from XML causes a deserialization
    ''' error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Enum TaxIDType
        
        '''<remarks/>
        Unknown
    End Enum
    
    ''' <summary>
    ''' ApiRequest content only. XmlSerializer uses its implicit parameterless constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerContactRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. There is no UpdateCustomerExtendedRequest here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerExtendedResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiRequest subtype with no members. Serializable covers the inherited state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerLeadRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerLeadResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' The one class in this file with members of its own. XmlSerializer writes the ApiRequest
    ''' members first, then CustomerID and Field8 as elements named after the properties. Because
    ''' the file uses Option Strict Off, assigning a String such as "42" to CustomerID compiles and
    ''' converts to 42 at run time, while "abc" throws an InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerRequest
        Inherits ApiRequest
        
        ''' <summary>
        ''' Backing store for CustomerID, 0 until set. As an Integer it cannot be Nothing, and no
        ''' matching Specified member exists, so XmlSerializer always writes it, 0 included.
        ''' Serializable captures this private field by name, so renaming it breaks data stored by
        ''' runtime serializers.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' Backing store for Field8, Nothing until set. XmlSerializer leaves out the element when
        ''' the value is Nothing, but writes an empty element for "".
        ''' </summary>
        Private field8Field As String
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                ' Returns the stored value without checks, so a request that never had CustomerID
                ' set reports 0.
                Return Me.customerIDField
            End Get
            Set
                ' Stores any Integer, zero and negatives included, with no validation and no
                ' change notification.
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field8() As String
            Get
                ' Returns the stored String as is, which may be Nothing if the property was never
                ' assigned.
                Return Me.field8Field
            End Get
            Set
                ' Accepts any String, Nothing and "" included. The two serialize differently:
                ' Nothing drops the element, "" writes an empty one.
                Me.field8Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse members, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. DesignerCategory "code" keeps it out of the
    ''' component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateEmailStatusResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds nothing to ApiResponse. Renaming it changes the XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateEmailTemplateResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse content. DebuggerStepThrough makes the debugger step over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateGuestResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' No members beyond ApiResponse. Serializable extends to the base fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateItemResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Carries only what ApiResponse declares, under an UpdateMailFolderResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateMailFolderResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype with nothing added. XmlSerializer uses its implicit parameterless
    ''' constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateOrderResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest content only. Its XML type name follows the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdatePartyRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only ApiResponse members, serialized base-first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdatePartyResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Adds no members to ApiRequest. DesignerCategory "code" makes the designer open it as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateWebCategoryRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' An ApiResponse subtype without members. Renaming it breaks readers of the old type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateWebCategoryResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond ApiRequest. None of the Is...ValidateRequest classes derives from
    ''' it, so members added here stay in this class alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ValidateRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Carries only ApiResponse content. DebuggerStepThrough makes stepping skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class ValidateResponse
        Inherits ApiResponse
    End Class
    
    ''' <summary>
    ''' ApiRequest with no additions. Serializable covers the inherited state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class VerifyAddressRequest
        Inherits ApiRequest
    End Class
    
    ''' <summary>
    ''' Holds only what ApiResponse declares. Its XML type name comes from the class name, in the
    ''' namespace given by the attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class VerifyAddressResponse
        Inherits ApiResponse
    End Class
    
End Namespace
