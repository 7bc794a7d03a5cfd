' Holds the data of two kinds of service reply so that XmlSerializer can build them from XML: a
' tree node with customer details and two hundred numbered decimal volumes, and a region made of a
' code and a name. The serializer creates an object through the implicit parameterless
' constructor. It then calls the public setters as it meets matching child elements, and callers
' read the values afterwards through the getters. The objects share no state, hold no references
' to one another, and need no call order beyond being filled before they are read. No accessor
' checks, converts or derives a value, so any rule the data must follow is up to the code that
' uses these objects.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    ''' <summary>
    ''' One node of a reply from the web service. The XmlSerializer fills it by matching each child
    ''' element name to a public property name, inside the namespace set in the XmlTypeAttribute
    ''' below. If a property is renamed or that namespace changes, the matching element goes unread
    ''' without any error, and the property keeps its default value. The GeneratedCodeAttribute
    ''' marks this file as produced from the service description, so updating the service reference
    ''' rewrites it and hand edits are lost. SerializableAttribute matters only to runtime
    ''' serializers. XmlSerializer instead needs the public read/write properties and the implicit
    ''' parameterless constructor, so adding a constructor with parameters also requires declaring a
    ''' parameterless one. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory "code" makes Visual Studio open the file as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class NodeResponse
        
        ''' <summary>
        ''' The Integer, Decimal and Date fields have no matching Specified flag. An element missing
        ''' from the reply therefore leaves the value at 0 or Date.MinValue, which cannot be told
        ''' apart from a real zero using this class alone.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' NodeID and ParentID are plain integers. Nothing here checks that a node with the
        ''' parent's ID exists in the same reply, that the two IDs differ, or that following parents
        ''' ever ends. Code that walks up the tree gets no guarantee here against a missing parent
        ''' or a loop.
        ''' </summary>
        Private nodeIDField As Integer
        
        ''' <summary>
        ''' This class holds no reference to a parent object, so finding the parent means searching
        ''' the reply for the node whose NodeID equals this value. A walk upward that stops after as
        ''' many steps as there are nodes in the reply is bound to end even when the chain loops.
        ''' For a reply of 50 nodes, needing a 51st step means a loop has been hit.
        ''' </summary>
        Private parentIDField As Integer
        
        ''' <summary>
        ''' Level and Position accept any Integer, negative values included. No range, and no
        ''' ordering between nodes under the same parent, is enforced here.
        ''' </summary>
        Private levelField As Integer
        
        ''' <summary>
        ''' Sorting siblings by Position with List(Of T).Sort is unstable, so nodes with equal
        ''' Position may change places relative to the reply order. LINQ OrderBy is stable and keeps
        ''' them in reply order, so two children both at Position 3 stay in arrival order only under
        ''' OrderBy. Nothing here checks that a child's Level is one more than its parent's, so
        ''' Level and a depth counted through ParentID can disagree.
        ''' </summary>
        Private positionField As Integer
        
        ''' <summary>
        ''' CustomerType, CustomerStatus, RankID and PayRankID arrive as bare numbers. This class
        ''' holds no mapping from them to names and no check on their range.
        ''' </summary>
        Private customerTypeField As Integer
        
        ''' <summary>
        ''' The element text for an Integer field must parse as a whole number from -2147483648 to
        ''' 2147483647. Text such as 12.5 or 3000000000 does not leave the field at 0. Instead the
        ''' Deserialize call fails with an InvalidOperationException, so one bad number loses the
        ''' whole reply rather than one value.
        ''' </summary>
        Private customerStatusField As Integer
        
        ''' <summary>
        ''' RankID and PayRankID are stored separately and nothing here compares them, so the two
        ''' may hold different numbers for the same node. Code that needs a rank has to choose which
        ''' of the two properties it reads.
        ''' </summary>
        Private rankIDField As Integer
        
        Private payRankIDField As Integer
        
        ''' <summary>
        ''' A string field is Nothing when its element is absent or marked nil, and an empty string
        ''' when the element is present but empty. Callers need to handle both cases before trimming
        ''' or comparing.
        ''' </summary>
        Private firstNameField As String
        
        ''' <summary>
        ''' VB's = operator on strings treats Nothing as an empty string. So LastName = "" is True
        ''' both when the element was absent and when it was empty, while LastName Is Nothing is
        ''' True only in the first case. Concatenation with &amp; also treats Nothing as empty, so
        ''' FirstName &amp; " " &amp; LastName with a missing FirstName yields the last name with a
        ''' leading space instead of throwing.
        ''' </summary>
        Private lastNameField As String
        
        ''' <summary>
        ''' Nothing ties Company to the name fields, so a node may carry a company, a person's name,
        ''' both, or neither. Nothing here decides which of them to show.
        ''' </summary>
        Private companyField As String
        
        ''' <summary>
        ''' Email and Phone are stored exactly as received, with no format check.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' Phone is a String, so text such as 0123 keeps its leading zero and a leading plus sign
        ''' survives, where an Integer would hold 123 or fail to parse. Two Email values that differ
        ''' only in letter case compare unequal under VB's default Option Compare Binary. Matching
        ''' them needs StringComparison.OrdinalIgnoreCase or a similar comparer.
        ''' </summary>
        Private phoneField As String
        
        ''' <summary>
        ''' When the reply has no element for it, CreatedDate stays Date.MinValue (1 January of year
        ''' 1), not Nothing, because Date is a value type.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' The two hundred volume fields are matched by number: element Volume1 goes to
        ''' volume1Field, and so on up to Volume200. This class gives them no meaning. Each is a
        ''' Decimal, so values of up to 28 or 29 significant digits come through without binary
        ''' rounding. For example, 0.1 plus 0.2 sums to exactly 0.3 here, where a Double would not.
        ''' </summary>
        Private volume1Field As Decimal
        
        ''' <summary>
        ''' Each volume is a 16-byte Decimal, so the two hundred volume fields take 3,200 bytes per
        ''' node. A reply of 1,000 nodes therefore holds about 3.2 million bytes of volume data
        ''' before strings and object overhead are counted.
        ''' </summary>
        Private volume2Field As Decimal
        
        Private volume3Field As Decimal
        
        Private volume4Field As Decimal
        
        Private volume5Field As Decimal
        
        Private volume6Field As Decimal
        
        Private volume7Field As Decimal
        
        Private volume8Field As Decimal
        
        Private volume9Field As Decimal
        
        Private volume10Field As Decimal
        
        Private volume11Field As Decimal
        
        Private volume12Field As Decimal
        
        Private volume13Field As Decimal
        
        Private volume14Field As Decimal
        
        Private volume15Field As Decimal
        
        Private volume16Field As Decimal
        
        Private volume17Field As Decimal
        
        Private volume18Field As Decimal
        
        Private volume19Field As Decimal
        
        Private volume20Field As Decimal
        
        Private volume21Field As Decimal
        
        Private volume22Field As Decimal
        
        Private volume23Field As Decimal
        
        Private volume24Field As Decimal
        
        Private volume25Field As Decimal
        
        Private volume26Field As Decimal
        
        Private volume27Field As Decimal
        
        Private volume28Field As Decimal
        
        Private volume29Field As Decimal
        
        Private volume30Field As Decimal
        
        Private volume31Field As Decimal
        
        Private volume32Field As Decimal
        
        Private volume33Field As Decimal
        
        Private volume34Field As Decimal
        
        Private volume35Field As Decimal
        
        Private volume36Field As Decimal
        
        Private volume37Field As Decimal
        
        Private volume38Field As Decimal
        
        Private volume39Field As Decimal
        
        Private volume40Field As Decimal
        
        Private volume41Field As Decimal
        
        Private volume42Field As Decimal
        
        Private volume43Field As Decimal
        
        Private volume44Field As Decimal
        
        Private volume45Field As Decimal
        
        Private volume46Field As Decimal
        
        Private volume47Field As Decimal
        
        Private volume48Field As Decimal
        
        Private volume49Field As Decimal
        
        ''' <summary>
        ''' The XML text of a volume must parse as a plain decimal number. Text that does not, or a
        ''' number larger in size than about 7.9 × 10^28, makes the Deserialize call fail with an
        ''' InvalidOperationException for the whole reply. It does not leave this one volume at 0.
        ''' </summary>
        Private volume50Field As Decimal
        
        Private volume51Field As Decimal
        
        Private volume52Field As Decimal
        
        Private volume53Field As Decimal
        
        Private volume54Field As Decimal
        
        Private volume55Field As Decimal
        
        Private volume56Field As Decimal
        
        Private volume57Field As Decimal
        
        Private volume58Field As Decimal
        
        Private volume59Field As Decimal
        
        Private volume60Field As Decimal
        
        Private volume61Field As Decimal
        
        Private volume62Field As Decimal
        
        Private volume63Field As Decimal
        
        Private volume64Field As Decimal
        
        Private volume65Field As Decimal
        
        Private volume66Field As Decimal
        
        Private volume67Field As Decimal
        
        Private volume68Field As Decimal
        
        Private volume69Field As Decimal
        
        Private volume70Field As Decimal
        
        Private volume71Field As Decimal
        
        Private volume72Field As Decimal
        
        Private volume73Field As Decimal
        
        Private volume74Field As Decimal
        
        Private volume75Field As Decimal
        
        Private volume76Field As Decimal
        
        Private volume77Field As Decimal
        
        Private volume78Field As Decimal
        
        Private volume79Field As Decimal
        
        Private volume80Field As Decimal
        
        Private volume81Field As Decimal
        
        Private volume82Field As Decimal
        
        Private volume83Field As Decimal
        
        Private volume84Field As Decimal
        
        Private volume85Field As Decimal
        
        Private volume86Field As Decimal
        
        Private volume87Field As Decimal
        
        Private volume88Field As Decimal
        
        Private volume89Field As Decimal
        
        Private volume90Field As Decimal
        
        Private volume91Field As Decimal
        
        Private volume92Field As Decimal
        
        Private volume93Field As Decimal
        
        Private volume94Field As Decimal
        
        Private volume95Field As Decimal
        
        Private volume96Field As Decimal
        
        Private volume97Field As Decimal
        
        Private volume98Field As Decimal
        
        Private volume99Field As Decimal
        
        ''' <summary>
        ''' A Decimal keeps the scale of the text it was read from. An element holding 1.50 reads
        ''' and prints as 1.50, while one holding 1.5 prints as 1.5, though the two compare equal
        ''' with =. Volumes shown to users get a consistent number of decimals only through a format
        ''' string such as "N2".
        ''' </summary>
        Private volume100Field As Decimal
        
        Private volume101Field As Decimal
        
        Private volume102Field As Decimal
        
        Private volume103Field As Decimal
        
        Private volume104Field As Decimal
        
        Private volume105Field As Decimal
        
        Private volume106Field As Decimal
        
        Private volume107Field As Decimal
        
        Private volume108Field As Decimal
        
        Private volume109Field As Decimal
        
        Private volume110Field As Decimal
        
        Private volume111Field As Decimal
        
        Private volume112Field As Decimal
        
        Private volume113Field As Decimal
        
        Private volume114Field As Decimal
        
        Private volume115Field As Decimal
        
        Private volume116Field As Decimal
        
        Private volume117Field As Decimal
        
        Private volume118Field As Decimal
        
        Private volume119Field As Decimal
        
        Private volume120Field As Decimal
        
        Private volume121Field As Decimal
        
        Private volume122Field As Decimal
        
        Private volume123Field As Decimal
        
        Private volume124Field As Decimal
        
        Private volume125Field As Decimal
        
        Private volume126Field As Decimal
        
        Private volume127Field As Decimal
        
        Private volume128Field As Decimal
        
        Private volume129Field As Decimal
        
        Private volume130Field As Decimal
        
        Private volume131Field As Decimal
        
        Private volume132Field As Decimal
        
        Private volume133Field As Decimal
        
        Private volume134Field As Decimal
        
        Private volume135Field As Decimal
        
        Private volume136Field As Decimal
        
        Private volume137Field As Decimal
        
        Private volume138Field As Decimal
        
        Private volume139Field As Decimal
        
        Private volume140Field As Decimal
        
        Private volume141Field As Decimal
        
        Private volume142Field As Decimal
        
        Private volume143Field As Decimal
        
        Private volume144Field As Decimal
        
        Private volume145Field As Decimal
        
        Private volume146Field As Decimal
        
        Private volume147Field As Decimal
        
        Private volume148Field As Decimal
        
        Private volume149Field As Decimal
        
        ''' <summary>
        ''' Decimal arithmetic throws an OverflowException when a sum passes the Decimal maximum,
        ''' instead of wrapping or turning into infinity. Dividing a volume by a zero volume throws
        ''' a DivideByZeroException, where a Double would give infinity or NaN. Totals and ratios
        ''' across volumes therefore need to catch these exceptions or check their inputs first.
        ''' </summary>
        Private volume150Field As Decimal
        
        Private volume151Field As Decimal
        
        Private volume152Field As Decimal
        
        Private volume153Field As Decimal
        
        Private volume154Field As Decimal
        
        Private volume155Field As Decimal
        
        Private volume156Field As Decimal
        
        Private volume157Field As Decimal
        
        Private volume158Field As Decimal
        
        Private volume159Field As Decimal
        
        Private volume160Field As Decimal
        
        Private volume161Field As Decimal
        
        Private volume162Field As Decimal
        
        Private volume163Field As Decimal
        
        Private volume164Field As Decimal
        
        Private volume165Field As Decimal
        
        Private volume166Field As Decimal
        
        Private volume167Field As Decimal
        
        Private volume168Field As Decimal
        
        Private volume169Field As Decimal
        
        Private volume170Field As Decimal
        
        Private volume171Field As Decimal
        
        Private volume172Field As Decimal
        
        Private volume173Field As Decimal
        
        Private volume174Field As Decimal
        
        Private volume175Field As Decimal
        
        Private volume176Field As Decimal
        
        Private volume177Field As Decimal
        
        Private volume178Field As Decimal
        
        Private volume179Field As Decimal
        
        Private volume180Field As Decimal
        
        Private volume181Field As Decimal
        
        Private volume182Field As Decimal
        
        Private volume183Field As Decimal
        
        Private volume184Field As Decimal
        
        Private volume185Field As Decimal
        
        Private volume186Field As Decimal
        
        Private volume187Field As Decimal
        
        Private volume188Field As Decimal
        
        Private volume189Field As Decimal
        
        Private volume190Field As Decimal
        
        Private volume191Field As Decimal
        
        Private volume192Field As Decimal
        
        Private volume193Field As Decimal
        
        Private volume194Field As Decimal
        
        Private volume195Field As Decimal
        
        Private volume196Field As Decimal
        
        Private volume197Field As Decimal
        
        Private volume198Field As Decimal
        
        Private volume199Field As Decimal
        
        ''' <summary>
        ''' When a product needs more digits than a Decimal holds, the result is rounded rather than
        ''' rejected. For example, 0.0000000000000001 times 0.0000000000000001 is 1E-32, below the
        ''' smallest step of 1E-28, so it comes out as 0. CInt and Math.Round on a volume use
        ''' banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4. CInt also throws an
        ''' OverflowException above 2147483647.
        ''' </summary>
        Private volume200Field As Decimal
        
        ''' <summary>
        ''' Every accessor below is a plain pass-through. The getter returns the field, and the
        ''' setter stores the value unchanged, with no validation and no change notification. A form
        ''' control bound to one of these properties is therefore not refreshed when the value is
        ''' set in code.
        ''' </summary>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                ' Setters read no other field, so the order in which the serializer calls them as
                ' elements arrive does not change the resulting object.
                Me.customerIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NodeID is not checked for uniqueness, so two nodes in one reply may share it. A linear
        ''' search by NodeID then finds whichever of them comes first, and a Dictionary keyed on
        ''' NodeID throws an ArgumentException on the second Add.
        ''' </summary>
        Public Property NodeID() As Integer
            Get
                Return Me.nodeIDField
            End Get
            Set
                Me.nodeIDField = value
            End Set
        End Property
        
        Public Property ParentID() As Integer
            Get
                Return Me.parentIDField
            End Get
            Set
                Me.parentIDField = value
            End Set
        End Property
        
        Public Property Level() As Integer
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        Public Property Position() As Integer
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Turning CustomerType or CustomerStatus into an Enum with CType does not check that the
        ''' number is one of the Enum's named members. Enum.IsDefined does that check.
        ''' </summary>
        Public Property CustomerType() As Integer
            Get
                Return Me.customerTypeField
            End Get
            Set
                Me.customerTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getters and setters take no lock. If one thread writes an object while another reads it,
        ''' the reader can see a mix across properties, such as a new CustomerType beside an old
        ''' CustomerStatus.
        ''' </summary>
        Public Property CustomerStatus() As Integer
            Get
                Return Me.customerStatusField
            End Get
            Set
                Me.customerStatusField = value
            End Set
        End Property
        
        Public Property RankID() As Integer
            Get
                Return Me.rankIDField
            End Get
            Set
                Me.rankIDField = value
            End Set
        End Property
        
        Public Property PayRankID() As Integer
            Get
                Return Me.payRankIDField
            End Get
            Set
                Me.payRankIDField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                ' The setter stores the string reference it receives. Strings are immutable, so
                ' assigning a new string to the caller's variable afterwards does not alter
                ' FirstName.
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When an object is serialized back to XML, a Company of Nothing is left out, while an
        ''' empty string is written as an empty element. The difference between absent and empty
        ''' therefore survives a round trip.
        ''' </summary>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, CreatedDate = Nothing is True when the date is Date.MinValue, because Nothing for
        ''' a Date means that value, which gives a short test for a missing element. Arithmetic on
        ''' that default misleads. The span from it to today is over 700,000 days, and
        ''' CreatedDate.AddDays(-1) on it throws an ArgumentOutOfRangeException.
        ''' </summary>
        Public Property CreatedDate() As Date
            Get
                ' Comparing two CreatedDate values with < or = compares their ticks and ignores
                ' DateTimeKind. A UTC time and a local time for the same moment therefore compare
                ' as different unless one is converted first. The value also carries its time of
                ' day, so grouping by calendar day needs CreatedDate.Date.
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Removing the Set accessor from any of these properties makes XmlSerializer skip that
        ''' property, so its field would never be filled from the reply.
        ''' </summary>
        Public Property Volume1() As Decimal
            Get
                Return Me.volume1Field
            End Get
            Set
                Me.volume1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The names run from Volume1 to Volume200 with no gap, so code can reach them in a loop
        ''' through reflection, such as GetType(NodeResponse).GetProperty("Volume" &amp; i) for i
        ''' from 1 to 200. A renamed property makes GetProperty return Nothing, and the following
        ''' GetValue call then fails with a NullReferenceException.
        ''' </summary>
        Public Property Volume2() As Decimal
            Get
                Return Me.volume2Field
            End Get
            Set
                Me.volume2Field = value
            End Set
        End Property
        
        Public Property Volume3() As Decimal
            Get
                Return Me.volume3Field
            End Get
            Set
                Me.volume3Field = value
            End Set
        End Property
        
        Public Property Volume4() As Decimal
            Get
                Return Me.volume4Field
            End Get
            Set
                Me.volume4Field = value
            End Set
        End Property
        
        Public Property Volume5() As Decimal
            Get
                Return Me.volume5Field
            End Get
            Set
                Me.volume5Field = value
            End Set
        End Property
        
        Public Property Volume6() As Decimal
            Get
                Return Me.volume6Field
            End Get
            Set
                Me.volume6Field = value
            End Set
        End Property
        
        Public Property Volume7() As Decimal
            Get
                Return Me.volume7Field
            End Get
            Set
                Me.volume7Field = value
            End Set
        End Property
        
        Public Property Volume8() As Decimal
            Get
                Return Me.volume8Field
            End Get
            Set
                Me.volume8Field = value
            End Set
        End Property
        
        Public Property Volume9() As Decimal
            Get
                Return Me.volume9Field
            End Get
            Set
                Me.volume9Field = value
            End Set
        End Property
        
        Public Property Volume10() As Decimal
            Get
                Return Me.volume10Field
            End Get
            Set
                Me.volume10Field = value
            End Set
        End Property
        
        Public Property Volume11() As Decimal
            Get
                Return Me.volume11Field
            End Get
            Set
                Me.volume11Field = value
            End Set
        End Property
        
        Public Property Volume12() As Decimal
            Get
                Return Me.volume12Field
            End Get
            Set
                Me.volume12Field = value
            End Set
        End Property
        
        Public Property Volume13() As Decimal
            Get
                Return Me.volume13Field
            End Get
            Set
                Me.volume13Field = value
            End Set
        End Property
        
        Public Property Volume14() As Decimal
            Get
                Return Me.volume14Field
            End Get
            Set
                Me.volume14Field = value
            End Set
        End Property
        
        Public Property Volume15() As Decimal
            Get
                Return Me.volume15Field
            End Get
            Set
                Me.volume15Field = value
            End Set
        End Property
        
        Public Property Volume16() As Decimal
            Get
                Return Me.volume16Field
            End Get
            Set
                Me.volume16Field = value
            End Set
        End Property
        
        Public Property Volume17() As Decimal
            Get
                Return Me.volume17Field
            End Get
            Set
                Me.volume17Field = value
            End Set
        End Property
        
        Public Property Volume18() As Decimal
            Get
                Return Me.volume18Field
            End Get
            Set
                Me.volume18Field = value
            End Set
        End Property
        
        Public Property Volume19() As Decimal
            Get
                Return Me.volume19Field
            End Get
            Set
                Me.volume19Field = value
            End Set
        End Property
        
        Public Property Volume20() As Decimal
            Get
                Return Me.volume20Field
            End Get
            Set
                Me.volume20Field = value
            End Set
        End Property
        
        Public Property Volume21() As Decimal
            Get
                Return Me.volume21Field
            End Get
            Set
                Me.volume21Field = value
            End Set
        End Property
        
        Public Property Volume22() As Decimal
            Get
                Return Me.volume22Field
            End Get
            Set
                Me.volume22Field = value
            End Set
        End Property
        
        Public Property Volume23() As Decimal
            Get
                Return Me.volume23Field
            End Get
            Set
                Me.volume23Field = value
            End Set
        End Property
        
        Public Property Volume24() As Decimal
            Get
                Return Me.volume24Field
            End Get
            Set
                Me.volume24Field = value
            End Set
        End Property
        
        Public Property Volume25() As Decimal
            Get
                Return Me.volume25Field
            End Get
            Set
                Me.volume25Field = value
            End Set
        End Property
        
        Public Property Volume26() As Decimal
            Get
                Return Me.volume26Field
            End Get
            Set
                Me.volume26Field = value
            End Set
        End Property
        
        Public Property Volume27() As Decimal
            Get
                Return Me.volume27Field
            End Get
            Set
                Me.volume27Field = value
            End Set
        End Property
        
        Public Property Volume28() As Decimal
            Get
                Return Me.volume28Field
            End Get
            Set
                Me.volume28Field = value
            End Set
        End Property
        
        Public Property Volume29() As Decimal
            Get
                Return Me.volume29Field
            End Get
            Set
                Me.volume29Field = value
            End Set
        End Property
        
        Public Property Volume30() As Decimal
            Get
                Return Me.volume30Field
            End Get
            Set
                Me.volume30Field = value
            End Set
        End Property
        
        Public Property Volume31() As Decimal
            Get
                Return Me.volume31Field
            End Get
            Set
                Me.volume31Field = value
            End Set
        End Property
        
        Public Property Volume32() As Decimal
            Get
                Return Me.volume32Field
            End Get
            Set
                Me.volume32Field = value
            End Set
        End Property
        
        Public Property Volume33() As Decimal
            Get
                Return Me.volume33Field
            End Get
            Set
                Me.volume33Field = value
            End Set
        End Property
        
        Public Property Volume34() As Decimal
            Get
                Return Me.volume34Field
            End Get
            Set
                Me.volume34Field = value
            End Set
        End Property
        
        Public Property Volume35() As Decimal
            Get
                Return Me.volume35Field
            End Get
            Set
                Me.volume35Field = value
            End Set
        End Property
        
        Public Property Volume36() As Decimal
            Get
                Return Me.volume36Field
            End Get
            Set
                Me.volume36Field = value
            End Set
        End Property
        
        Public Property Volume37() As Decimal
            Get
                Return Me.volume37Field
            End Get
            Set
                Me.volume37Field = value
            End Set
        End Property
        
        Public Property Volume38() As Decimal
            Get
                Return Me.volume38Field
            End Get
            Set
                Me.volume38Field = value
            End Set
        End Property
        
        Public Property Volume39() As Decimal
            Get
                Return Me.volume39Field
            End Get
            Set
                Me.volume39Field = value
            End Set
        End Property
        
        Public Property Volume40() As Decimal
            Get
                Return Me.volume40Field
            End Get
            Set
                Me.volume40Field = value
            End Set
        End Property
        
        Public Property Volume41() As Decimal
            Get
                Return Me.volume41Field
            End Get
            Set
                Me.volume41Field = value
            End Set
        End Property
        
        Public Property Volume42() As Decimal
            Get
                Return Me.volume42Field
            End Get
            Set
                Me.volume42Field = value
            End Set
        End Property
        
        Public Property Volume43() As Decimal
            Get
                Return Me.volume43Field
            End Get
            Set
                Me.volume43Field = value
            End Set
        End Property
        
        Public Property Volume44() As Decimal
            Get
                Return Me.volume44Field
            End Get
            Set
                Me.volume44Field = value
            End Set
        End Property
        
        Public Property Volume45() As Decimal
            Get
                Return Me.volume45Field
            End Get
            Set
                Me.volume45Field = value
            End Set
        End Property
        
        Public Property Volume46() As Decimal
            Get
                Return Me.volume46Field
            End Get
            Set
                Me.volume46Field = value
            End Set
        End Property
        
        Public Property Volume47() As Decimal
            Get
                Return Me.volume47Field
            End Get
            Set
                Me.volume47Field = value
            End Set
        End Property
        
        Public Property Volume48() As Decimal
            Get
                Return Me.volume48Field
            End Get
            Set
                Me.volume48Field = value
            End Set
        End Property
        
        Public Property Volume49() As Decimal
            Get
                Return Me.volume49Field
            End Get
            Set
                Me.volume49Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal is a value type, so a getter hands back a copy. Adding to that copy in a local
        ''' variable leaves the field unchanged, and the stored volume changes only through the
        ''' setter.
        ''' </summary>
        Public Property Volume50() As Decimal
            Get
                Return Me.volume50Field
            End Get
            Set
                Me.volume50Field = value
            End Set
        End Property
        
        Public Property Volume51() As Decimal
            Get
                Return Me.volume51Field
            End Get
            Set
                Me.volume51Field = value
            End Set
        End Property
        
        Public Property Volume52() As Decimal
            Get
                Return Me.volume52Field
            End Get
            Set
                Me.volume52Field = value
            End Set
        End Property
        
        Public Property Volume53() As Decimal
            Get
                Return Me.volume53Field
            End Get
            Set
                Me.volume53Field = value
            End Set
        End Property
        
        Public Property Volume54() As Decimal
            Get
                Return Me.volume54Field
            End Get
            Set
                Me.volume54Field = value
            End Set
        End Property
        
        Public Property Volume55() As Decimal
            Get
                Return Me.volume55Field
            End Get
            Set
                Me.volume55Field = value
            End Set
        End Property
        
        Public Property Volume56() As Decimal
            Get
                Return Me.volume56Field
            End Get
            Set
                Me.volume56Field = value
            End Set
        End Property
        
        Public Property Volume57() As Decimal
            Get
                Return Me.volume57Field
            End Get
            Set
                Me.volume57Field = value
            End Set
        End Property
        
        Public Property Volume58() As Decimal
            Get
                Return Me.volume58Field
            End Get
            Set
                Me.volume58Field = value
            End Set
        End Property
        
        Public Property Volume59() As Decimal
            Get
                Return Me.volume59Field
            End Get
            Set
                Me.volume59Field = value
            End Set
        End Property
        
        Public Property Volume60() As Decimal
            Get
                Return Me.volume60Field
            End Get
            Set
                Me.volume60Field = value
            End Set
        End Property
        
        Public Property Volume61() As Decimal
            Get
                Return Me.volume61Field
            End Get
            Set
                Me.volume61Field = value
            End Set
        End Property
        
        Public Property Volume62() As Decimal
            Get
                Return Me.volume62Field
            End Get
            Set
                Me.volume62Field = value
            End Set
        End Property
        
        Public Property Volume63() As Decimal
            Get
                Return Me.volume63Field
            End Get
            Set
                Me.volume63Field = value
            End Set
        End Property
        
        Public Property Volume64() As Decimal
            Get
                Return Me.volume64Field
            End Get
            Set
                Me.volume64Field = value
            End Set
        End Property
        
        Public Property Volume65() As Decimal
            Get
                Return Me.volume65Field
            End Get
            Set
                Me.volume65Field = value
            End Set
        End Property
        
        Public Property Volume66() As Decimal
            Get
                Return Me.volume66Field
            End Get
            Set
                Me.volume66Field = value
            End Set
        End Property
        
        Public Property Volume67() As Decimal
            Get
                Return Me.volume67Field
            End Get
            Set
                Me.volume67Field = value
            End Set
        End Property
        
        Public Property Volume68() As Decimal
            Get
                Return Me.volume68Field
            End Get
            Set
                Me.volume68Field = value
            End Set
        End Property
        
        Public Property Volume69() As Decimal
            Get
                Return Me.volume69Field
            End Get
            Set
                Me.volume69Field = value
            End Set
        End Property
        
        Public Property Volume70() As Decimal
            Get
                Return Me.volume70Field
            End Get
            Set
                Me.volume70Field = value
            End Set
        End Property
        
        Public Property Volume71() As Decimal
            Get
                Return Me.volume71Field
            End Get
            Set
                Me.volume71Field = value
            End Set
        End Property
        
        Public Property Volume72() As Decimal
            Get
                Return Me.volume72Field
            End Get
            Set
                Me.volume72Field = value
            End Set
        End Property
        
        Public Property Volume73() As Decimal
            Get
                Return Me.volume73Field
            End Get
            Set
                Me.volume73Field = value
            End Set
        End Property
        
        Public Property Volume74() As Decimal
            Get
                Return Me.volume74Field
            End Get
            Set
                Me.volume74Field = value
            End Set
        End Property
        
        Public Property Volume75() As Decimal
            Get
                Return Me.volume75Field
            End Get
            Set
                Me.volume75Field = value
            End Set
        End Property
        
        Public Property Volume76() As Decimal
            Get
                Return Me.volume76Field
            End Get
            Set
                Me.volume76Field = value
            End Set
        End Property
        
        Public Property Volume77() As Decimal
            Get
                Return Me.volume77Field
            End Get
            Set
                Me.volume77Field = value
            End Set
        End Property
        
        Public Property Volume78() As Decimal
            Get
                Return Me.volume78Field
            End Get
            Set
                Me.volume78Field = value
            End Set
        End Property
        
        Public Property Volume79() As Decimal
            Get
                Return Me.volume79Field
            End Get
            Set
                Me.volume79Field = value
            End Set
        End Property
        
        Public Property Volume80() As Decimal
            Get
                Return Me.volume80Field
            End Get
            Set
                Me.volume80Field = value
            End Set
        End Property
        
        Public Property Volume81() As Decimal
            Get
                Return Me.volume81Field
            End Get
            Set
                Me.volume81Field = value
            End Set
        End Property
        
        Public Property Volume82() As Decimal
            Get
                Return Me.volume82Field
            End Get
            Set
                Me.volume82Field = value
            End Set
        End Property
        
        Public Property Volume83() As Decimal
            Get
                Return Me.volume83Field
            End Get
            Set
                Me.volume83Field = value
            End Set
        End Property
        
        Public Property Volume84() As Decimal
            Get
                Return Me.volume84Field
            End Get
            Set
                Me.volume84Field = value
            End Set
        End Property
        
        Public Property Volume85() As Decimal
            Get
                Return Me.volume85Field
            End Get
            Set
                Me.volume85Field = value
            End Set
        End Property
        
        Public Property Volume86() As Decimal
            Get
                Return Me.volume86Field
            End Get
            Set
                Me.volume86Field = value
            End Set
        End Property
        
        Public Property Volume87() As Decimal
            Get
                Return Me.volume87Field
            End Get
            Set
                Me.volume87Field = value
            End Set
        End Property
        
        Public Property Volume88() As Decimal
            Get
                Return Me.volume88Field
            End Get
            Set
                Me.volume88Field = value
            End Set
        End Property
        
        Public Property Volume89() As Decimal
            Get
                Return Me.volume89Field
            End Get
            Set
                Me.volume89Field = value
            End Set
        End Property
        
        Public Property Volume90() As Decimal
            Get
                Return Me.volume90Field
            End Get
            Set
                Me.volume90Field = value
            End Set
        End Property
        
        Public Property Volume91() As Decimal
            Get
                Return Me.volume91Field
            End Get
            Set
                Me.volume91Field = value
            End Set
        End Property
        
        Public Property Volume92() As Decimal
            Get
                Return Me.volume92Field
            End Get
            Set
                Me.volume92Field = value
            End Set
        End Property
        
        Public Property Volume93() As Decimal
            Get
                Return Me.volume93Field
            End Get
            Set
                Me.volume93Field = value
            End Set
        End Property
        
        Public Property Volume94() As Decimal
            Get
                Return Me.volume94Field
            End Get
            Set
                Me.volume94Field = value
            End Set
        End Property
        
        Public Property Volume95() As Decimal
            Get
                Return Me.volume95Field
            End Get
            Set
                Me.volume95Field = value
            End Set
        End Property
        
        Public Property Volume96() As Decimal
            Get
                Return Me.volume96Field
            End Get
            Set
                Me.volume96Field = value
            End Set
        End Property
        
        Public Property Volume97() As Decimal
            Get
                Return Me.volume97Field
            End Get
            Set
                Me.volume97Field = value
            End Set
        End Property
        
        Public Property Volume98() As Decimal
            Get
                Return Me.volume98Field
            End Get
            Set
                Me.volume98Field = value
            End Set
        End Property
        
        Public Property Volume99() As Decimal
            Get
                Return Me.volume99Field
            End Get
            Set
                Me.volume99Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setters accept negative values as readily as positive ones, and nothing keeps a volume
        ''' at or above zero. A total over the two hundred volumes can therefore be smaller than one
        ''' of them.
        ''' </summary>
        Public Property Volume100() As Decimal
            Get
                Return Me.volume100Field
            End Get
            Set
                Me.volume100Field = value
            End Set
        End Property
        
        Public Property Volume101() As Decimal
            Get
                Return Me.volume101Field
            End Get
            Set
                Me.volume101Field = value
            End Set
        End Property
        
        Public Property Volume102() As Decimal
            Get
                Return Me.volume102Field
            End Get
            Set
                Me.volume102Field = value
            End Set
        End Property
        
        Public Property Volume103() As Decimal
            Get
                Return Me.volume103Field
            End Get
            Set
                Me.volume103Field = value
            End Set
        End Property
        
        Public Property Volume104() As Decimal
            Get
                Return Me.volume104Field
            End Get
            Set
                Me.volume104Field = value
            End Set
        End Property
        
        Public Property Volume105() As Decimal
            Get
                Return Me.volume105Field
            End Get
            Set
                Me.volume105Field = value
            End Set
        End Property
        
        Public Property Volume106() As Decimal
            Get
                Return Me.volume106Field
            End Get
            Set
                Me.volume106Field = value
            End Set
        End Property
        
        Public Property Volume107() As Decimal
            Get
                Return Me.volume107Field
            End Get
            Set
                Me.volume107Field = value
            End Set
        End Property
        
        Public Property Volume108() As Decimal
            Get
                Return Me.volume108Field
            End Get
            Set
                Me.volume108Field = value
            End Set
        End Property
        
        Public Property Volume109() As Decimal
            Get
                Return Me.volume109Field
            End Get
            Set
                Me.volume109Field = value
            End Set
        End Property
        
        Public Property Volume110() As Decimal
            Get
                Return Me.volume110Field
            End Get
            Set
                Me.volume110Field = value
            End Set
        End Property
        
        Public Property Volume111() As Decimal
            Get
                Return Me.volume111Field
            End Get
            Set
                Me.volume111Field = value
            End Set
        End Property
        
        Public Property Volume112() As Decimal
            Get
                Return Me.volume112Field
            End Get
            Set
                Me.volume112Field = value
            End Set
        End Property
        
        Public Property Volume113() As Decimal
            Get
                Return Me.volume113Field
            End Get
            Set
                Me.volume113Field = value
            End Set
        End Property
        
        Public Property Volume114() As Decimal
            Get
                Return Me.volume114Field
            End Get
            Set
                Me.volume114Field = value
            End Set
        End Property
        
        Public Property Volume115() As Decimal
            Get
                Return Me.volume115Field
            End Get
            Set
                Me.volume115Field = value
            End Set
        End Property
        
        Public Property Volume116() As Decimal
            Get
                Return Me.volume116Field
            End Get
            Set
                Me.volume116Field = value
            End Set
        End Property
        
        Public Property Volume117() As Decimal
            Get
                Return Me.volume117Field
            End Get
            Set
                Me.volume117Field = value
            End Set
        End Property
        
        Public Property Volume118() As Decimal
            Get
                Return Me.volume118Field
            End Get
            Set
                Me.volume118Field = value
            End Set
        End Property
        
        Public Property Volume119() As Decimal
            Get
                Return Me.volume119Field
            End Get
            Set
                Me.volume119Field = value
            End Set
        End Property
        
        Public Property Volume120() As Decimal
            Get
                Return Me.volume120Field
            End Get
            Set
                Me.volume120Field = value
            End Set
        End Property
        
        Public Property Volume121() As Decimal
            Get
                Return Me.volume121Field
            End Get
            Set
                Me.volume121Field = value
            End Set
        End Property
        
        Public Property Volume122() As Decimal
            Get
                Return Me.volume122Field
            End Get
            Set
                Me.volume122Field = value
            End Set
        End Property
        
        Public Property Volume123() As Decimal
            Get
                Return Me.volume123Field
            End Get
            Set
                Me.volume123Field = value
            End Set
        End Property
        
        Public Property Volume124() As Decimal
            Get
                Return Me.volume124Field
            End Get
            Set
                Me.volume124Field = value
            End Set
        End Property
        
        Public Property Volume125() As Decimal
            Get
                Return Me.volume125Field
            End Get
            Set
                Me.volume125Field = value
            End Set
        End Property
        
        Public Property Volume126() As Decimal
            Get
                Return Me.volume126Field
            End Get
            Set
                Me.volume126Field = value
            End Set
        End Property
        
        Public Property Volume127() As Decimal
            Get
                Return Me.volume127Field
            End Get
            Set
                Me.volume127Field = value
            End Set
        End Property
        
        Public Property Volume128() As Decimal
            Get
                Return Me.volume128Field
            End Get
            Set
                Me.volume128Field = value
            End Set
        End Property
        
        Public Property Volume129() As Decimal
            Get
                Return Me.volume129Field
            End Get
            Set
                Me.volume129Field = value
            End Set
        End Property
        
        Public Property Volume130() As Decimal
            Get
                Return Me.volume130Field
            End Get
            Set
                Me.volume130Field = value
            End Set
        End Property
        
        Public Property Volume131() As Decimal
            Get
                Return Me.volume131Field
            End Get
            Set
                Me.volume131Field = value
            End Set
        End Property
        
        Public Property Volume132() As Decimal
            Get
                Return Me.volume132Field
            End Get
            Set
                Me.volume132Field = value
            End Set
        End Property
        
        Public Property Volume133() As Decimal
            Get
                Return Me.volume133Field
            End Get
            Set
                Me.volume133Field = value
            End Set
        End Property
        
        Public Property Volume134() As Decimal
            Get
                Return Me.volume134Field
            End Get
            Set
                Me.volume134Field = value
            End Set
        End Property
        
        Public Property Volume135() As Decimal
            Get
                Return Me.volume135Field
            End Get
            Set
                Me.volume135Field = value
            End Set
        End Property
        
        Public Property Volume136() As Decimal
            Get
                Return Me.volume136Field
            End Get
            Set
                Me.volume136Field = value
            End Set
        End Property
        
        Public Property Volume137() As Decimal
            Get
                Return Me.volume137Field
            End Get
            Set
                Me.volume137Field = value
            End Set
        End Property
        
        Public Property Volume138() As Decimal
            Get
                Return Me.volume138Field
            End Get
            Set
                Me.volume138Field = value
            End Set
        End Property
        
        Public Property Volume139() As Decimal
            Get
                Return Me.volume139Field
            End Get
            Set
                Me.volume139Field = value
            End Set
        End Property
        
        Public Property Volume140() As Decimal
            Get
                Return Me.volume140Field
            End Get
            Set
                Me.volume140Field = value
            End Set
        End Property
        
        Public Property Volume141() As Decimal
            Get
                Return Me.volume141Field
            End Get
            Set
                Me.volume141Field = value
            End Set
        End Property
        
        Public Property Volume142() As Decimal
            Get
                Return Me.volume142Field
            End Get
            Set
                Me.volume142Field = value
            End Set
        End Property
        
        Public Property Volume143() As Decimal
            Get
                Return Me.volume143Field
            End Get
            Set
                Me.volume143Field = value
            End Set
        End Property
        
        Public Property Volume144() As Decimal
            Get
                Return Me.volume144Field
            End Get
            Set
                Me.volume144Field = value
            End Set
        End Property
        
        Public Property Volume145() As Decimal
            Get
                Return Me.volume145Field
            End Get
            Set
                Me.volume145Field = value
            End Set
        End Property
        
        Public Property Volume146() As Decimal
            Get
                Return Me.volume146Field
            End Get
            Set
                Me.volume146Field = value
            End Set
        End Property
        
        Public Property Volume147() As Decimal
            Get
                Return Me.volume147Field
            End Get
            Set
                Me.volume147Field = value
            End Set
        End Property
        
        Public Property Volume148() As Decimal
            Get
                Return Me.volume148Field
            End Get
            Set
                Me.volume148Field = value
            End Set
        End Property
        
        Public Property Volume149() As Decimal
            Get
                Return Me.volume149Field
            End Get
            Set
                Me.volume149Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer reads and writes volumes in invariant form with a dot as the decimal
        ''' separator, whatever the thread culture. Text like 1,5 in the reply therefore fails to
        ''' parse. Volume150.ToString() without arguments uses the current culture and may print a
        ''' comma.
        ''' </summary>
        Public Property Volume150() As Decimal
            Get
                Return Me.volume150Field
            End Get
            Set
                Me.volume150Field = value
            End Set
        End Property
        
        Public Property Volume151() As Decimal
            Get
                Return Me.volume151Field
            End Get
            Set
                Me.volume151Field = value
            End Set
        End Property
        
        Public Property Volume152() As Decimal
            Get
                Return Me.volume152Field
            End Get
            Set
                Me.volume152Field = value
            End Set
        End Property
        
        Public Property Volume153() As Decimal
            Get
                Return Me.volume153Field
            End Get
            Set
                Me.volume153Field = value
            End Set
        End Property
        
        Public Property Volume154() As Decimal
            Get
                Return Me.volume154Field
            End Get
            Set
                Me.volume154Field = value
            End Set
        End Property
        
        Public Property Volume155() As Decimal
            Get
                Return Me.volume155Field
            End Get
            Set
                Me.volume155Field = value
            End Set
        End Property
        
        Public Property Volume156() As Decimal
            Get
                Return Me.volume156Field
            End Get
            Set
                Me.volume156Field = value
            End Set
        End Property
        
        Public Property Volume157() As Decimal
            Get
                Return Me.volume157Field
            End Get
            Set
                Me.volume157Field = value
            End Set
        End Property
        
        Public Property Volume158() As Decimal
            Get
                Return Me.volume158Field
            End Get
            Set
                Me.volume158Field = value
            End Set
        End Property
        
        Public Property Volume159() As Decimal
            Get
                Return Me.volume159Field
            End Get
            Set
                Me.volume159Field = value
            End Set
        End Property
        
        Public Property Volume160() As Decimal
            Get
                Return Me.volume160Field
            End Get
            Set
                Me.volume160Field = value
            End Set
        End Property
        
        Public Property Volume161() As Decimal
            Get
                Return Me.volume161Field
            End Get
            Set
                Me.volume161Field = value
            End Set
        End Property
        
        Public Property Volume162() As Decimal
            Get
                Return Me.volume162Field
            End Get
            Set
                Me.volume162Field = value
            End Set
        End Property
        
        Public Property Volume163() As Decimal
            Get
                Return Me.volume163Field
            End Get
            Set
                Me.volume163Field = value
            End Set
        End Property
        
        Public Property Volume164() As Decimal
            Get
                Return Me.volume164Field
            End Get
            Set
                Me.volume164Field = value
            End Set
        End Property
        
        Public Property Volume165() As Decimal
            Get
                Return Me.volume165Field
            End Get
            Set
                Me.volume165Field = value
            End Set
        End Property
        
        Public Property Volume166() As Decimal
            Get
                Return Me.volume166Field
            End Get
            Set
                Me.volume166Field = value
            End Set
        End Property
        
        Public Property Volume167() As Decimal
            Get
                Return Me.volume167Field
            End Get
            Set
                Me.volume167Field = value
            End Set
        End Property
        
        Public Property Volume168() As Decimal
            Get
                Return Me.volume168Field
            End Get
            Set
                Me.volume168Field = value
            End Set
        End Property
        
        Public Property Volume169() As Decimal
            Get
                Return Me.volume169Field
            End Get
            Set
                Me.volume169Field = value
            End Set
        End Property
        
        Public Property Volume170() As Decimal
            Get
                Return Me.volume170Field
            End Get
            Set
                Me.volume170Field = value
            End Set
        End Property
        
        Public Property Volume171() As Decimal
            Get
                Return Me.volume171Field
            End Get
            Set
                Me.volume171Field = value
            End Set
        End Property
        
        Public Property Volume172() As Decimal
            Get
                Return Me.volume172Field
            End Get
            Set
                Me.volume172Field = value
            End Set
        End Property
        
        Public Property Volume173() As Decimal
            Get
                Return Me.volume173Field
            End Get
            Set
                Me.volume173Field = value
            End Set
        End Property
        
        Public Property Volume174() As Decimal
            Get
                Return Me.volume174Field
            End Get
            Set
                Me.volume174Field = value
            End Set
        End Property
        
        Public Property Volume175() As Decimal
            Get
                Return Me.volume175Field
            End Get
            Set
                Me.volume175Field = value
            End Set
        End Property
        
        Public Property Volume176() As Decimal
            Get
                Return Me.volume176Field
            End Get
            Set
                Me.volume176Field = value
            End Set
        End Property
        
        Public Property Volume177() As Decimal
            Get
                Return Me.volume177Field
            End Get
            Set
                Me.volume177Field = value
            End Set
        End Property
        
        Public Property Volume178() As Decimal
            Get
                Return Me.volume178Field
            End Get
            Set
                Me.volume178Field = value
            End Set
        End Property
        
        Public Property Volume179() As Decimal
            Get
                Return Me.volume179Field
            End Get
            Set
                Me.volume179Field = value
            End Set
        End Property
        
        Public Property Volume180() As Decimal
            Get
                Return Me.volume180Field
            End Get
            Set
                Me.volume180Field = value
            End Set
        End Property
        
        Public Property Volume181() As Decimal
            Get
                Return Me.volume181Field
            End Get
            Set
                Me.volume181Field = value
            End Set
        End Property
        
        Public Property Volume182() As Decimal
            Get
                Return Me.volume182Field
            End Get
            Set
                Me.volume182Field = value
            End Set
        End Property
        
        Public Property Volume183() As Decimal
            Get
                Return Me.volume183Field
            End Get
            Set
                Me.volume183Field = value
            End Set
        End Property
        
        Public Property Volume184() As Decimal
            Get
                Return Me.volume184Field
            End Get
            Set
                Me.volume184Field = value
            End Set
        End Property
        
        Public Property Volume185() As Decimal
            Get
                Return Me.volume185Field
            End Get
            Set
                Me.volume185Field = value
            End Set
        End Property
        
        Public Property Volume186() As Decimal
            Get
                Return Me.volume186Field
            End Get
            Set
                Me.volume186Field = value
            End Set
        End Property
        
        Public Property Volume187() As Decimal
            Get
                Return Me.volume187Field
            End Get
            Set
                Me.volume187Field = value
            End Set
        End Property
        
        Public Property Volume188() As Decimal
            Get
                Return Me.volume188Field
            End Get
            Set
                Me.volume188Field = value
            End Set
        End Property
        
        Public Property Volume189() As Decimal
            Get
                Return Me.volume189Field
            End Get
            Set
                Me.volume189Field = value
            End Set
        End Property
        
        Public Property Volume190() As Decimal
            Get
                Return Me.volume190Field
            End Get
            Set
                Me.volume190Field = value
            End Set
        End Property
        
        Public Property Volume191() As Decimal
            Get
                Return Me.volume191Field
            End Get
            Set
                Me.volume191Field = value
            End Set
        End Property
        
        Public Property Volume192() As Decimal
            Get
                Return Me.volume192Field
            End Get
            Set
                Me.volume192Field = value
            End Set
        End Property
        
        Public Property Volume193() As Decimal
            Get
                Return Me.volume193Field
            End Get
            Set
                Me.volume193Field = value
            End Set
        End Property
        
        Public Property Volume194() As Decimal
            Get
                Return Me.volume194Field
            End Get
            Set
                Me.volume194Field = value
            End Set
        End Property
        
        Public Property Volume195() As Decimal
            Get
                Return Me.volume195Field
            End Get
            Set
                Me.volume195Field = value
            End Set
        End Property
        
        Public Property Volume196() As Decimal
            Get
                Return Me.volume196Field
            End Get
            Set
                Me.volume196Field = value
            End Set
        End Property
        
        Public Property Volume197() As Decimal
            Get
                Return Me.volume197Field
            End Get
            Set
                Me.volume197Field = value
            End Set
        End Property
        
        Public Property Volume198() As Decimal
            Get
                Return Me.volume198Field
            End Get
            Set
                Me.volume198Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting one volume leaves the other volumes and the non-volume fields unchanged, and no
        ''' property is computed from the others. A total kept elsewhere goes stale when a volume is
        ''' set after it was computed.
        ''' </summary>
        Public Property Volume199() As Decimal
            Get
                Return Me.volume199Field
            End Get
            Set
                Me.volume199Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Volume200 is the last numbered volume. A reply element numbered above 200 has no
        ''' property to land in and is dropped without an exception.
        ''' </summary>
        Public Property Volume200() As Decimal
            Get
                Return Me.volume200Field
            End Get
            Set
                ' When a NodeResponse is serialized back to XML, XmlSerializer writes all two
                ' hundred volume elements, zeros included, because no Specified flag or
                ' ShouldSerialize method exists to suppress them. A node with only Volume1 set
                ' still produces two hundred volume elements.
                Me.volume200Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A region as read from a reply, following the same serializer rules as NodeResponse above.
    ''' Either string may be Nothing. Nothing here makes codes unique, so duplicate codes in one
    ''' reply come through as separate objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0")>  _
    <System.SerializableAttribute()>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Public Class RegionResponse
        
        ''' <summary>
        ''' Keying a Dictionary(Of String, RegionResponse) on RegionCode throws an
        ''' ArgumentNullException for a region whose code is Nothing. Add throws an
        ''' ArgumentException for a second region with the same code. Assignment through the indexer
        ''' instead keeps the later region and drops the earlier one without an error.
        ''' </summary>
        Private regionCodeField As String
        
        ''' <summary>
        ''' No check ties RegionName to RegionCode, so two regions may share a name under different
        ''' codes. A lookup by name can match several objects.
        ''' </summary>
        Private regionNameField As String
        
        ''' <summary>
        ''' RegionCode is kept exactly as the service sent it, including its case and any
        ''' surrounding whitespace. A lookup by code only matches when it uses that same form.
        ''' </summary>
        Public Property RegionCode() As String
            Get
                ' Passing StringComparer.OrdinalIgnoreCase to a Dictionary's constructor gives a
                ' code lookup that ignores case. With that comparer, codes that differ only in
                ' case count as duplicates and raise the ArgumentException from Add.
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
            End Set
        End Property
        
        Public Property RegionName() As String
            Get
                ' RegionName & " (" & RegionCode & ")" does not throw when either value is
                ' Nothing, because & treats Nothing as empty. RegionName.Length or
                ' RegionName.ToUpper() on a missing name does throw a NullReferenceException.
                Return Me.regionNameField
            End Get
            Set
                Me.regionNameField = value
            End Set
        End Property
    End Class
    
End Namespace
