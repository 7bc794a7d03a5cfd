' Holds a file name and a customer number as a request message for XML serialization, adding both
' as plain read/write properties to whatever ApiRequest already carries.
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace com.solnenia.api

    ''' <summary>
    ''' XmlType puts the serialized type in the service's namespace, Serializable lets the private
    ''' backing fields go through runtime serialization, and DebuggerStepThrough makes the debugger
    ''' step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class GetFileContentsRequest
        Inherits ApiRequest

        Private fileNameField As String

        Private customerIDField As Integer

        ''' <summary>
        ''' There is no IsNullable marker here, so a file name left as Nothing is left out of the
        ''' XML instead of being sent as a nil element.
        ''' </summary>
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set(ByVal value As String)
                Me.fileNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Being an Integer, the customer number is always written out, and it is 0 when never
        ''' assigned.
        ''' </summary>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set(ByVal value As Integer)
                Me.customerIDField = value
            End Set
        End Property
    End Class

End Namespace
