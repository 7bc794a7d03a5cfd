' Defines client-side entity classes for an OData service: three lookup types that pair an integer
' ID with a description, a calendar, two per-customer email records, and a web category. Each
' class keeps one private field per property. Every property setter stores the value and then
' calls OnPropertyChanged with the property's name, which raises
' INotifyPropertyChanged.PropertyChanged only when a handler is attached. The EntitySet and
' DataServiceKey attributes tell the WCF Data Services client which entity set each class belongs
' to and which properties form its identity. Each class has a shared Create method that builds an
' instance and fills its key properties, and in some classes further Integer properties, through
' those same setters.
Option Strict On
Option Explicit On


Namespace SytarelOdata
    
    ''' <summary>
    ''' Maps this class to the CalendarItemTypes entity set with CalendarItemTypeID as its only key,
    ''' so the data service client tells instances apart by that integer alone. The key string must
    ''' name the property below exactly, because the client reads the key through that name.
    ''' </summary>
    <System.Data.Services.Common.EntitySetAttribute("CalendarItemTypes"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("CalendarItemTypeID")>  _
    Public Class CalendarItemType
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the key; it holds 0 until the factory or the setter assigns it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemTypeID As Integer
        
        ''' <summary>
        ''' Stays Nothing after CreateCalendarItemType, because the factory takes no description.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemTypeDescription As String
        
        '''<summary>
        '''Create a new CalendarItemType object.
        '''</summary>
        '''<param name="calendarItemTypeID">Initial value of CalendarItemTypeID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendarItemType(ByVal calendarItemTypeID As Integer) As CalendarItemType
            ' Builds the object with the default constructor and then assigns the key through the
            ' public setter, so OnPropertyChanged runs here too. No handler can be attached to a
            ' brand-new object yet, so no event is actually raised.
            Dim result As CalendarItemType = New CalendarItemType()
            result.CalendarItemTypeID = calendarItemTypeID
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemTypeID() As Integer
            Get
                Return Me._CalendarItemTypeID
            End Get
            Set
                ' Stores the value before notifying, so a handler that reads CalendarItemTypeID
                ' during the event sees the new value. There is no comparison with the old value:
                ' assigning 5 when the field already holds 5 still raises the event.
                Me._CalendarItemTypeID = value
                ' This string must equal the property name exactly. A binding that listens for
                ' CalendarItemTypeID would miss changes if the text differed, so update it
                ' together with the property name and the DataServiceKey entry.
                Me.OnPropertyChanged("CalendarItemTypeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemTypeDescription() As String
            Get
                Return Me._CalendarItemTypeDescription
            End Get
            Set
                Me._CalendarItemTypeDescription = value
                ' Nothing is an accepted value; it is stored and announced like any other string.
                Me.OnPropertyChanged("CalendarItemTypeDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' A field-backed event, so VB creates the hidden PropertyChangedEvent delegate field that
        ''' OnPropertyChanged tests. Each handler added with AddHandler is combined into that
        ''' delegate.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected and Overridable, so a subclass can intercept every notification from the
        ''' setters. An override that does not call this base method stops PropertyChanged from
        ''' being raised for all properties of the class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the implicit delegate field behind the event. While no
            ' handler is attached it is Nothing, and the method returns without allocating event
            ' arguments.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                ' Passes Me as the sender and the property name unchanged, so one handler shared
                ' by several entities can tell which object and which property changed.
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for CalendarItemStatusType in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("CalendarItemStatusTypes"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CalendarItemStatusTypeID")>  _
    Public Class CalendarItemStatusType
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single integer key for the CalendarItemStatusTypes set. This class repeats the
        ''' store-then-notify pattern of CalendarItemType, and DataServiceKey names only this ID as
        ''' its identity.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemStatusTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemStatusTypeDescription As String
        
        '''<summary>
        '''Create a new CalendarItemStatusType object.
        '''</summary>
        '''<param name="calendarItemStatusTypeID">Initial value of CalendarItemStatusTypeID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendarItemStatusType(ByVal calendarItemStatusTypeID As Integer) As CalendarItemStatusType
            ' Same path as CreateCalendarItemStatusType's sibling factories: the default
            ' constructor, then the key through its setter. A status type made here has a Nothing
            ' description until one is set.
            Dim result As CalendarItemStatusType = New CalendarItemStatusType()
            result.CalendarItemStatusTypeID = calendarItemStatusTypeID
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemStatusTypeID() As Integer
            Get
                Return Me._CalendarItemStatusTypeID
            End Get
            Set
                ' Assignment is unconditional; the key may be changed at any time, and the new
                ' value becomes this object's identity within the entity set.
                Me._CalendarItemStatusTypeID = value
                ' This name, the DataServiceKey entry and the property name have to stay
                ' identical.
                Me.OnPropertyChanged("CalendarItemStatusTypeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemStatusTypeDescription() As String
            Get
                Return Me._CalendarItemStatusTypeDescription
            End Get
            Set
                ' A repeated value still triggers PropertyChanged, because nothing compares old
                ' and new.
                Me._CalendarItemStatusTypeDescription = value
                Me.OnPropertyChanged("CalendarItemStatusTypeDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same body as in the other entity classes, but each class and each instance owns its own
        ''' event. Handlers attached to one status type never see changes made to another.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for CalendarItemPriorityType in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("CalendarItemPriorityTypes"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CalendarItemPriorityTypeID")>  _
    Public Class CalendarItemPriorityType
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single integer key for the CalendarItemPriorityTypes set. Like the other lookup classes,
        ''' it pairs this ID with a free-text description and has no property that holds a related
        ''' object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemPriorityTypeID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemPriorityTypeDescription As String
        
        '''<summary>
        '''Create a new CalendarItemPriorityType object.
        '''</summary>
        '''<param name="calendarItemPriorityTypeID">Initial value of CalendarItemPriorityTypeID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendarItemPriorityType(ByVal calendarItemPriorityTypeID As Integer) As CalendarItemPriorityType
            ' Only the key is set: CreateCalendarItemPriorityType(2) yields an object with ID 2
            ' and a Nothing description.
            Dim result As CalendarItemPriorityType = New CalendarItemPriorityType()
            result.CalendarItemPriorityTypeID = calendarItemPriorityTypeID
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemPriorityTypeID() As Integer
            Get
                Return Me._CalendarItemPriorityTypeID
            End Get
            Set
                ' Notification follows the store, matching every other setter in this file.
                Me._CalendarItemPriorityTypeID = value
                Me.OnPropertyChanged("CalendarItemPriorityTypeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemPriorityTypeDescription() As String
            Get
                Return Me._CalendarItemPriorityTypeDescription
            End Get
            Set
                ' Both Nothing and an empty string are stored without checks.
                Me._CalendarItemPriorityTypeDescription = value
                Me.OnPropertyChanged("CalendarItemPriorityTypeDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for Calendar in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("Calendars"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"CalendarID", "UserID"})>  _
    Public Class Calendar
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First half of the composite key CalendarID plus UserID. Two Calendar objects are the
        ''' same entity only when both values match, so CalendarID 1 with UserID 7 and CalendarID 1
        ''' with UserID 8 are distinct.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _UserID As Integer
        
        ''' <summary>
        ''' Not a key member, but a required factory parameter. It reads 0 when the object is built
        ''' only through the default constructor.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarTypeID As Integer
        
        ''' <summary>
        ''' Stays Nothing after CreateCalendar, because the factory takes no title.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarTitle As String
        
        '''<summary>
        '''Create a new Calendar object.
        '''</summary>
        '''<param name="calendarID">Initial value of CalendarID.</param>
        '''<param name="userID">Initial value of UserID.</param>
        '''<param name="calendarTypeID">Initial value of CalendarTypeID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendar(ByVal calendarID As Integer, ByVal userID As Integer, ByVal calendarTypeID As Integer) As Calendar
            ' Assigns the three Integer values in declaration order through their setters. For
            ' example, CreateCalendar(1, 7, 3) yields CalendarID 1, UserID 7, CalendarTypeID 3 and
            ' no title.
            Dim result As Calendar = New Calendar()
            result.CalendarID = calendarID
            result.UserID = userID
            result.CalendarTypeID = calendarTypeID
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarID() As Integer
            Get
                Return Me._CalendarID
            End Get
            Set
                ' CalendarID is part of the composite key, so assigning it changes which entity
                ' this object identifies. The setter does not guard against that and notifies just
                ' as it would for a non-key property.
                Me._CalendarID = value
                Me.OnPropertyChanged("CalendarID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property UserID() As Integer
            Get
                Return Me._UserID
            End Get
            Set
                ' Second key component, with the same unguarded store-then-notify behaviour as
                ' CalendarID.
                Me._UserID = value
                Me.OnPropertyChanged("UserID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarTypeID() As Integer
            Get
                Return Me._CalendarTypeID
            End Get
            Set
                Me._CalendarTypeID = value
                Me.OnPropertyChanged("CalendarTypeID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarTitle() As String
            Get
                Return Me._CalendarTitle
            End Get
            Set
                ' The title is free text; a Nothing value is stored and announced like any other.
                Me._CalendarTitle = value
                Me.OnPropertyChanged("CalendarTitle")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for EmailFromSetting in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("EmailFromSettings"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"CustomerID", "MailFrom"})>  _
    Public Class EmailFromSetting
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Composite key of CustomerID and MailFrom. One customer can hold several sender settings
        ''' told apart by their MailFrom string, and the same MailFrom under two customers gives two
        ''' entities.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        ''' <summary>
        ''' A String key member. The factory requires it, but nothing in this class rejects Nothing
        ''' or an empty value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MailFrom As String
        
        ''' <summary>
        ''' Reference to a related Customer object, kept in its own field apart from the integer
        ''' CustomerID.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Customer As Customer
        
        '''<summary>
        '''Create a new EmailFromSetting object.
        '''</summary>
        '''<param name="customerID">Initial value of CustomerID.</param>
        '''<param name="mailFrom">Initial value of MailFrom.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateEmailFromSetting(ByVal customerID As Integer, ByVal mailFrom As String) As EmailFromSetting
            ' Sets both key members; the Customer reference stays Nothing until it is assigned.
            Dim result As EmailFromSetting = New EmailFromSetting()
            result.CustomerID = customerID
            result.MailFrom = mailFrom
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerID() As Integer
            Get
                Return Me._CustomerID
            End Get
            Set
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MailFrom() As String
            Get
                Return Me._MailFrom
            End Get
            Set
                ' Changing MailFrom changes this object's key, just as changing CustomerID does.
                Me._MailFrom = value
                Me.OnPropertyChanged("MailFrom")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Customer() As Customer
            Get
                Return Me._Customer
            End Get
            Set
                ' Storing a Customer does not copy its ID into CustomerID, and changing CustomerID
                ' does not clear this reference. Callers that need the two to agree must set both
                ' themselves.
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises change events for CustomerID, MailFrom and Customer alike; the navigation
        ''' reference gets no special handling.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for EmailTemplate in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("EmailTemplates"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"CustomerID", "TemplateID"})>  _
    Public Class EmailTemplate
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keyed by CustomerID plus TemplateID, so a TemplateID only has to be unique within one
        ''' customer: (1, 10) and (2, 10) are separate templates.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CustomerID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TemplateID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Description As String
        
        ''' <summary>
        ''' Template body text. Like Description, the factory leaves it Nothing, and this class
        ''' applies no length or format check.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Content As String
        
        '''<summary>
        '''Create a new EmailTemplate object.
        '''</summary>
        '''<param name="customerID">Initial value of CustomerID.</param>
        '''<param name="templateID">Initial value of TemplateID.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateEmailTemplate(ByVal customerID As Integer, ByVal templateID As Integer) As EmailTemplate
            ' Fills only the two key parts. A template made with CreateEmailTemplate(4, 2) has no
            ' description or content until both setters are called.
            Dim result As EmailTemplate = New EmailTemplate()
            result.CustomerID = customerID
            result.TemplateID = templateID
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CustomerID() As Integer
            Get
                Return Me._CustomerID
            End Get
            Set
                Me._CustomerID = value
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TemplateID() As Integer
            Get
                Return Me._TemplateID
            End Get
            Set
                ' Second key component; reassigning it changes the template's identity within the
                ' EmailTemplates set.
                Me._TemplateID = value
                Me.OnPropertyChanged("TemplateID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Description() As String
            Get
                Return Me._Description
            End Get
            Set
                Me._Description = value
                Me.OnPropertyChanged("Description")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Content() As String
            Get
                Return Me._Content
            End Get
            Set
                ' The whole body is replaced on each assignment, and the event fires even when the
                ' text is unchanged.
                Me._Content = value
                Me.OnPropertyChanged("Content")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers on an EmailTemplate receive one of the names CustomerID, TemplateID,
        ''' Description or Content.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''There are no comments for WebCategory in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("WebCategories"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute(New String() {"WebID", "WebCategoryID"})>  _
    Public Class WebCategory
        Implements Global.System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Composite key of WebID and WebCategoryID, so category numbers are scoped to one WebID
        ''' value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WebID As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WebCategoryID As Integer
        
        ''' <summary>
        ''' The only Nullable member in these classes. Nothing means no parent value, which is
        ''' distinct from 0, an ordinary Integer value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ParentID As Global.System.Nullable(Of Integer)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _WebCategoryDescription As String
        
        ''' <summary>
        ''' NestedLevel and SortOrder are plain Integers, so both read 0 unless they are set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _NestedLevel As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SortOrder As Integer
        
        '''<summary>
        '''Create a new WebCategory object.
        '''</summary>
        '''<param name="webID">Initial value of WebID.</param>
        '''<param name="webCategoryID">Initial value of WebCategoryID.</param>
        '''<param name="nestedLevel">Initial value of NestedLevel.</param>
        '''<param name="sortOrder">Initial value of SortOrder.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateWebCategory(ByVal webID As Integer, ByVal webCategoryID As Integer, ByVal nestedLevel As Integer, ByVal sortOrder As Integer) As WebCategory
            ' Fills the two keys, then NestedLevel and SortOrder. For example,
            ' CreateWebCategory(1, 5, 2, 30) yields WebID 1, category 5, level 2 and order 30,
            ' with ParentID Nothing and no description.
            Dim result As WebCategory = New WebCategory()
            result.WebID = webID
            result.WebCategoryID = webCategoryID
            result.NestedLevel = nestedLevel
            result.SortOrder = sortOrder
            Return result
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WebID() As Integer
            Get
                Return Me._WebID
            End Get
            Set
                Me._WebID = value
                Me.OnPropertyChanged("WebID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WebCategoryID() As Integer
            Get
                Return Me._WebCategoryID
            End Get
            Set
                Me._WebCategoryID = value
                Me.OnPropertyChanged("WebCategoryID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ParentID() As Global.System.Nullable(Of Integer)
            Get
                Return Me._ParentID
            End Get
            Set
                ' Assigning Nothing clears the parent and still raises PropertyChanged for
                ' ParentID. Nothing here checks that a non-Nothing ParentID names an existing
                ' category or agrees with NestedLevel.
                Me._ParentID = value
                Me.OnPropertyChanged("ParentID")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property WebCategoryDescription() As String
            Get
                Return Me._WebCategoryDescription
            End Get
            Set
                Me._WebCategoryDescription = value
                Me.OnPropertyChanged("WebCategoryDescription")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property NestedLevel() As Integer
            Get
                Return Me._NestedLevel
            End Get
            Set
                ' Any Integer is accepted, including negatives; no range is enforced in this
                ' class.
                Me._NestedLevel = value
                Me.OnPropertyChanged("NestedLevel")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Return Me._SortOrder
            End Get
            Set
                ' SortOrder is stored as given; ties between categories are not detected here.
                Me._SortOrder = value
                Me.OnPropertyChanged("SortOrder")
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers on a WebCategory receive one of the names WebID, WebCategoryID, ParentID,
        ''' WebCategoryDescription, NestedLevel or SortOrder, each exactly as the setters pass it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class
    
End Namespace
