' Holds a request made of three integer identifiers and thirty text slots, all of them plain
' properties over private backing fields, built on ApiRequest. No property checks or changes its
' value, so every rule about which identifiers or slot contents are valid belongs to the caller
' and the receiving side. XML serialization writes each property as an element. The identifiers
' are always written because they are value types. The text slots are marked nullable, so a slot
' holding Nothing is still sent, as an explicit nil element, and is not dropped.
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace com.solnenia.api

    ''' <summary>
    ''' Serializable also covers the thirty-three private fields below for runtime serialization.
    ''' The XmlType namespace must match what the receiving service expects, or it will not
    ''' recognise the elements. DesignerCategory("code") makes the class open in the code editor and
    ''' not in a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class UpdateCustomerExtendedRequest
        Inherits ApiRequest

        ''' <summary>
        ''' An Integer starts at 0 and has no companion "Specified" flag, so the serializer always
        ''' sends it. A caller who forgets to set it sends customer 0 and not a missing value.
        ''' </summary>
        Private customerIDField As Integer

        ''' <summary>
        ''' Same default as the customer field: an unassigned group identifier goes out as 0, which
        ''' the receiver cannot tell apart from a real group 0.
        ''' </summary>
        Private extendedGroupIDField As Integer

        ''' <summary>
        ''' Also 0 until set, and always present in the serialized request alongside the other two
        ''' identifiers.
        ''' </summary>
        Private customerExtendedIDField As Integer

        ''' <summary>
        ''' The text slots start as Nothing. Together with the nullable marker on each property,
        ''' this means a slot the caller never touches is sent as nil and not as an empty string.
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
        ''' Passes the value straight to and from the backing field. Negative numbers and 0 are
        ''' accepted unchanged, so range checks must happen before the request is built.
        ''' </summary>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(ByVal value As Integer)
                Me.customerIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Stores whatever group number it is given. No link to CustomerID is enforced on this
        ''' side.
        ''' </summary>
        Public Property ExtendedGroupID() As Integer
            Get
                Return Me.extendedGroupIDField
            End Get
            Set(ByVal value As Integer)
                Me.extendedGroupIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other identifiers, this only stores and returns the field. For example, setting
        ''' 42 and reading it back gives 42, with nothing derived or checked.
        ''' </summary>
        Public Property CustomerExtendedID() As Integer
            Get
                Return Me.customerExtendedIDField
            End Get
            Set(ByVal value As Integer)
                Me.customerExtendedIDField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True makes the serializer emit Nothing as an element marked xsi:nil="true"
        ''' instead of leaving the element out. When read back, that nil element becomes Nothing
        ''' again, so a round trip keeps the difference between Nothing and text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field1() As String
            Get
                Return Me.field1Field
            End Get
            Set(ByVal value As String)
                Me.field1Field = value
            End Set
        End Property

        ''' <summary>
        ''' Each slot is independent: setting Field2 leaves the other twenty-nine slots as they
        ''' were, including any still at Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field2() As String
            Get
                Return Me.field2Field
            End Get
            Set(ByVal value As String)
                Me.field2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field3() As String
            Get
                Return Me.field3Field
            End Get
            Set(ByVal value As String)
                Me.field3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field4() As String
            Get
                Return Me.field4Field
            End Get
            Set(ByVal value As String)
                Me.field4Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field5() As String
            Get
                Return Me.field5Field
            End Get
            Set(ByVal value As String)
                Me.field5Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field6() As String
            Get
                Return Me.field6Field
            End Get
            Set(ByVal value As String)
                Me.field6Field = value
            End Set
        End Property

        ''' <summary>
        ''' Text is stored as given, with no trimming, length limit or encoding step. Any cap on
        ''' slot size has to come from the receiving side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field7() As String
            Get
                Return Me.field7Field
            End Get
            Set(ByVal value As String)
                Me.field7Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field8() As String
            Get
                Return Me.field8Field
            End Get
            Set(ByVal value As String)
                Me.field8Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field9() As String
            Get
                Return Me.field9Field
            End Get
            Set(ByVal value As String)
                Me.field9Field = value
            End Set
        End Property

        ''' <summary>
        ''' Slot numbers are just property names. The XML element for this slot is named Field10, so
        ''' renaming the property changes the message the receiver sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field10() As String
            Get
                Return Me.field10Field
            End Get
            Set(ByVal value As String)
                Me.field10Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field11() As String
            Get
                Return Me.field11Field
            End Get
            Set(ByVal value As String)
                Me.field11Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field12() As String
            Get
                Return Me.field12Field
            End Get
            Set(ByVal value As String)
                Me.field12Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field13() As String
            Get
                Return Me.field13Field
            End Get
            Set(ByVal value As String)
                Me.field13Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field14() As String
            Get
                Return Me.field14Field
            End Get
            Set(ByVal value As String)
                Me.field14Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field15() As String
            Get
                Return Me.field15Field
            End Get
            Set(ByVal value As String)
                Me.field15Field = value
            End Set
        End Property

        ''' <summary>
        ''' Same nullable behaviour as the earlier slots: assigning Nothing after a value was set
        ''' sends nil again, because the setter simply overwrites the field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field16() As String
            Get
                Return Me.field16Field
            End Get
            Set(ByVal value As String)
                Me.field16Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field17() As String
            Get
                Return Me.field17Field
            End Get
            Set(ByVal value As String)
                Me.field17Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field18() As String
            Get
                Return Me.field18Field
            End Get
            Set(ByVal value As String)
                Me.field18Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field19() As String
            Get
                Return Me.field19Field
            End Get
            Set(ByVal value As String)
                Me.field19Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field20() As String
            Get
                Return Me.field20Field
            End Get
            Set(ByVal value As String)
                Me.field20Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field21() As String
            Get
                Return Me.field21Field
            End Get
            Set(ByVal value As String)
                Me.field21Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field22() As String
            Get
                Return Me.field22Field
            End Get
            Set(ByVal value As String)
                Me.field22Field = value
            End Set
        End Property

        ''' <summary>
        ''' Because there are no collections, a caller fills the slots one by one. Slots it does not
        ''' mean to change still go out as nil unless set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field23() As String
            Get
                Return Me.field23Field
            End Get
            Set(ByVal value As String)
                Me.field23Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field24() As String
            Get
                Return Me.field24Field
            End Get
            Set(ByVal value As String)
                Me.field24Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field25() As String
            Get
                Return Me.field25Field
            End Get
            Set(ByVal value As String)
                Me.field25Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field26() As String
            Get
                Return Me.field26Field
            End Get
            Set(ByVal value As String)
                Me.field26Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field27() As String
            Get
                Return Me.field27Field
            End Get
            Set(ByVal value As String)
                Me.field27Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field28() As String
            Get
                Return Me.field28Field
            End Get
            Set(ByVal value As String)
                Me.field28Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field29() As String
            Get
                Return Me.field29Field
            End Get
            Set(ByVal value As String)
                Me.field29Field = value
            End Set
        End Property

        ''' <summary>
        ''' Field30 is the last slot. A new slot would need both a backing field and a property
        ''' carrying the same nullable marker to serialize the same way as these.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Field30() As String
            Get
                Return Me.field30Field
            End Get
            Set(ByVal value As String)
                Me.field30Field = value
            End Set
        End Property
    End Class

End Namespace
