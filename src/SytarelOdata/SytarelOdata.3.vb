Option Explicit On 
Option Strict On

Namespace SytarelOdata

    ''' <summary>
    ''' There are no comments for Guest in the schema.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("Guests")> _
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("GuestID")> _
    Public Class Guest
        Implements System.ComponentModel.INotifyPropertyChanged

        #Region "Primitive Properties"

        ''' <summary>
        ''' There are no comments for Property GuestID in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property GuestID() As Integer
            Get
                Return Me._GuestID
            End Get
            Set(ByVal value As Integer)
                Me._GuestID = value
                ' GuestID is the key named in DataServiceKeyAttribute on this class, so it is the
                ' value the data service client uses to tell one Guest from another. The setter
                ' does not guard against changing it after the object is in use.
                Me.OnPropertyChanged("GuestID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _GuestID As Integer

        ''' <summary>
        ''' There are no comments for Property CustomerID in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CustomerID() As System.Nullable(Of Integer)
            Get
                Return Me._CustomerID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me._CustomerID = value
                ' Nullable, so Nothing means the guest has no linked customer. That differs from
                ' HostID, which always holds a number.
                Me.OnPropertyChanged("CustomerID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CustomerID As System.Nullable(Of Integer)

        ''' <summary>
        ''' There are no comments for Property HostID in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property HostID() As Integer
            Get
                Return Me._HostID
            End Get
            Set(ByVal value As Integer)
                Me._HostID = value
                ' HostID is a plain Integer with no Nothing state. A Guest built with New rather
                ' than CreateGuest holds 0 here until it is set.
                Me.OnPropertyChanged("HostID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _HostID As Integer

        ''' <summary>
        ''' There are no comments for Property FirstName in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property FirstName() As String
            Get
                Return Me._FirstName
            End Get
            Set(ByVal value As String)
                ' String setters in this class do no trimming, length checks or format checks.
                ' Nothing and the empty string are both stored and reported as given.
                Me._FirstName = value
                Me.OnPropertyChanged("FirstName")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _FirstName As String

        ''' <summary>
        ''' There are no comments for Property MiddleName in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property MiddleName() As String
            Get
                Return Me._MiddleName
            End Get
            Set(ByVal value As String)
                Me._MiddleName = value
                Me.OnPropertyChanged("MiddleName")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _MiddleName As String

        ''' <summary>
        ''' There are no comments for Property LastName in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property LastName() As String
            Get
                Return Me._LastName
            End Get
            Set(ByVal value As String)
                Me._LastName = value
                Me.OnPropertyChanged("LastName")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _LastName As String

        ''' <summary>
        ''' There are no comments for Property NameSuffix in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property NameSuffix() As String
            Get
                Return Me._NameSuffix
            End Get
            Set(ByVal value As String)
                Me._NameSuffix = value
                Me.OnPropertyChanged("NameSuffix")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _NameSuffix As String

        ''' <summary>
        ''' There are no comments for Property Company in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Company() As String
            Get
                Return Me._Company
            End Get
            Set(ByVal value As String)
                Me._Company = value
                Me.OnPropertyChanged("Company")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Company As String

        ''' <summary>
        ''' There are no comments for Property Gender in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Gender() As String
            Get
                Return Me._Gender
            End Get
            Set(ByVal value As String)
                Me._Gender = value
                Me.OnPropertyChanged("Gender")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Gender As String

        ''' <summary>
        ''' There are no comments for Property GuestStatusID in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property GuestStatusID() As Integer
            Get
                Return Me._GuestStatusID
            End Get
            Set(ByVal value As Integer)
                Me._GuestStatusID = value
                ' Not nullable, so every Guest carries some status number; 0 when built with New
                ' and never set. The setter does not check that a GuestStatus with this ID exists.
                Me.OnPropertyChanged("GuestStatusID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _GuestStatusID As Integer

        ''' <summary>
        ''' There are no comments for Property LanguageID in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property LanguageID() As System.Nullable(Of Integer)
            Get
                Return Me._LanguageID
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me._LanguageID = value
                ' Nothing means no language is recorded. The value is not checked against any
                ' Language object.
                Me.OnPropertyChanged("LanguageID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _LanguageID As System.Nullable(Of Integer)

        ''' <summary>
        ''' There are no comments for Property Address1 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Address1() As String
            Get
                Return Me._Address1
            End Get
            Set(ByVal value As String)
                Me._Address1 = value
                Me.OnPropertyChanged("Address1")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Address1 As String

        ''' <summary>
        ''' There are no comments for Property Address2 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Address2() As String
            Get
                Return Me._Address2
            End Get
            Set(ByVal value As String)
                Me._Address2 = value
                Me.OnPropertyChanged("Address2")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Address2 As String

        ''' <summary>
        ''' There are no comments for Property Address3 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Address3() As String
            Get
                Return Me._Address3
            End Get
            Set(ByVal value As String)
                Me._Address3 = value
                Me.OnPropertyChanged("Address3")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Address3 As String

        ''' <summary>
        ''' There are no comments for Property City in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property City() As String
            Get
                Return Me._City
            End Get
            Set(ByVal value As String)
                Me._City = value
                Me.OnPropertyChanged("City")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _City As String

        ''' <summary>
        ''' There are no comments for Property County in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property County() As String
            Get
                Return Me._County
            End Get
            Set(ByVal value As String)
                Me._County = value
                Me.OnPropertyChanged("County")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _County As String

        ''' <summary>
        ''' There are no comments for Property State in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property State() As String
            Get
                Return Me._State
            End Get
            Set(ByVal value As String)
                Me._State = value
                Me.OnPropertyChanged("State")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _State As String

        ''' <summary>
        ''' There are no comments for Property Zip in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Zip() As String
            Get
                Return Me._Zip
            End Get
            Set(ByVal value As String)
                Me._Zip = value
                Me.OnPropertyChanged("Zip")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Zip As String

        ''' <summary>
        ''' There are no comments for Property Country in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Country() As String
            Get
                Return Me._Country
            End Get
            Set(ByVal value As String)
                Me._Country = value
                Me.OnPropertyChanged("Country")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Country As String

        ''' <summary>
        ''' There are no comments for Property Phone in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Phone() As String
            Get
                Return Me._Phone
            End Get
            Set(ByVal value As String)
                Me._Phone = value
                Me.OnPropertyChanged("Phone")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Phone As String

        ''' <summary>
        ''' There are no comments for Property Phone2 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Phone2() As String
            Get
                Return Me._Phone2
            End Get
            Set(ByVal value As String)
                Me._Phone2 = value
                Me.OnPropertyChanged("Phone2")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Phone2 As String

        ''' <summary>
        ''' There are no comments for Property MobilePhone in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property MobilePhone() As String
            Get
                Return Me._MobilePhone
            End Get
            Set(ByVal value As String)
                Me._MobilePhone = value
                Me.OnPropertyChanged("MobilePhone")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _MobilePhone As String

        ''' <summary>
        ''' There are no comments for Property Email in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set(ByVal value As String)
                ' Stored exactly as assigned; no format check is made here.
                Me._Email = value
                Me.OnPropertyChanged("Email")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Email As String

        ''' <summary>
        ''' There are no comments for Property Field1 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field1() As String
            Get
                Return Me._Field1
            End Get
            Set(ByVal value As String)
                ' Field1 through Field15 are free-form strings with identical behaviour. Nothing
                ' means unset, and no value is validated on the client.
                Me._Field1 = value
                Me.OnPropertyChanged("Field1")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field1 As String

        ''' <summary>
        ''' There are no comments for Property Field2 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field2() As String
            Get
                Return Me._Field2
            End Get
            Set(ByVal value As String)
                Me._Field2 = value
                Me.OnPropertyChanged("Field2")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field2 As String

        ''' <summary>
        ''' There are no comments for Property Field3 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field3() As String
            Get
                Return Me._Field3
            End Get
            Set(ByVal value As String)
                Me._Field3 = value
                Me.OnPropertyChanged("Field3")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field3 As String

        ''' <summary>
        ''' There are no comments for Property Field4 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field4() As String
            Get
                Return Me._Field4
            End Get
            Set(ByVal value As String)
                Me._Field4 = value
                Me.OnPropertyChanged("Field4")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field4 As String

        ''' <summary>
        ''' There are no comments for Property Field5 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field5() As String
            Get
                Return Me._Field5
            End Get
            Set(ByVal value As String)
                Me._Field5 = value
                Me.OnPropertyChanged("Field5")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field5 As String

        ''' <summary>
        ''' There are no comments for Property Field6 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field6() As String
            Get
                Return Me._Field6
            End Get
            Set(ByVal value As String)
                Me._Field6 = value
                Me.OnPropertyChanged("Field6")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field6 As String

        ''' <summary>
        ''' There are no comments for Property Field7 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field7() As String
            Get
                Return Me._Field7
            End Get
            Set(ByVal value As String)
                Me._Field7 = value
                Me.OnPropertyChanged("Field7")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field7 As String

        ''' <summary>
        ''' There are no comments for Property Field8 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field8() As String
            Get
                Return Me._Field8
            End Get
            Set(ByVal value As String)
                Me._Field8 = value
                Me.OnPropertyChanged("Field8")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field8 As String

        ''' <summary>
        ''' There are no comments for Property Field9 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field9() As String
            Get
                Return Me._Field9
            End Get
            Set(ByVal value As String)
                Me._Field9 = value
                Me.OnPropertyChanged("Field9")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field9 As String

        ''' <summary>
        ''' There are no comments for Property Field10 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field10() As String
            Get
                Return Me._Field10
            End Get
            Set(ByVal value As String)
                Me._Field10 = value
                Me.OnPropertyChanged("Field10")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field10 As String

        ''' <summary>
        ''' There are no comments for Property Field11 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field11() As String
            Get
                Return Me._Field11
            End Get
            Set(ByVal value As String)
                Me._Field11 = value
                Me.OnPropertyChanged("Field11")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field11 As String

        ''' <summary>
        ''' There are no comments for Property Field12 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field12() As String
            Get
                Return Me._Field12
            End Get
            Set(ByVal value As String)
                Me._Field12 = value
                Me.OnPropertyChanged("Field12")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field12 As String

        ''' <summary>
        ''' There are no comments for Property Field13 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field13() As String
            Get
                Return Me._Field13
            End Get
            Set(ByVal value As String)
                Me._Field13 = value
                Me.OnPropertyChanged("Field13")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field13 As String

        ''' <summary>
        ''' There are no comments for Property Field14 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field14() As String
            Get
                Return Me._Field14
            End Get
            Set(ByVal value As String)
                Me._Field14 = value
                Me.OnPropertyChanged("Field14")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field14 As String

        ''' <summary>
        ''' There are no comments for Property Field15 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Field15() As String
            Get
                Return Me._Field15
            End Get
            Set(ByVal value As String)
                Me._Field15 = value
                Me.OnPropertyChanged("Field15")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Field15 As String

        ''' <summary>
        ''' There are no comments for Property Date1 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Date1() As System.Nullable(Of Date)
            Get
                Return Me._Date1
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Date1 through Date5 are nullable, so Nothing means unset. This is unlike
                ' CreatedDate and ModifiedDate, which always hold a value.
                Me._Date1 = value
                Me.OnPropertyChanged("Date1")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Date1 As System.Nullable(Of Date)

        ''' <summary>
        ''' There are no comments for Property Date2 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Date2() As System.Nullable(Of Date)
            Get
                Return Me._Date2
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me._Date2 = value
                Me.OnPropertyChanged("Date2")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Date2 As System.Nullable(Of Date)

        ''' <summary>
        ''' There are no comments for Property Date3 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Date3() As System.Nullable(Of Date)
            Get
                Return Me._Date3
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me._Date3 = value
                Me.OnPropertyChanged("Date3")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Date3 As System.Nullable(Of Date)

        ''' <summary>
        ''' There are no comments for Property Date4 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Date4() As System.Nullable(Of Date)
            Get
                Return Me._Date4
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me._Date4 = value
                Me.OnPropertyChanged("Date4")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Date4 As System.Nullable(Of Date)

        ''' <summary>
        ''' There are no comments for Property Date5 in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Date5() As System.Nullable(Of Date)
            Get
                Return Me._Date5
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me._Date5 = value
                Me.OnPropertyChanged("Date5")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Date5 As System.Nullable(Of Date)

        ''' <summary>
        ''' There are no comments for Property Notes in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Notes() As String
            Get
                Return Me._Notes
            End Get
            Set(ByVal value As String)
                Me._Notes = value
                Me.OnPropertyChanged("Notes")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Notes As String

        ''' <summary>
        ''' There are no comments for Property CreatedDate in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CreatedDate() As Date
            Get
                Return Me._CreatedDate
            End Get
            Set(ByVal value As Date)
                ' Non-nullable. If it is never assigned, it keeps the default Date value and that
                ' is what the object carries.
                Me._CreatedDate = value
                Me.OnPropertyChanged("CreatedDate")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CreatedDate As Date

        ''' <summary>
        ''' There are no comments for Property CreatedBy in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property CreatedBy() As String
            Get
                Return Me._CreatedBy
            End Get
            Set(ByVal value As String)
                ' Plain string with no check. Nothing is stored if assigned.
                Me._CreatedBy = value
                Me.OnPropertyChanged("CreatedBy")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _CreatedBy As String

        ''' <summary>
        ''' There are no comments for Property ModifiedDate in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ModifiedDate() As Date
            Get
                Return Me._ModifiedDate
            End Get
            Set(ByVal value As Date)
                ' Not updated automatically when other properties change; only an explicit
                ' assignment moves it.
                Me._ModifiedDate = value
                Me.OnPropertyChanged("ModifiedDate")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ModifiedDate As Date

        ''' <summary>
        ''' There are no comments for Property ModifiedBy in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property ModifiedBy() As String
            Get
                Return Me._ModifiedBy
            End Get
            Set(ByVal value As String)
                Me._ModifiedBy = value
                Me.OnPropertyChanged("ModifiedBy")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _ModifiedBy As String

        #End Region
        #Region "Navigation Properties"

        ''' <summary>
        ''' There are no comments for Customer in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Customer() As Customer
            Get
                ' Navigation getters only return the stored reference; they never fetch from the
                ' service. Customer stays Nothing until it is loaded by the caller's query or set
                ' by code.
                Return Me._Customer
            End Get
            Set(ByVal value As Customer)
                ' Setting Customer does not change CustomerID, and setting CustomerID does not
                ' change Customer. Callers that need both to agree must set both.
                Me._Customer = value
                Me.OnPropertyChanged("Customer")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Customer As Customer

        ''' <summary>
        ''' There are no comments for Host in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Host() As Customer
            Get
                Return Me._Host
            End Get
            Set(ByVal value As Customer)
                ' Host has the same type as Customer and may refer to the same object. It is not
                ' tied to HostID in this code, so assigning one leaves the other untouched.
                Me._Host = value
                Me.OnPropertyChanged("Host")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Host As Customer

        ''' <summary>
        ''' There are no comments for Language in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Language() As Language
            Get
                Return Me._Language
            End Get
            Set(ByVal value As Language)
                ' Independent of LanguageID; neither setter updates the other.
                Me._Language = value
                Me.OnPropertyChanged("Language")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Language As Language

        ''' <summary>
        ''' There are no comments for GuestStatus in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property GuestStatus() As GuestStatus
            Get
                Return Me._GuestStatus
            End Get
            Set(ByVal value As GuestStatus)
                ' Independent of GuestStatusID; assigning a GuestStatus object does not copy its
                ' GuestStatusID into this Guest.
                Me._GuestStatus = value
                Me.OnPropertyChanged("GuestStatus")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _GuestStatus As GuestStatus

        ''' <summary>
        ''' There are no comments for SocialNetworks in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property SocialNetworks() As Global.System.Data.Services.Client.DataServiceCollection(Of GuestSocialNetwork)
            Get
                Return Me._SocialNetworks
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of GuestSocialNetwork))
                ' Replacing the collection swaps the whole reference and reports one change for
                ' "SocialNetworks". Individual adds and removes inside the collection do not pass
                ' through this setter. Nothing is accepted here, after which readers get Nothing
                ' back.
                Me._SocialNetworks = value
                Me.OnPropertyChanged("SocialNetworks")
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty collection with no context and TrackingMode.None, so the getter never
        ''' returns Nothing on a new Guest. Items added to this default collection are not
        ''' registered with any data service context by the collection itself.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _SocialNetworks As Global.System.Data.Services.Client.DataServiceCollection(Of GuestSocialNetwork) = New Global.System.Data.Services.Client.DataServiceCollection(Of GuestSocialNetwork)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)

        ''' <summary>
        ''' There are no comments for Parties in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property Parties() As Global.System.Data.Services.Client.DataServiceCollection(Of Party)
            Get
                Return Me._Parties
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of Party))
                ' Same rules as SocialNetworks: a whole-collection swap raises a single
                ' notification, and Nothing is stored as given.
                Me._Parties = value
                Me.OnPropertyChanged("Parties")
            End Set
        End Property
        ''' <summary>
        ''' Same setup as SocialNetworks: empty, no context, no tracking. A new Guest always has a
        ''' non-Nothing Parties collection until a caller assigns something else.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _Parties As Global.System.Data.Services.Client.DataServiceCollection(Of Party) = New Global.System.Data.Services.Client.DataServiceCollection(Of Party)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)

        #End Region
        ''' <summary>
        ''' Create a new Guest object.
        ''' </summary>
        ''' <param name="guestID">Initial value of the GuestID property.</param>
        ''' <param name="hostID">Initial value of the HostID property.</param>
        ''' <param name="guestStatusID">Initial value of the GuestStatusID property.</param>
        ''' <param name="createdDate">Initial value of the CreatedDate property.</param>
        ''' <param name="modifiedDate">Initial value of the ModifiedDate property.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateGuest(ByVal guestID As Integer, ByVal hostID As Integer, ByVal guestStatusID As Integer, ByVal createdDate As Date, ByVal modifiedDate As Date) As Guest
            ' Only the properties with no Nothing state are taken here: the key, the two required
            ' links and the two audit dates. Every other property keeps its default: Nothing for
            ' strings and nullable values, and empty untracked collections for SocialNetworks and
            ' Parties.
            Dim newGuest As New Guest()
            ' These assignments go through the setters and so raise PropertyChanged, but a freshly
            ' created object has no listeners yet, so nothing observes them.
            newGuest.GuestID = guestID
            newGuest.HostID = hostID
            newGuest.GuestStatusID = guestStatusID
            ' The caller supplies both dates. Nothing in this class stamps them later or keeps
            ' them in step with other edits.
            newGuest.CreatedDate = createdDate
            newGuest.ModifiedDate = modifiedDate
            Return newGuest
        End Function

        #Region "INotifyPropertyChanged"

        ''' <summary>
        ''' Occurs when a property value changes.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the PropertyChanged event.
        ''' </summary>
        ''' <param name="property">Property name.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Every setter in this class funnels through here, so this is the single point where
            ' change tracking learns about edits. The event is raised on every assignment, even
            ' when the new value equals the old one, so listeners must tolerate repeated
            ' notifications for an unchanged value. RaiseEvent with no handlers attached does
            ' nothing, so objects that are not bound anywhere pay no cost. The name passed in must
            ' match the property name exactly; a mismatched string reports a change to a property
            ' that does not exist, and the real edit goes unseen by binding and tracking.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

        #End Region

    End Class

    ''' <summary>
    ''' There are no comments for GuestStatus in the schema.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("GuestStatuses")> _
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("GuestStatusID")> _
    Public Class GuestStatus
        Implements System.ComponentModel.INotifyPropertyChanged

        #Region "Primitive Properties"

        ''' <summary>
        ''' There are no comments for Property GuestStatusID in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property GuestStatusID() As Integer
            Get
                Return Me._GuestStatusID
            End Get
            Set(ByVal value As Integer)
                ' GuestStatusID is the key named in DataServiceKeyAttribute for GuestStatus.
                ' Guest.GuestStatusID holds the same kind of value, but the two are not linked by
                ' code in this file.
                Me._GuestStatusID = value
                Me.OnPropertyChanged("GuestStatusID")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _GuestStatusID As Integer

        ''' <summary>
        ''' There are no comments for Property GuestStatusDescription in the schema.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Property GuestStatusDescription() As String
            Get
                Return Me._GuestStatusDescription
            End Get
            Set(ByVal value As String)
                ' The setter performs no checks, so Nothing and the empty string are both
                ' accepted.
                Me._GuestStatusDescription = value
                Me.OnPropertyChanged("GuestStatusDescription")
            End Set
        End Property
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Private _GuestStatusDescription As String

        #End Region
        ''' <summary>
        ''' Create a new GuestStatus object.
        ''' </summary>
        ''' <param name="guestStatusID">Initial value of the GuestStatusID property.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Public Shared Function CreateGuestStatus(ByVal guestStatusID As Integer) As GuestStatus
            ' Only the key is set here; GuestStatusDescription stays Nothing until assigned. As
            ' with CreateGuest, the notification raised here has no listener yet.
            Dim newGuestStatus As New GuestStatus()
            newGuestStatus.GuestStatusID = guestStatusID
            Return newGuestStatus
        End Function

        #Region "INotifyPropertyChanged"

        ''' <summary>
        ''' Occurs when a property value changes.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the PropertyChanged event.
        ''' </summary>
        ''' <param name="property">Property name.</param>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' Same contract as on Guest: raised on every assignment with no equality check. The
            ' name passed must match the property name exactly or listeners miss the change.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

        #End Region

    End Class

End Namespace
