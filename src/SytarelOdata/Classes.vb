' Defines the client-side entity classes for an OData service: GuestSocialNetwork,
' EmailAttachment, Email, EmailFolder and EmailFolderType. Class attributes map each one to an
' entity set and its key. Each class keeps its state in private fields behind properties, and
' every setter stores the value and then raises PropertyChanged with the property's name, so a
' data binder or a tracking DataServiceCollection sees each assignment. Each class also has a
' shared Create method that builds an instance from its value-type members only, leaving strings
' and related objects as Nothing. Related entities are linked twice, by an integer ID property and
' by a navigation property or collection, and the shown setters never copy one into the other.
' With Option Strict Off, implicit narrowing conversions into these Int32 properties compile and
' are checked only at run time.
Option Infer Off
Option Strict Off
Option Explicit On


Namespace SytarelOdata
''' <summary>
''' Entity in the GuestSocialNetworks set, identified by GuestID and SocialNetworkID together rather
''' than by either value alone. Two objects with the same GuestID but different SocialNetworkID are
''' therefore distinct entities, and changing either value changes which entity this object stands
''' for.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("GuestSocialNetworks"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("GuestID", "SocialNetworkID")>  _
Public Class GuestSocialNetwork
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First part of the composite key; an Int32, so an instance built without the factory reads 0
    ''' here rather than Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _GuestID As Global.System.Int32
    
    ''' <summary>
    ''' Second part of the composite key; only the pair with _GuestID is unique, not this value by
    ''' itself.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SocialNetworkID As Global.System.Int32
    
    ''' <summary>
    ''' The only string field in this class and the only scalar that CreateGuestSocialNetwork leaves
    ''' unset, so it stays Nothing until assigned.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Url As Global.System.String
    
    ''' <summary>
    ''' A DateTime value type, so if never assigned it holds DateTime.MinValue, not an empty value;
    ''' code that builds an instance with New should set it explicitly.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ModifiedDate As Global.System.DateTime
    
    ''' <summary>
    ''' Related guest object, held separately from _GuestID; either one can be set while the other
    ''' is Nothing or 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Guest As Global.UpdateIXVARA.SytarelOdata.Guest
    
    ''' <summary>
    ''' Navigation counterpart of _SocialNetworkID; assigning this reference leaves the ID
    ''' unchanged, and the reverse also holds.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _SocialNetwork As Global.UpdateIXVARA.SytarelOdata.SocialNetwork
    
    '''<summary>
    '''Create a new GuestSocialNetwork object.
    '''</summary>
    '''<param name="guestID">Initial value of the GuestID property.</param>
    '''<param name="socialNetworkID">Initial value of the SocialNetworkID property.</param>
    '''<param name="modifiedDate">Initial value of the ModifiedDate property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateGuestSocialNetwork(ByVal guestID As Global.System.Int32, ByVal socialNetworkID As Global.System.Int32, ByVal modifiedDate As Global.System.DateTime) As GuestSocialNetwork
        ' Values go through the properties, not the fields, so each assignment raises
        ' PropertyChanged; on a brand-new object no handler is attached yet, so those events reach
        ' no listener. Example: CreateGuestSocialNetwork(5, 2, d) yields GuestID 5,
        ' SocialNetworkID 2, ModifiedDate d, and Url, Guest and SocialNetwork all Nothing.
        Dim newItem As GuestSocialNetwork = New GuestSocialNetwork()
        newItem.GuestID = guestID
        newItem.SocialNetworkID = socialNetworkID
        newItem.ModifiedDate = modifiedDate
        Return newItem
    End Function
    
    ''' <summary>
    ''' The setter makes no comparison with the stored value, so assigning the same number again
    ''' still raises PropertyChanged for GuestID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property GuestID() As Global.System.Int32
        Get
            Return Me._GuestID
        End Get
        Set
            Me._GuestID = value
            Me.OnPropertyChanged("GuestID")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this value also changes the composite key, so a tracked object then refers to a
    ''' different entity.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SocialNetworkID() As Global.System.Int32
        Get
            Return Me._SocialNetworkID
        End Get
        Set
            Me._SocialNetworkID = value
            Me.OnPropertyChanged("SocialNetworkID")
        End Set
    End Property
    
    ''' <summary>
    ''' Accepts any string, including Nothing and an empty string; no format or length check is made
    ''' here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Url() As Global.System.String
        Get
            Return Me._Url
        End Get
        Set
            Me._Url = value
            Me.OnPropertyChanged("Url")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other setters, this one raises a change notification even when the new date equals
    ''' the old one.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ModifiedDate() As Global.System.DateTime
        Get
            Return Me._ModifiedDate
        End Get
        Set
            Me._ModifiedDate = value
            Me.OnPropertyChanged("ModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Replacing the reference raises a change for Guest only; GuestID keeps its previous value and
    ''' no event is raised for it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Guest() As Global.UpdateIXVARA.SytarelOdata.Guest
        Get
            Return Me._Guest
        End Get
        Set
            Me._Guest = value
            Me.OnPropertyChanged("Guest")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing here is allowed and leaves SocialNetworkID untouched.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property SocialNetwork() As Global.UpdateIXVARA.SytarelOdata.SocialNetwork
        Get
            Return Me._SocialNetwork
        End Get
        Set
            Me._SocialNetwork = value
            Me.OnPropertyChanged("SocialNetwork")
        End Set
    End Property
    
    ''' <summary>
    ''' Satisfies INotifyPropertyChanged so that binders and tracking collections can subscribe; it
    ''' stays unsubscribed until outside code attaches a handler.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter reports its change through this method, passing the property name as a literal
    ''' string; that string must match the property name exactly, because listeners use it to decide
    ''' which property to read again. An override that does not call MyBase.OnPropertyChanged stops
    ''' the event for every property of the class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        ' In Visual Basic, RaiseEvent with no subscribers does nothing, so setters run without
        ' error before any handler is attached.
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
End Class

''' <summary>
''' Entity in the EmailAttachments set, keyed by AttachmentID alone; MailID holds the key of the
''' Email it belongs to.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("EmailAttachments"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("AttachmentID")>  _
Public Class EmailAttachment
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key value; an Int32 that defaults to 0 when the object is created with New instead of the
    ''' factory.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _AttachmentID As Global.System.Int32
    
    ''' <summary>
    ''' Stores the parent's MailID; the class does not check that an Email with this key exists.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailID As Global.System.Int32
    
    ''' <summary>
    ''' File name string, left Nothing by CreateEmailAttachment and not validated by the setter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FileName As Global.System.String
    
    ''' <summary>
    ''' An Int32, so it cannot hold a length above Int32.MaxValue, 2147483647; negative values are
    ''' also accepted, since the setter checks nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ContentLength As Global.System.Int32
    
    ''' <summary>
    ''' Parent email reference; Email.Attachments on the other side is a separate collection, and
    ''' neither setter adds this attachment to it or removes it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Email As Global.UpdateIXVARA.SytarelOdata.Email
    
    '''<summary>
    '''Create a new EmailAttachment object.
    '''</summary>
    '''<param name="attachmentID">Initial value of the AttachmentID property.</param>
    '''<param name="mailID">Initial value of the MailID property.</param>
    '''<param name="contentLength">Initial value of the ContentLength property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateEmailAttachment(ByVal attachmentID As Global.System.Int32, ByVal mailID As Global.System.Int32, ByVal contentLength As Global.System.Int32) As EmailAttachment
        ' FileName and Email are left as Nothing. Example: CreateEmailAttachment(10, 3, 2048)
        ' gives AttachmentID 10, MailID 3 and ContentLength 2048.
        Dim newItem As EmailAttachment = New EmailAttachment()
        newItem.AttachmentID = attachmentID
        newItem.MailID = mailID
        newItem.ContentLength = contentLength
        Return newItem
    End Function
    
    ''' <summary>
    ''' Changing the key on an existing object changes which entity it identifies; a notification is
    ''' raised like any other property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property AttachmentID() As Global.System.Int32
        Get
            Return Me._AttachmentID
        End Get
        Set
            Me._AttachmentID = value
            Me.OnPropertyChanged("AttachmentID")
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this value does not move the attachment between Email.Attachments collections or
    ''' update the Email property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailID() As Global.System.Int32
        Get
            Return Me._MailID
        End Get
        Set
            Me._MailID = value
            Me.OnPropertyChanged("MailID")
        End Set
    End Property
    
    ''' <summary>
    ''' Stores the string as given; any path or extension rules are left to callers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FileName() As Global.System.String
        Get
            Return Me._FileName
        End Get
        Set
            Me._FileName = value
            Me.OnPropertyChanged("FileName")
        End Set
    End Property
    
    ''' <summary>
    ''' Raises a change even when the same length is assigned again.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ContentLength() As Global.System.Int32
        Get
            Return Me._ContentLength
        End Get
        Set
            Me._ContentLength = value
            Me.OnPropertyChanged("ContentLength")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this reference leaves MailID unchanged, so the two can name different emails until
    ''' code aligns them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Email() As Global.UpdateIXVARA.SytarelOdata.Email
        Get
            Return Me._Email
        End Get
        Set
            Me._Email = value
            Me.OnPropertyChanged("Email")
        End Set
    End Property
    
    ''' <summary>
    ''' Same INotifyPropertyChanged event as in the other classes, raised only through
    ''' OnPropertyChanged below.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Single notification point for every EmailAttachment setter; overriding it affects all five
    ''' properties at once.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
End Class

''' <summary>
''' Entity in the Emails set, keyed by MailID. Its eight value-type fields are set by CreateEmail,
''' its eight string fields stay Nothing until assigned, and it refers to a folder, a status type
''' and a collection of attachments.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("Emails"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("MailID")>  _
Public Class Email
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key value, also stored in EmailAttachment.MailID on each attachment that belongs to this
    ''' email.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailID As Global.System.Int32
    
    ''' <summary>
    ''' Owner identifier, kept as a plain Int32; this class holds no navigation property for it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Global.System.Int32
    
    ''' <summary>
    ''' Folder key, matching EmailFolder.MailFolderID; the separate _MailFolder reference is not
    ''' derived from it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolderID As Global.System.Int32
    
    ''' <summary>
    ''' An Int32 size value, set by the factory and stored without any range check.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailSize As Global.System.Int32
    
    ''' <summary>
    ''' Status key whose object counterpart is _MailStatusType; the two are stored independently.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailStatusTypeID As Global.System.Int32
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailDate As Global.System.DateTime
    
    ''' <summary>
    ''' Stored separately from _Attachments; nothing in this class derives one from the other, so
    ''' the flag can be True while the collection is empty.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _HasAttachment As Global.System.Boolean
    
    ''' <summary>
    ''' Importance is a bare Int32; the class attaches no meaning or allowed range to its values.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Importance As Global.System.Int32
    
    ''' <summary>
    ''' Subject and Body are free text, left Nothing until set, with no length limit applied here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Subject As Global.System.String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Body As Global.System.String
    
    ''' <summary>
    ''' Sender display text, kept apart from _MailFrom so that each can be set on its own.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFromDisplay As Global.System.String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFrom As Global.System.String
    
    ''' <summary>
    ''' Each recipient field is one string; this class does no splitting or checking of address
    ''' lists.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailTo As Global.System.String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _ReplyTo As Global.System.String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailCC As Global.System.String
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailBCC As Global.System.String
    
    ''' <summary>
    ''' Folder object for _MailFolderID; may stay Nothing while the ID is set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolder As Global.UpdateIXVARA.SytarelOdata.EmailFolder
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailStatusType As Global.UpdateIXVARA.SytarelOdata.EmailStatusType
    
    ''' <summary>
    ''' Created eagerly with a Nothing context and TrackingMode.None, so Attachments is never
    ''' Nothing on a new Email, and items added to it are not registered with any DataServiceContext
    ''' by this collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Attachments As Global.System.Data.Services.Client.DataServiceCollection(Of EmailAttachment) = New Global.System.Data.Services.Client.DataServiceCollection(Of EmailAttachment)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
    
    '''<summary>
    '''Create a new Email object.
    '''</summary>
    '''<param name="mailID">Initial value of the MailID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="mailFolderID">Initial value of the MailFolderID property.</param>
    '''<param name="mailSize">Initial value of the MailSize property.</param>
    '''<param name="mailStatusTypeID">Initial value of the MailStatusTypeID property.</param>
    '''<param name="mailDate">Initial value of the MailDate property.</param>
    '''<param name="hasAttachment">Initial value of the HasAttachment property.</param>
    '''<param name="importance">Initial value of the Importance property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateEmail(ByVal mailID As Global.System.Int32, ByVal customerID As Global.System.Int32, ByVal mailFolderID As Global.System.Int32, ByVal mailSize As Global.System.Int32, ByVal mailStatusTypeID As Global.System.Int32, ByVal mailDate As Global.System.DateTime, ByVal hasAttachment As Global.System.Boolean, ByVal importance As Global.System.Int32) As Email
        ' Every value-type property gets a value, and the string and navigation properties stay
        ' Nothing. Example: CreateEmail(7, 1, 4, 512, 2, d, False, 0) gives MailID 7, CustomerID
        ' 1, MailFolderID 4, MailSize 512, MailStatusTypeID 2, MailDate d, HasAttachment False and
        ' Importance 0, with an empty Attachments collection.
        Dim newItem As Email = New Email()
        newItem.MailID = mailID
        newItem.CustomerID = customerID
        newItem.MailFolderID = mailFolderID
        newItem.MailSize = mailSize
        newItem.MailStatusTypeID = mailStatusTypeID
        newItem.MailDate = mailDate
        newItem.HasAttachment = hasAttachment
        newItem.Importance = importance
        Return newItem
    End Function
    
    ''' <summary>
    ''' Changing the key does not update the MailID of the attachments already in the collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailID() As Global.System.Int32
        Get
            Return Me._MailID
        End Get
        Set
            Me._MailID = value
            Me.OnPropertyChanged("MailID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CustomerID() As Global.System.Int32
        Get
            Return Me._CustomerID
        End Get
        Set
            Me._CustomerID = value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    
    ''' <summary>
    ''' Moving an email to another folder by this ID leaves MailFolder pointing at the old folder
    ''' object, if one was set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolderID() As Global.System.Int32
        Get
            Return Me._MailFolderID
        End Get
        Set
            Me._MailFolderID = value
            Me.OnPropertyChanged("MailFolderID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailSize() As Global.System.Int32
        Get
            Return Me._MailSize
        End Get
        Set
            Me._MailSize = value
            Me.OnPropertyChanged("MailSize")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailStatusTypeID() As Global.System.Int32
        Get
            Return Me._MailStatusTypeID
        End Get
        Set
            Me._MailStatusTypeID = value
            Me.OnPropertyChanged("MailStatusTypeID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailDate() As Global.System.DateTime
        Get
            Return Me._MailDate
        End Get
        Set
            Me._MailDate = value
            Me.OnPropertyChanged("MailDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to True does not add anything to Attachments, and setting it to False does not
    ''' clear them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property HasAttachment() As Global.System.Boolean
        Get
            Return Me._HasAttachment
        End Get
        Set
            Me._HasAttachment = value
            Me.OnPropertyChanged("HasAttachment")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Importance() As Global.System.Int32
        Get
            Return Me._Importance
        End Get
        Set
            Me._Importance = value
            Me.OnPropertyChanged("Importance")
        End Set
    End Property
    
    ''' <summary>
    ''' Each string setter stores the value as given, so Nothing, an empty string and whitespace are
    ''' all kept unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Subject() As Global.System.String
        Get
            Return Me._Subject
        End Get
        Set
            Me._Subject = value
            Me.OnPropertyChanged("Subject")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Body() As Global.System.String
        Get
            Return Me._Body
        End Get
        Set
            Me._Body = value
            Me.OnPropertyChanged("Body")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFromDisplay() As Global.System.String
        Get
            Return Me._MailFromDisplay
        End Get
        Set
            Me._MailFromDisplay = value
            Me.OnPropertyChanged("MailFromDisplay")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFrom() As Global.System.String
        Get
            Return Me._MailFrom
        End Get
        Set
            Me._MailFrom = value
            Me.OnPropertyChanged("MailFrom")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailTo() As Global.System.String
        Get
            Return Me._MailTo
        End Get
        Set
            Me._MailTo = value
            Me.OnPropertyChanged("MailTo")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property ReplyTo() As Global.System.String
        Get
            Return Me._ReplyTo
        End Get
        Set
            Me._ReplyTo = value
            Me.OnPropertyChanged("ReplyTo")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailCC() As Global.System.String
        Get
            Return Me._MailCC
        End Get
        Set
            Me._MailCC = value
            Me.OnPropertyChanged("MailCC")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailBCC() As Global.System.String
        Get
            Return Me._MailBCC
        End Get
        Set
            Me._MailBCC = value
            Me.OnPropertyChanged("MailBCC")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a folder raises a change for MailFolder only; MailFolderID is not updated to the
    ''' folder's key.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolder() As Global.UpdateIXVARA.SytarelOdata.EmailFolder
        Get
            Return Me._MailFolder
        End Get
        Set
            Me._MailFolder = value
            Me.OnPropertyChanged("MailFolder")
        End Set
    End Property
    
    ''' <summary>
    ''' Status object counterpart of MailStatusTypeID; both may be set independently of each other.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailStatusType() As Global.UpdateIXVARA.SytarelOdata.EmailStatusType
        Get
            Return Me._MailStatusType
        End Get
        Set
            Me._MailStatusType = value
            Me.OnPropertyChanged("MailStatusType")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter replaces the whole collection object and raises one change for Attachments; code
    ''' that still holds the previous collection keeps seeing that old instance. Assigning Nothing
    ''' is accepted, after which the getter returns Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Attachments() As Global.System.Data.Services.Client.DataServiceCollection(Of EmailAttachment)
        Get
            Return Me._Attachments
        End Get
        Set
            Me._Attachments = value
            Me.OnPropertyChanged("Attachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on this event are told about each property assignment, including a replacement of
    ''' the Attachments collection, but not about items added to or removed from that collection.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Single notification point for all Email setters; the name string sent must match the
    ''' property name for listeners to refresh the right value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
End Class

''' <summary>
''' Entity in the EmailFolders set, keyed by MailFolderID, the same value that Email.MailFolderID
''' stores to place a message in a folder.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("EmailFolders"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("MailFolderID")>  _
Public Class EmailFolder
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolderID As Global.System.Int32
    
    ''' <summary>
    ''' Owner identifier, matching the CustomerID carried by each Email; the class does not check
    ''' that the two agree.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _CustomerID As Global.System.Int32
    
    ''' <summary>
    ''' A stored number, not computed from Email entities; updating emails does not change it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailCount As Global.System.Int32
    
    ''' <summary>
    ''' Stored on its own, with no check that it stays between 0 and MailCount.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _UnreadCount As Global.System.Int32
    
    ''' <summary>
    ''' Folder display name, the one string member, left Nothing by CreateEmailFolder.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _Name As Global.System.String
    
    ''' <summary>
    ''' An Int32 total size, stored as given; nothing here adds up the sizes of the contained
    ''' emails.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _FolderSize As Global.System.Int32
    
    ''' <summary>
    ''' Key of the folder's type, matching EmailFolderType.MailFolderTypeID.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolderTypeID As Global.System.Int32
    
    ''' <summary>
    ''' Type object for _MailFolderTypeID; assigning one does not change the other.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolderType As Global.UpdateIXVARA.SytarelOdata.EmailFolderType
    
    '''<summary>
    '''Create a new EmailFolder object.
    '''</summary>
    '''<param name="mailFolderID">Initial value of the MailFolderID property.</param>
    '''<param name="customerID">Initial value of the CustomerID property.</param>
    '''<param name="mailCount">Initial value of the MailCount property.</param>
    '''<param name="unreadCount">Initial value of the UnreadCount property.</param>
    '''<param name="folderSize">Initial value of the FolderSize property.</param>
    '''<param name="mailFolderTypeID">Initial value of the MailFolderTypeID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateEmailFolder(ByVal mailFolderID As Global.System.Int32, ByVal customerID As Global.System.Int32, ByVal mailCount As Global.System.Int32, ByVal unreadCount As Global.System.Int32, ByVal folderSize As Global.System.Int32, ByVal mailFolderTypeID As Global.System.Int32) As EmailFolder
        ' Name and MailFolderType stay Nothing. Example: CreateEmailFolder(4, 1, 20, 3, 10240, 2)
        ' gives MailFolderID 4, CustomerID 1, MailCount 20, UnreadCount 3, FolderSize 10240 and
        ' MailFolderTypeID 2.
        Dim newItem As EmailFolder = New EmailFolder()
        newItem.MailFolderID = mailFolderID
        newItem.CustomerID = customerID
        newItem.MailCount = mailCount
        newItem.UnreadCount = unreadCount
        newItem.FolderSize = folderSize
        newItem.MailFolderTypeID = mailFolderTypeID
        Return newItem
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolderID() As Global.System.Int32
        Get
            Return Me._MailFolderID
        End Get
        Set
            Me._MailFolderID = value
            Me.OnPropertyChanged("MailFolderID")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property CustomerID() As Global.System.Int32
        Get
            Return Me._CustomerID
        End Get
        Set
            Me._CustomerID = value
            Me.OnPropertyChanged("CustomerID")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter raises a change for MailCount only; UnreadCount and FolderSize are not adjusted
    ''' with it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailCount() As Global.System.Int32
        Get
            Return Me._MailCount
        End Get
        Set
            Me._MailCount = value
            Me.OnPropertyChanged("MailCount")
        End Set
    End Property
    
    ''' <summary>
    ''' Can be set higher than MailCount; no cross-property rule is applied.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property UnreadCount() As Global.System.Int32
        Get
            Return Me._UnreadCount
        End Get
        Set
            Me._UnreadCount = value
            Me.OnPropertyChanged("UnreadCount")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me._Name = value
            Me.OnPropertyChanged("Name")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property FolderSize() As Global.System.Int32
        Get
            Return Me._FolderSize
        End Get
        Set
            Me._FolderSize = value
            Me.OnPropertyChanged("FolderSize")
        End Set
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolderTypeID() As Global.System.Int32
        Get
            Return Me._MailFolderTypeID
        End Get
        Set
            Me._MailFolderTypeID = value
            Me.OnPropertyChanged("MailFolderTypeID")
        End Set
    End Property
    
    ''' <summary>
    ''' Replacing the type object leaves MailFolderTypeID with its previous value.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolderType() As Global.UpdateIXVARA.SytarelOdata.EmailFolderType
        Get
            Return Me._MailFolderType
        End Get
        Set
            Me._MailFolderType = value
            Me.OnPropertyChanged("MailFolderType")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Single notification point for all EmailFolder setters; a subclass overriding it sees every
    ''' change made through the properties.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
End Class

''' <summary>
''' Lookup entity in the EmailFolderTypes set, keyed by MailFolderTypeID, which
''' EmailFolder.MailFolderTypeID refers to; it carries only the key and a description.
''' </summary>
<Global.System.Data.Services.Common.EntitySetAttribute("EmailFolderTypes"),  _
 Global.System.Data.Services.Common.DataServiceKeyAttribute("MailFolderTypeID")>  _
Public Class EmailFolderType
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolderTypeID As Global.System.Int32
    
    ''' <summary>
    ''' Description text; the only member the factory does not set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _MailFolderTypeDescription As Global.System.String
    
    '''<summary>
    '''Create a new EmailFolderType object.
    '''</summary>
    '''<param name="mailFolderTypeID">Initial value of the MailFolderTypeID property.</param>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateEmailFolderType(ByVal mailFolderTypeID As Global.System.Int32) As EmailFolderType
        ' Only the key is required, so MailFolderTypeDescription stays Nothing until assigned.
        ' Example: CreateEmailFolderType(2) gives MailFolderTypeID 2 with no description.
        Dim newItem As EmailFolderType = New EmailFolderType()
        newItem.MailFolderTypeID = mailFolderTypeID
        Return newItem
    End Function
    
    ''' <summary>
    ''' Key value; changing it on a tracked object changes which lookup row the object identifies.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolderTypeID() As Global.System.Int32
        Get
            Return Me._MailFolderTypeID
        End Get
        Set
            Me._MailFolderTypeID = value
            Me.OnPropertyChanged("MailFolderTypeID")
        End Set
    End Property
    
    ''' <summary>
    ''' Stores any string, Nothing included, and raises a change on every assignment.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property MailFolderTypeDescription() As Global.System.String
        Get
            Return Me._MailFolderTypeDescription
        End Get
        Set
            Me._MailFolderTypeDescription = value
            Me.OnPropertyChanged("MailFolderTypeDescription")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as the other classes: the literal name string must match the property name, and
    ''' an override must call the base method for the event to be raised.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
    End Sub
End Class

End Namespace
