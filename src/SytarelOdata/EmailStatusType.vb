' Holds one e-mail status type, an integer key and a text description, as an entity of the
' "EmailStatusTypes" set in a WCF Data Services client. Each property setter stores its value and
' then calls OnPropertyChanged with the property's name, which raises PropertyChanged for any
' attached listeners.
Option Strict On
Option Explicit On


Namespace SytarelOdata
    
    ''' <summary>
    ''' The key name given here must match the MailStatusTypeID property's name exactly.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("EmailStatusTypes"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("MailStatusTypeID")>  _
    Public Class EmailStatusType
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        '''<summary>
        '''Create a new EmailStatusType object.
        '''</summary>
        '''<param name="mailStatusTypeID">Initial value of the MailStatusTypeID property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateEmailStatusType(ByVal mailStatusTypeID As Integer) As EmailStatusType
            ' The description is left as Nothing; only the key is set.
            Dim statusType As EmailStatusType = New EmailStatusType()
            ' This assignment goes through the setter, but a new object has no handlers yet, so no
            ' event is raised.
            statusType.MailStatusTypeID = mailStatusTypeID
            Return statusType
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailStatusTypeID() As Integer
            Get
                Return Me._MailStatusTypeID
            End Get
            Set
                ' The setter notifies even when the value does not change, so setting 5 over 5
                ' still raises PropertyChanged.
                Me._MailStatusTypeID = value
                Me.OnPropertyChanged("MailStatusTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailStatusTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailStatusTypeDescription() As String
            Get
                Return Me._MailStatusTypeDescription
            End Get
            Set
                ' The field is stored before notifying, so handlers read the new value.
                Me._MailStatusTypeDescription = value
                Me.OnPropertyChanged("MailStatusTypeDescription")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailStatusTypeDescription As String
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the event's backing field; checking it skips creating the
            ' event arguments when nothing is subscribed.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
End Namespace
