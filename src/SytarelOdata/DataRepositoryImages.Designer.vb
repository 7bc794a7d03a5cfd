Namespace SytarelOdata

    <Global.System.Data.Services.Common.EntitySetAttribute("ImageFiles"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("Path", "FileName")>  _
    Public Class ImageFile
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        '''<summary>
        '''Create a new ImageFile object.
        '''</summary>
        '''<param name="path">Initial value of the Path property.</param>
        '''<param name="fileName">Initial value of the FileName property.</param>
        '''<param name="createdDate">Initial value of the CreatedDate property.</param>
        '''<param name="size">Initial value of the Size property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateImageFile(ByVal path As String, ByVal fileName As String, ByVal createdDate As Date, ByVal size As Integer) As ImageFile
            Dim imageFile As ImageFile = New ImageFile()
            imageFile.Path = path
            imageFile.FileName = fileName
            imageFile.CreatedDate = createdDate
            imageFile.Size = size
            Return imageFile
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Path() As String
            Get
                Return Me._Path
            End Get
            Set
                Me._Path = value
                Me.OnPropertyChanged("Path")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Path As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FileName() As String
            Get
                Return Me._FileName
            End Get
            Set
                Me._FileName = value
                Me.OnPropertyChanged("FileName")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FileName As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Url() As String
            Get
                Return Me._Url
            End Get
            Set
                Me._Url = value
                Me.OnPropertyChanged("Url")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Url As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CreatedDate() As Date
            Get
                Return Me._CreatedDate
            End Get
            Set
                Me._CreatedDate = value
                Me.OnPropertyChanged("CreatedDate")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CreatedDate As Date

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Size() As Integer
            Get
                Return Me._Size
            End Get
            Set
                Me._Size = value
                Me.OnPropertyChanged("Size")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Size As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    <Global.System.Data.Services.Common.EntitySetAttribute("CalendarItems"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CalendarID", "CalendarItemID")>  _
    Public Class CalendarItem
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        '''<summary>
        '''Create a new CalendarItem object.
        '''</summary>
        '''<param name="calendarID">Initial value of the CalendarID property.</param>
        '''<param name="calendarItemID">Initial value of the CalendarItemID property.</param>
        '''<param name="calendarItemTypeID">Initial value of the CalendarItemTypeID property.</param>
        '''<param name="calendarItemStatusTypeID">Initial value of the CalendarItemStatusTypeID property.</param>
        '''<param name="calendarItemPriorityTypeID">Initial value of the CalendarItemPriorityTypeID property.</param>
        '''<param name="startDate">Initial value of the StartDate property.</param>
        '''<param name="endDate">Initial value of the EndDate property.</param>
        '''<param name="timeZone">Initial value of the TimeZone property.</param>
        '''<param name="contactPhoneType">Initial value of the ContactPhoneType property.</param>
        '''<param name="hasReminder">Initial value of the HasReminder property.</param>
        '''<param name="isShared">Initial value of the IsShared property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendarItem(ByVal calendarID As Integer, ByVal calendarItemID As Integer, ByVal calendarItemTypeID As Integer, ByVal calendarItemStatusTypeID As Integer, ByVal calendarItemPriorityTypeID As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal timeZone As Integer, ByVal contactPhoneType As Integer, ByVal hasReminder As Boolean, ByVal isShared As Boolean) As CalendarItem
            Dim calendarItem As CalendarItem = New CalendarItem()
            calendarItem.CalendarID = calendarID
            calendarItem.CalendarItemID = calendarItemID
            calendarItem.CalendarItemTypeID = calendarItemTypeID
            calendarItem.CalendarItemStatusTypeID = calendarItemStatusTypeID
            calendarItem.CalendarItemPriorityTypeID = calendarItemPriorityTypeID
            calendarItem.StartDate = startDate
            calendarItem.EndDate = endDate
            calendarItem.TimeZone = timeZone
            calendarItem.ContactPhoneType = contactPhoneType
            calendarItem.HasReminder = hasReminder
            calendarItem.IsShared = isShared
            Return calendarItem
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarID() As Integer
            Get
                Return Me._CalendarID
            End Get
            Set
                Me._CalendarID = value
                Me.OnPropertyChanged("CalendarID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemID() As Integer
            Get
                Return Me._CalendarItemID
            End Get
            Set
                Me._CalendarItemID = value
                Me.OnPropertyChanged("CalendarItemID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property UserID() As Global.System.Nullable(Of Integer)
            Get
                Return Me._UserID
            End Get
            Set
                Me._UserID = value
                Me.OnPropertyChanged("UserID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _UserID As Global.System.Nullable(Of Integer)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemTypeID() As Integer
            Get
                Return Me._CalendarItemTypeID
            End Get
            Set
                Me._CalendarItemTypeID = value
                Me.OnPropertyChanged("CalendarItemTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemTypeID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemStatusTypeID() As Integer
            Get
                Return Me._CalendarItemStatusTypeID
            End Get
            Set
                Me._CalendarItemStatusTypeID = value
                Me.OnPropertyChanged("CalendarItemStatusTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemStatusTypeID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarItemPriorityTypeID() As Integer
            Get
                Return Me._CalendarItemPriorityTypeID
            End Get
            Set
                Me._CalendarItemPriorityTypeID = value
                Me.OnPropertyChanged("CalendarItemPriorityTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarItemPriorityTypeID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Subject() As String
            Get
                Return Me._Subject
            End Get
            Set
                Me._Subject = value
                Me.OnPropertyChanged("Subject")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Subject As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return Me._StartDate
            End Get
            Set
                Me._StartDate = value
                Me.OnPropertyChanged("StartDate")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _StartDate As Date

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return Me._EndDate
            End Get
            Set
                Me._EndDate = value
                Me.OnPropertyChanged("EndDate")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EndDate As Date

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Location() As String
            Get
                Return Me._Location
            End Get
            Set
                Me._Location = value
                Me.OnPropertyChanged("Location")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Location As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Notes() As String
            Get
                Return Me._Notes
            End Get
            Set
                Me._Notes = value
                Me.OnPropertyChanged("Notes")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Notes As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TimeZone() As Integer
            Get
                Return Me._TimeZone
            End Get
            Set
                Me._TimeZone = value
                Me.OnPropertyChanged("TimeZone")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TimeZone As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Address1() As String
            Get
                Return Me._Address1
            End Get
            Set
                Me._Address1 = value
                Me.OnPropertyChanged("Address1")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Address1 As String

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
        Private _Address2 As String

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
        Private _City As String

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
        Private _State As String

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
        Private _Country As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property PostalCode() As String
            Get
                Return Me._PostalCode
            End Get
            Set
                Me._PostalCode = value
                Me.OnPropertyChanged("PostalCode")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _PostalCode As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ContactInfo() As String
            Get
                Return Me._ContactInfo
            End Get
            Set
                Me._ContactInfo = value
                Me.OnPropertyChanged("ContactInfo")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ContactInfo As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ContactPhone() As String
            Get
                Return Me._ContactPhone
            End Get
            Set
                Me._ContactPhone = value
                Me.OnPropertyChanged("ContactPhone")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ContactPhone As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ContactPhoneType() As Integer
            Get
                Return Me._ContactPhoneType
            End Get
            Set
                Me._ContactPhoneType = value
                Me.OnPropertyChanged("ContactPhoneType")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ContactPhoneType As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ContactEmail() As String
            Get
                Return Me._ContactEmail
            End Get
            Set
                Me._ContactEmail = value
                Me.OnPropertyChanged("ContactEmail")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ContactEmail As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EventHost() As String
            Get
                Return Me._EventHost
            End Get
            Set
                Me._EventHost = value
                Me.OnPropertyChanged("EventHost")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EventHost As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property SpecialGuests() As String
            Get
                Return Me._SpecialGuests
            End Get
            Set
                Me._SpecialGuests = value
                Me.OnPropertyChanged("SpecialGuests")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _SpecialGuests As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EventFlyer() As String
            Get
                Return Me._EventFlyer
            End Get
            Set
                Me._EventFlyer = value
                Me.OnPropertyChanged("EventFlyer")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EventFlyer As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EventCostInfo() As String
            Get
                Return Me._EventCostInfo
            End Get
            Set
                Me._EventCostInfo = value
                Me.OnPropertyChanged("EventCostInfo")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EventCostInfo As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EventConferenceCallOrWebinar() As String
            Get
                Return Me._EventConferenceCallOrWebinar
            End Get
            Set
                Me._EventConferenceCallOrWebinar = value
                Me.OnPropertyChanged("EventConferenceCallOrWebinar")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EventConferenceCallOrWebinar As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EventRegistrationInfo() As String
            Get
                Return Me._EventRegistrationInfo
            End Get
            Set
                Me._EventRegistrationInfo = value
                Me.OnPropertyChanged("EventRegistrationInfo")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EventRegistrationInfo As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property EventTags() As String
            Get
                Return Me._EventTags
            End Get
            Set
                Me._EventTags = value
                Me.OnPropertyChanged("EventTags")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _EventTags As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property HasReminder() As Boolean
            Get
                Return Me._HasReminder
            End Get
            Set
                Me._HasReminder = value
                Me.OnPropertyChanged("HasReminder")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _HasReminder As Boolean

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property IsShared() As Boolean
            Get
                Return Me._IsShared
            End Get
            Set
                Me._IsShared = value
                Me.OnPropertyChanged("IsShared")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _IsShared As Boolean

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    <Global.System.Data.Services.Common.EntitySetAttribute("CalendarTypes"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CalendarTypeID")>  _
    Public Class CalendarType
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        '''<summary>
        '''Create a new CalendarType object.
        '''</summary>
        '''<param name="calendarTypeID">Initial value of the CalendarTypeID property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendarType(ByVal calendarTypeID As Integer) As CalendarType
            Dim calendarType As CalendarType = New CalendarType()
            calendarType.CalendarTypeID = calendarTypeID
            Return calendarType
        End Function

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
        Private _CalendarTypeID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarTypeDescription() As String
            Get
                Return Me._CalendarTypeDescription
            End Get
            Set
                Me._CalendarTypeDescription = value
                Me.OnPropertyChanged("CalendarTypeDescription")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarTypeDescription As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

    <Global.System.Data.Services.Common.EntitySetAttribute("CalendarViewTypes"),  _
     Global.System.Data.Services.Common.DataServiceKeyAttribute("CalendarViewTypeID")>  _
    Public Class CalendarViewType
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        '''<summary>
        '''Create a new CalendarViewType object.
        '''</summary>
        '''<param name="calendarViewTypeID">Initial value of the CalendarViewTypeID property.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateCalendarViewType(ByVal calendarViewTypeID As Integer) As CalendarViewType
            Dim calendarViewType As CalendarViewType = New CalendarViewType()
            calendarViewType.CalendarViewTypeID = calendarViewTypeID
            Return calendarViewType
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarViewTypeID() As Integer
            Get
                Return Me._CalendarViewTypeID
            End Get
            Set
                Me._CalendarViewTypeID = value
                Me.OnPropertyChanged("CalendarViewTypeID")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarViewTypeID As Integer

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CalendarViewTypeDescription() As String
            Get
                Return Me._CalendarViewTypeDescription
            End Get
            Set
                Me._CalendarViewTypeDescription = value
                Me.OnPropertyChanged("CalendarViewTypeDescription")
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CalendarViewTypeDescription As String

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
    End Class

End Namespace
