' Three data classes receive values from a web service's XML replies through XmlSerializer:
' VolumeResponse holds a customer's period header, 200 Decimal volumes and two rank IDs,
' CustomerNotesResponse holds a customer ID with a notes string, and GuestSocialNetworksResponse
' holds one social network entry. When a reply is read, the serializer creates an instance through
' the implicit parameterless constructor and calls the setter of each property whose element it
' finds, and callers then read the results through the getters. Every property only copies a value
' into or out of its own private field, so no member calls another, no state is shared between
' instances or classes, and setters may run in any order. Option Strict Off here governs only this
' file's code, which performs no conversions. Conversions made when callers assign to these
' properties follow the caller's own setting.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Partial Public Class VolumeResponse
        
        ''' <summary>
        ''' VolumeResponse holds one customer's figures for one period, filled by XmlSerializer from
        ''' the service reply. Each public read/write property maps to an element with the same
        ''' name, in the namespace given by the XmlType attribute. Renaming a property, changing
        ''' that namespace, or removing a setter stops that value from being read. Unknown elements
        ''' are skipped without error, so the value just stays at its default. The serializer needs
        ''' a public parameterless constructor, which the class has only implicitly. Adding a
        ''' constructor with parameters therefore also needs an explicit empty one. Because the
        ''' class is Serializable, binary serialization stores the private field names, so renaming
        ''' a field breaks reading bytes stored before the rename. Because the class is Partial,
        ''' extra members can go in another file declaring the same class in this namespace, leaving
        ''' this file to the tool named in the GeneratedCode attribute.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' PeriodType and PeriodID are plain Integers, so a missing element leaves 0 rather than
        ''' Nothing. A value outside -2,147,483,648 to 2,147,483,647 makes deserialization of the
        ''' whole reply throw. No code here ties these two values to each other or to
        ''' PeriodDescription.
        ''' </summary>
        Private periodTypeField As Integer
        
        ''' <summary>
        ''' Backs PeriodID, the third element of a record after CustomerID and PeriodType. Integers
        ''' are parsed with invariant rules that allow only an optional sign and surrounding
        ''' whitespace. Reply text such as "12.0" or "1,200" therefore makes the whole reply fail
        ''' instead of reading as 12 or 1200.
        ''' </summary>
        Private periodIDField As Integer
        
        ''' <summary>
        ''' PeriodDescription is the only reference-type member of this class. A missing element
        ''' leaves Nothing, and an empty element gives an empty string. Code that formats, compares
        ''' or displays it must handle Nothing.
        ''' </summary>
        Private periodDescriptionField As String
        
        ''' <summary>
        ''' Each volume is a non-nullable Decimal. A volume the reply leaves out and one sent as 0
        ''' both read back as 0 and cannot be told apart here. Decimal keeps the scale of the text
        ''' it parsed, so "1.50" reads back as 1.50 and prints that way, though it compares equal to
        ''' 1.5. A value beyond the Decimal range of about plus or minus 7.9E28 makes
        ''' deserialization of the whole reply throw, not just this one field.
        ''' </summary>
        Private volume1Field As Decimal
        
        ''' <summary>
        ''' Volume2 is element 6 of the record: 4 header elements + 2 = 6. For every n from 1 to
        ''' 100, Volume n sits at position n + 4, so Volume1 is element 5 and Volume100 is element
        ''' 104.
        ''' </summary>
        Private volume2Field As Decimal
        
        ''' <summary>
        ''' Each Decimal field takes 16 bytes, so the 200 volume fields hold 200 × 16 = 3,200 bytes
        ''' per instance before counting the four Integers and the string reference. A list of 1,000
        ''' records keeps about 3.2 million bytes of volumes alone.
        ''' </summary>
        Private volume3Field As Decimal
        
        ''' <summary>
        ''' Volumes are parsed with invariant rules that accept an optional leading sign, digits, a
        ''' "." point and surrounding whitespace. Text such as "1,5" or "1E3" cannot be parsed, and
        ''' the exception fails the whole reply, not just Volume4.
        ''' </summary>
        Private volume4Field As Decimal
        
        ''' <summary>
        ''' XML names are case-sensitive, so an element spelled volume5 in lower case does not match
        ''' the property Volume5. It is skipped as unknown, and Volume5 keeps its default of 0 with
        ''' no error.
        ''' </summary>
        Private volume5Field As Decimal
        
        ''' <summary>
        ''' When an instance is serialized, a volume of 0 is still written as an element, since no
        ''' member here marks a default value or carries a Specified flag. A fresh instance
        ''' therefore writes 205 of its 206 elements, leaving out only PeriodDescription, which is
        ''' still Nothing.
        ''' </summary>
        Private volume6Field As Decimal
        
        ''' <summary>
        ''' Adding Decimals is checked arithmetic. The largest Decimal is about 7.9E28, so a sum of
        ''' all 200 volumes can throw OverflowException once they average more than about 7.9E28 /
        ''' 200, which is roughly 3.96E26.
        ''' </summary>
        Private volume7Field As Decimal
        
        ''' <summary>
        ''' Scale carries through arithmetic: 1.50 * 2.0 gives 3.000, because the scales 2 and 1 add
        ''' up to 3. Code that prints a computed volume without a format string can show more
        ''' decimal places than the reply sent.
        ''' </summary>
        Private volume8Field As Decimal
        
        ''' <summary>
        ''' Division keeps up to 28 decimal places: 1 / 3 as Decimals gives
        ''' 0.3333333333333333333333333333. An average over several volumes should be rounded before
        ''' it is shown or compared with figures stored elsewhere.
        ''' </summary>
        Private volume9Field As Decimal
        
        ''' <summary>
        ''' Math.Round on a Decimal rounds a half to the even neighbour by default, so 2.5 becomes 2
        ''' and 3.5 becomes 4. Passing MidpointRounding.AwayFromZero makes 2.5 round to 3 instead.
        ''' </summary>
        Private volume10Field As Decimal
        
        ''' <summary>
        ''' ToString without arguments formats a volume in the current culture, so 1234.5 can appear
        ''' as "1234,5" on some machines, while the serializer always writes "1234.5". Text that
        ''' will be parsed again should use the invariant culture.
        ''' </summary>
        Private volume11Field As Decimal
        
        ''' <summary>
        ''' Volume12 is element 16: 4 + 12. When the 206 values are copied into a zero-based array
        ''' in declaration order, Volume n for n up to 100 lands at index n + 3, so Volume12 is at
        ''' index 15.
        ''' </summary>
        Private volume12Field As Decimal
        
        Private volume13Field As Decimal
        
        Private volume14Field As Decimal
        
        Private volume15Field As Decimal
        
        ''' <summary>
        ''' Decimal keeps 28 to 29 significant digits. A reply value with more digits than that is
        ''' rounded while parsing rather than rejected, so a very long fraction reads back shorter
        ''' than it was sent.
        ''' </summary>
        Private volume16Field As Decimal
        
        ''' <summary>
        ''' A leading minus or plus is accepted, so "-3.25" reads as -3.25 and "+3" as 3. A trailing
        ''' minus, or an amount in parentheses, cannot be parsed and fails the reply.
        ''' </summary>
        Private volume17Field As Decimal
        
        Private volume18Field As Decimal
        
        ''' <summary>
        ''' Whitespace around the number, such as a line break inside the Volume19 element, is
        ''' allowed by the parser and leaves the value unchanged.
        ''' </summary>
        Private volume19Field As Decimal
        
        ''' <summary>
        ''' An empty Volume20 element differs from a missing one. Empty text cannot be parsed as a
        ''' Decimal, so the whole reply fails, while a missing element simply leaves 0.
        ''' </summary>
        Private volume20Field As Decimal
        
        ''' <summary>
        ''' When a reply leaves out several volumes, each missing one reads as 0. Counting non-zero
        ''' volumes therefore cannot tell how many volume elements the reply actually held.
        ''' </summary>
        Private volume21Field As Decimal
        
        Private volume22Field As Decimal
        
        Private volume23Field As Decimal
        
        Private volume24Field As Decimal
        
        ''' <summary>
        ''' Volume25 is element 29: 4 + 25. Code that forgets the four header values and treats
        ''' element 25 as Volume25 would in fact read Volume21.
        ''' </summary>
        Private volume25Field As Decimal
        
        Private volume26Field As Decimal
        
        Private volume27Field As Decimal
        
        Private volume28Field As Decimal
        
        Private volume29Field As Decimal
        
        Private volume30Field As Decimal
        
        ''' <summary>
        ''' Currency signs and percent signs are not accepted by the parser, so text such as "5%" in
        ''' a volume element fails the whole reply instead of reading as 5.
        ''' </summary>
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
        
        ''' <summary>
        ''' Leading zeros and a missing integer part are accepted: "007.50" reads as 7.50 and ".5"
        ''' reads as 0.5. The scale comes only from the digits after the point.
        ''' </summary>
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
        ''' Volume50 is element 54: 4 + 50. A zero-based array of the record in declaration order
        ''' holds it at index 53.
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
        
        ''' <summary>
        ''' The serializer writes every volume as plain digits with a "." point and never in
        ''' exponent form. Because of this, any instance it writes can be read back by the same
        ''' parsing rules.
        ''' </summary>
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
        
        ''' <summary>
        ''' Volume81 is element 85: 4 + 81. In a zero-based array of the record in declaration order
        ''' it sits at index 84.
        ''' </summary>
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
        
        ''' <summary>
        ''' Volume99 is element 103, and Volume100 after it is element 104, the last volume before
        ''' the two rank values interrupt the run.
        ''' </summary>
        Private volume99Field As Decimal
        
        ''' <summary>
        ''' After Volume100 at element 104 come RankID at 105, PaidRankID at 106 and Volume101 at
        ''' 107. From here on, volume numbers and element positions stop differing by 4 and start
        ''' differing by 6.
        ''' </summary>
        Private volume100Field As Decimal
        
        ''' <summary>
        ''' RankID and PaidRankID sit between Volume100 and Volume101 in both the field list and the
        ''' property list. No member sets an Order, so the serializer takes element order from
        ''' declaration order. Moving these two would change the element order of any serialized
        ''' copy of this class, so keep them where they are.
        ''' </summary>
        Private rankIDField As Integer
        
        ''' <summary>
        ''' PaidRankID is element 106: 4 header values, 100 volumes and RankID make 105 elements
        ''' before it. It is parsed with the same integer rules as the other IDs, so reply text such
        ''' as "3.0" fails the reply.
        ''' </summary>
        Private paidRankIDField As Integer
        
        ''' <summary>
        ''' XmlSerializer handles only public properties and fields, so the place of this private
        ''' field in the list has no bearing on the XML element order, which follows the properties.
        ''' </summary>
        Private volume101Field As Decimal
        
        ''' <summary>
        ''' From Volume101 on, Volume n is element n + 6: Volume102 is element 108, Volume150 is
        ''' 156, and Volume200 is 206, the last one.
        ''' </summary>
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
        
        ''' <summary>
        ''' Volume125 is element 131: 125 + 6. In a zero-based array of the 206 values in
        ''' declaration order it sits at index 130, that is n + 5 for the second block.
        ''' </summary>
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
        ''' Volume150 is element 156. Code that takes the volumes by position must use two runs,
        ''' elements 5 to 104 and 107 to 206. A single run from 5 to 204 would pick up both ranks
        ''' and miss Volume199 and Volume200.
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
        
        ''' <summary>
        ''' Volume176 is element 182: 176 + 6. Reading it by name, as "Volume" &amp; 176, needs no
        ''' such arithmetic.
        ''' </summary>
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
        
        ''' <summary>
        ''' Volume199 is element 205: 199 + 6, one before Volume200, which closes the record at
        ''' element 206.
        ''' </summary>
        Private volume199Field As Decimal
        
        ''' <summary>
        ''' Each record carries 206 values. These are 4 header values (CustomerID, PeriodType,
        ''' PeriodID, PeriodDescription), 200 volumes and 2 ranks: 4 + 200 + 2 = 206. Code that
        ''' copies a record member by member, or maps it to columns by position, has to match that
        ''' count and the order declared here.
        ''' </summary>
        Private volume200Field As Decimal
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                ' Every accessor in this class reads or writes its backing field directly, with no
                ' validation, rounding, change notification or locking. Concurrent writes to one
                ' instance from several threads need outside locking. The DebuggerStepThrough
                ' attribute makes debugger stepping pass over these accessors rather than into
                ' them.
                Return Me.customerIDField
            End Get
            Set
                ' The setter accepts any Integer, including 0 and negative numbers. 0 is also what
                ' a missing CustomerID element leaves, so a record with CustomerID 0 may have had
                ' no ID in the reply.
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PeriodType() As Integer
            Get
                ' A fresh instance and a reply without a PeriodType element both return 0 here, so
                ' a 0 does not show that the service sent a type.
                Return Me.periodTypeField
            End Get
            Set
                ' Any Integer is stored. Nothing checks it against a list of known types or
                ' against PeriodID, so an unexpected type number passes through to callers
                ' unchanged.
                Me.periodTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PeriodID() As Integer
            Get
                ' Nothing here makes PeriodID unique on its own. Two records with the same
                ' PeriodID and different PeriodType values are both valid objects, so a lookup
                ' keyed on PeriodID alone can merge them.
                Return Me.periodIDField
            End Get
            Set
                ' Zero and negative IDs are kept as given, because the setter never rejects a
                ' value.
                Me.periodIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PeriodDescription() As String
            Get
                ' Returns the stored reference as it is. String.IsNullOrEmpty treats Nothing and
                ' an empty description alike, while a direct call such as Trim on Nothing throws
                ' NullReferenceException.
                Return Me.periodDescriptionField
            End Get
            Set
                ' Nothing is stored as given, so a caller that sets Nothing here gets Nothing
                ' back, not an empty string.
                Me.periodDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume1() As Decimal
            Get
                ' Volume1 is element 5, the first value after the four header elements. It is also
                ' the first name reached when building "Volume" & n from n = 1.
                Return Me.volume1Field
            End Get
            Set
                ' Negative values and any scale are stored unchanged. The same holds for every
                ' Volume setter from Volume1 to Volume200, so range checks on volumes must happen
                ' in the code that reads or writes them.
                Me.volume1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume2() As Decimal
            Get
                ' Volumes sum with their scales kept: Volume1 = 1.5, Volume2 = 2.25 and Volume3 =
                ' -0.75 add up to 3.00, with the two decimal places of the widest operand.
                Return Me.volume2Field
            End Get
            Set
                ' The setter keeps the scale it is given. Setting 4.100 reads back as 4.100, and
                ' serializing the instance writes the text "4.100", so a round trip preserves
                ' trailing zeros.
                Me.volume2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume3() As Decimal
            Get
                ' Through reflection, PropertyInfo.GetValue returns this Decimal boxed as an
                ' Object. CDec or DirectCast(..., Decimal) gets the number back.
                Return Me.volume3Field
            End Get
            Set
                ' PropertyInfo.SetValue does not convert its argument, so passing a boxed Integer
                ' such as 5 to this setter throws ArgumentException. The value must first be made
                ' a Decimal, as in CDec(5).
                Me.volume3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume4() As Decimal
            Get
                ' Type.GetProperty matches names case-sensitively by default. A lookup of
                ' "volume4" finds no property and returns Nothing unless BindingFlags.IgnoreCase
                ' is given.
                Return Me.volume4Field
            End Get
            Set
                ' Extreme values pass through unchanged: Decimal.MaxValue,
                ' 79228162514264337593543950335, is stored as given and serialized with all 29
                ' digits.
                Me.volume4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume5() As Decimal
            Get
                ' Each GetProperty call searches the type's members by name. Code that reads all
                ' 200 volumes of many records can look up the 200 PropertyInfo objects once and
                ' reuse them for every record.
                Return Me.volume5Field
            End Get
            Set
                ' Assigning an Integer such as 7 is a widening conversion, allowed even under
                ' Option Strict On. It stores 7 with scale 0, which prints as "7" rather than
                ' "7.00".
                Me.volume5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume6() As Decimal
            Get
                ' A fresh instance returns 0 with scale 0, which prints as "0". A reply that sent
                ' "0.00" returns 0.00, which prints with two places though it equals 0.
                Return Me.volume6Field
            End Get
            Set
                ' Under Option Strict On a Double must go through CDec before it can be assigned
                ' here. CDec(1.0E+30) throws OverflowException because the value lies outside the
                ' Decimal range.
                Me.volume6Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume7() As Decimal
            Get
                ' Decimal sums of decimal fractions are exact: 0.1 + 0.2 = 0.3 is True for
                ' Decimals, unlike for Doubles, so a threshold test on volumes can use equality.
                Return Me.volume7Field
            End Get
            Set
                ' Setting one volume updates nothing else in the class. No total or other derived
                ' member exists here, so a sum a caller computed earlier goes stale after this
                ' setter runs.
                Me.volume7Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume8() As Decimal
            Get
                ' The getter returns a copy of the Decimal. After v = r.Volume8, changing v leaves
                ' the field alone, while r.Volume8 += 1 reads, adds and then calls the setter, so
                ' it changes the field.
                Return Me.volume8Field
            End Get
            Set
                ' When Volume8 is passed to a ByRef parameter, Visual Basic passes a temporary
                ' copy and calls this setter with its final value after the call. The called
                ' method's changes therefore reach the field.
                Me.volume8Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume9() As Decimal
            Get
                ' Volume9 is element 13: 4 + 9. A caller under Option Strict Off that assigns the
                ' String "2.5" here converts it with the current culture, so the stored number
                ' depends on that machine's decimal separator.
                Return Me.volume9Field
            End Get
            Set
                Me.volume9Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume10() As Decimal
            Get
                ' Volume10 is element 14: 4 + 10. Every getter from Volume1 to Volume100 follows
                ' this rule, so the element number for Volume n in that block is always n + 4.
                Return Me.volume10Field
            End Get
            Set
                Me.volume10Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume11() As Decimal
            Get
                Return Me.volume11Field
            End Get
            Set
                Me.volume11Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume12() As Decimal
            Get
                Return Me.volume12Field
            End Get
            Set
                Me.volume12Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume13() As Decimal
            Get
                ' Volume13 is element 17. A loop that builds names with "Volume" & n for n = 1 To
                ' 200 reaches this property at n = 13 and the others in numeric order, which
                ' matches declaration order once the two ranks are left out.
                Return Me.volume13Field
            End Get
            Set
                Me.volume13Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume14() As Decimal
            Get
                Return Me.volume14Field
            End Get
            Set
                Me.volume14Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume15() As Decimal
            Get
                Return Me.volume15Field
            End Get
            Set
                Me.volume15Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume16() As Decimal
            Get
                Return Me.volume16Field
            End Get
            Set
                Me.volume16Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume17() As Decimal
            Get
                Return Me.volume17Field
            End Get
            Set
                Me.volume17Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume18() As Decimal
            Get
                Return Me.volume18Field
            End Get
            Set
                Me.volume18Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume19() As Decimal
            Get
                Return Me.volume19Field
            End Get
            Set
                Me.volume19Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume20() As Decimal
            Get
                ' Volume20 is element 24: 4 + 20, and index 23 in a zero-based array of the record
                ' in declaration order.
                Return Me.volume20Field
            End Get
            Set
                Me.volume20Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume21() As Decimal
            Get
                Return Me.volume21Field
            End Get
            Set
                Me.volume21Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume22() As Decimal
            Get
                Return Me.volume22Field
            End Get
            Set
                Me.volume22Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume23() As Decimal
            Get
                Return Me.volume23Field
            End Get
            Set
                Me.volume23Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume24() As Decimal
            Get
                Return Me.volume24Field
            End Get
            Set
                Me.volume24Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume25() As Decimal
            Get
                ' The < operator and Decimal.Compare order volumes numerically, so -2 < -1.5 < 0 <
                ' 0.25 holds whatever number of decimal places each one carries.
                Return Me.volume25Field
            End Get
            Set
                Me.volume25Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume26() As Decimal
            Get
                Return Me.volume26Field
            End Get
            Set
                Me.volume26Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume27() As Decimal
            Get
                Return Me.volume27Field
            End Get
            Set
                Me.volume27Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume28() As Decimal
            Get
                Return Me.volume28Field
            End Get
            Set
                Me.volume28Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume29() As Decimal
            Get
                Return Me.volume29Field
            End Get
            Set
                Me.volume29Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume30() As Decimal
            Get
                ' ToString("N2") adds group separators and two places in the current culture, so
                ' 1234.5 shows as "1,234.50" under a culture that groups with commas. Such text is
                ' for display, not for parsing back.
                Return Me.volume30Field
            End Get
            Set
                Me.volume30Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume31() As Decimal
            Get
                Return Me.volume31Field
            End Get
            Set
                Me.volume31Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume32() As Decimal
            Get
                Return Me.volume32Field
            End Get
            Set
                Me.volume32Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume33() As Decimal
            Get
                Return Me.volume33Field
            End Get
            Set
                Me.volume33Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume34() As Decimal
            Get
                Return Me.volume34Field
            End Get
            Set
                Me.volume34Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume35() As Decimal
            Get
                ' Format strings round halves away from zero while Math.Round rounds them to even.
                ' The same 2.5 prints as "3" with ToString("F0") but becomes 2 through Math.Round,
                ' so a displayed total and a rounded stored total can differ.
                Return Me.volume35Field
            End Get
            Set
                Me.volume35Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume36() As Decimal
            Get
                Return Me.volume36Field
            End Get
            Set
                Me.volume36Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume37() As Decimal
            Get
                Return Me.volume37Field
            End Get
            Set
                Me.volume37Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume38() As Decimal
            Get
                Return Me.volume38Field
            End Get
            Set
                Me.volume38Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume39() As Decimal
            Get
                Return Me.volume39Field
            End Get
            Set
                Me.volume39Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume40() As Decimal
            Get
                ' Assigning Nothing to Volume40 stores 0, because Nothing for a value type means
                ' its default. No volume can hold a "no value" state.
                Return Me.volume40Field
            End Get
            Set
                Me.volume40Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume41() As Decimal
            Get
                Return Me.volume41Field
            End Get
            Set
                Me.volume41Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume42() As Decimal
            Get
                Return Me.volume42Field
            End Get
            Set
                Me.volume42Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume43() As Decimal
            Get
                Return Me.volume43Field
            End Get
            Set
                Me.volume43Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume44() As Decimal
            Get
                Return Me.volume44Field
            End Get
            Set
                Me.volume44Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume45() As Decimal
            Get
                Return Me.volume45Field
            End Get
            Set
                Me.volume45Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume46() As Decimal
            Get
                Return Me.volume46Field
            End Get
            Set
                Me.volume46Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume47() As Decimal
            Get
                Return Me.volume47Field
            End Get
            Set
                Me.volume47Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume48() As Decimal
            Get
                Return Me.volume48Field
            End Get
            Set
                Me.volume48Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume49() As Decimal
            Get
                Return Me.volume49Field
            End Get
            Set
                Me.volume49Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume50() As Decimal
            Get
                ' CInt on a Decimal also rounds halves to even: CInt(2.5D) gives 2 and CInt(3.5D)
                ' gives 4. Code that needs whole units must pick its rounding before converting.
                Return Me.volume50Field
            End Get
            Set
                Me.volume50Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume51() As Decimal
            Get
                Return Me.volume51Field
            End Get
            Set
                Me.volume51Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume52() As Decimal
            Get
                Return Me.volume52Field
            End Get
            Set
                Me.volume52Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume53() As Decimal
            Get
                Return Me.volume53Field
            End Get
            Set
                Me.volume53Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume54() As Decimal
            Get
                Return Me.volume54Field
            End Get
            Set
                Me.volume54Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume55() As Decimal
            Get
                Return Me.volume55Field
            End Get
            Set
                Me.volume55Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume56() As Decimal
            Get
                Return Me.volume56Field
            End Get
            Set
                Me.volume56Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume57() As Decimal
            Get
                Return Me.volume57Field
            End Get
            Set
                Me.volume57Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume58() As Decimal
            Get
                Return Me.volume58Field
            End Get
            Set
                Me.volume58Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume59() As Decimal
            Get
                Return Me.volume59Field
            End Get
            Set
                Me.volume59Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume60() As Decimal
            Get
                ' Converting a volume to a smaller type can overflow. CInt(3000000000D) throws
                ' OverflowException, because Integer stops at 2,147,483,647.
                Return Me.volume60Field
            End Get
            Set
                Me.volume60Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume61() As Decimal
            Get
                Return Me.volume61Field
            End Get
            Set
                Me.volume61Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume62() As Decimal
            Get
                Return Me.volume62Field
            End Get
            Set
                Me.volume62Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume63() As Decimal
            Get
                Return Me.volume63Field
            End Get
            Set
                Me.volume63Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume64() As Decimal
            Get
                Return Me.volume64Field
            End Get
            Set
                Me.volume64Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume65() As Decimal
            Get
                Return Me.volume65Field
            End Get
            Set
                Me.volume65Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume66() As Decimal
            Get
                Return Me.volume66Field
            End Get
            Set
                Me.volume66Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume67() As Decimal
            Get
                Return Me.volume67Field
            End Get
            Set
                Me.volume67Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume68() As Decimal
            Get
                Return Me.volume68Field
            End Get
            Set
                Me.volume68Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume69() As Decimal
            Get
                Return Me.volume69Field
            End Get
            Set
                Me.volume69Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume70() As Decimal
            Get
                ' CDbl on a volume keeps only about 15 to 17 significant digits, so a 28-digit
                ' value loses precision once converted to Double and may not convert back to the
                ' same Decimal.
                Return Me.volume70Field
            End Get
            Set
                Me.volume70Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume71() As Decimal
            Get
                Return Me.volume71Field
            End Get
            Set
                Me.volume71Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume72() As Decimal
            Get
                Return Me.volume72Field
            End Get
            Set
                Me.volume72Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume73() As Decimal
            Get
                Return Me.volume73Field
            End Get
            Set
                Me.volume73Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume74() As Decimal
            Get
                Return Me.volume74Field
            End Get
            Set
                Me.volume74Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume75() As Decimal
            Get
                Return Me.volume75Field
            End Get
            Set
                Me.volume75Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume76() As Decimal
            Get
                Return Me.volume76Field
            End Get
            Set
                Me.volume76Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume77() As Decimal
            Get
                Return Me.volume77Field
            End Get
            Set
                Me.volume77Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume78() As Decimal
            Get
                Return Me.volume78Field
            End Get
            Set
                Me.volume78Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume79() As Decimal
            Get
                Return Me.volume79Field
            End Get
            Set
                Me.volume79Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume80() As Decimal
            Get
                ' Decimal.Truncate and Math.Floor differ on negatives: Truncate(-2.7) gives -2
                ' while Floor(-2.7) gives -3. The choice matters for volumes that can be negative.
                Return Me.volume80Field
            End Get
            Set
                Me.volume80Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume81() As Decimal
            Get
                Return Me.volume81Field
            End Get
            Set
                Me.volume81Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume82() As Decimal
            Get
                Return Me.volume82Field
            End Get
            Set
                Me.volume82Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume83() As Decimal
            Get
                Return Me.volume83Field
            End Get
            Set
                Me.volume83Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume84() As Decimal
            Get
                Return Me.volume84Field
            End Get
            Set
                Me.volume84Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume85() As Decimal
            Get
                Return Me.volume85Field
            End Get
            Set
                Me.volume85Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume86() As Decimal
            Get
                Return Me.volume86Field
            End Get
            Set
                Me.volume86Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume87() As Decimal
            Get
                Return Me.volume87Field
            End Get
            Set
                Me.volume87Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume88() As Decimal
            Get
                Return Me.volume88Field
            End Get
            Set
                Me.volume88Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume89() As Decimal
            Get
                Return Me.volume89Field
            End Get
            Set
                Me.volume89Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume90() As Decimal
            Get
                ' Mod works on Decimals and keeps fractions: 7.5 Mod 2 gives 1.5, so a remainder
                ' test on volumes does not need conversion to an integer type.
                Return Me.volume90Field
            End Get
            Set
                Me.volume90Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume91() As Decimal
            Get
                Return Me.volume91Field
            End Get
            Set
                Me.volume91Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume92() As Decimal
            Get
                Return Me.volume92Field
            End Get
            Set
                Me.volume92Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume93() As Decimal
            Get
                Return Me.volume93Field
            End Get
            Set
                Me.volume93Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume94() As Decimal
            Get
                Return Me.volume94Field
            End Get
            Set
                Me.volume94Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume95() As Decimal
            Get
                Return Me.volume95Field
            End Get
            Set
                Me.volume95Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume96() As Decimal
            Get
                Return Me.volume96Field
            End Get
            Set
                Me.volume96Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume97() As Decimal
            Get
                Return Me.volume97Field
            End Get
            Set
                Me.volume97Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume98() As Decimal
            Get
                Return Me.volume98Field
            End Get
            Set
                Me.volume98Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume99() As Decimal
            Get
                ' Equal values have equal hash codes, so a dictionary keyed by volumes treats 1.5
                ' and 1.50 as one key and keeps whichever scale was added first.
                Return Me.volume99Field
            End Get
            Set
                Me.volume99Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume100() As Decimal
            Get
                ' Volume100 is element 104, the last of the first block of 100 volumes.
                Return Me.volume100Field
            End Get
            Set
                ' Setting Volume100 leaves RankID, the next element, untouched, because each
                ' setter writes only its own field.
                Me.volume100Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RankID() As Integer
            Get
                ' RankID is an Integer with no range check. 0 is both a value the reply can send
                ' and what a missing element leaves.
                Return Me.rankIDField
            End Get
            Set
                ' RankID is element 105, between Volume100 and PaidRankID. Its setter stores the
                ' value with no check against PaidRankID or any range.
                Me.rankIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaidRankID() As Integer
            Get
                ' PaidRankID is stored apart from RankID. Nothing here derives one from the other
                ' or requires them to match, so code reading both must not assume they are equal.
                Return Me.paidRankIDField
            End Get
            Set
                ' Stored without a range check, so negative or zero rank IDs are kept as given.
                Me.paidRankIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume101() As Decimal
            Get
                ' Volume101 is not the 105th property but the 107th: 4 header properties + 100
                ' volumes + RankID + PaidRankID + 1 = 107. Code that walks properties by position
                ' must step over the two ranks. Code that looks them up by the name "Volume" & n
                ' needs no such adjustment.
                Return Me.volume101Field
            End Get
            Set
                ' Volume101 starts the second block of 100 volumes, which runs to Volume200 at
                ' element 206.
                Me.volume101Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume102() As Decimal
            Get
                ' Volume102 is element 108: 102 + 6, and index 107 in a zero-based array of the
                ' record.
                Return Me.volume102Field
            End Get
            Set
                ' Math.Abs on a stored negative keeps the scale: Math.Abs(-4.20) gives 4.20, which
                ' still prints with two places.
                Me.volume102Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume103() As Decimal
            Get
                Return Me.volume103Field
            End Get
            Set
                Me.volume103Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume104() As Decimal
            Get
                Return Me.volume104Field
            End Get
            Set
                Me.volume104Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume105() As Decimal
            Get
                ' Volume105 is element 111: 105 + 6, index 110 when counting from zero.
                Return Me.volume105Field
            End Get
            Set
                Me.volume105Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume106() As Decimal
            Get
                Return Me.volume106Field
            End Get
            Set
                Me.volume106Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume107() As Decimal
            Get
                Return Me.volume107Field
            End Get
            Set
                Me.volume107Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume108() As Decimal
            Get
                Return Me.volume108Field
            End Get
            Set
                Me.volume108Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume109() As Decimal
            Get
                Return Me.volume109Field
            End Get
            Set
                Me.volume109Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume110() As Decimal
            Get
                ' Decimal.Negate flips the sign and keeps the scale, so 2.50 becomes -2.50.
                Return Me.volume110Field
            End Get
            Set
                Me.volume110Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume111() As Decimal
            Get
                Return Me.volume111Field
            End Get
            Set
                Me.volume111Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume112() As Decimal
            Get
                Return Me.volume112Field
            End Get
            Set
                Me.volume112Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume113() As Decimal
            Get
                Return Me.volume113Field
            End Get
            Set
                Me.volume113Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume114() As Decimal
            Get
                Return Me.volume114Field
            End Get
            Set
                Me.volume114Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume115() As Decimal
            Get
                Return Me.volume115Field
            End Get
            Set
                Me.volume115Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume116() As Decimal
            Get
                Return Me.volume116Field
            End Get
            Set
                Me.volume116Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume117() As Decimal
            Get
                Return Me.volume117Field
            End Get
            Set
                Me.volume117Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume118() As Decimal
            Get
                Return Me.volume118Field
            End Get
            Set
                Me.volume118Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume119() As Decimal
            Get
                Return Me.volume119Field
            End Get
            Set
                Me.volume119Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume120() As Decimal
            Get
                ' Volume120 is element 126: 120 + 6. A loop that fills columns for Volume101 to
                ' Volume200 starting at zero-based column 106 puts Volume120 in column 125.
                Return Me.volume120Field
            End Get
            Set
                Me.volume120Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume121() As Decimal
            Get
                Return Me.volume121Field
            End Get
            Set
                Me.volume121Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume122() As Decimal
            Get
                Return Me.volume122Field
            End Get
            Set
                Me.volume122Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume123() As Decimal
            Get
                Return Me.volume123Field
            End Get
            Set
                Me.volume123Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume124() As Decimal
            Get
                Return Me.volume124Field
            End Get
            Set
                Me.volume124Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume125() As Decimal
            Get
                Return Me.volume125Field
            End Get
            Set
                Me.volume125Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume126() As Decimal
            Get
                Return Me.volume126Field
            End Get
            Set
                Me.volume126Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume127() As Decimal
            Get
                Return Me.volume127Field
            End Get
            Set
                Me.volume127Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume128() As Decimal
            Get
                Return Me.volume128Field
            End Get
            Set
                Me.volume128Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume129() As Decimal
            Get
                Return Me.volume129Field
            End Get
            Set
                Me.volume129Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume130() As Decimal
            Get
                ' Decimal.Round(value, 2) gives two places with halves to even, so 1.005 becomes
                ' 1.00 and 1.015 becomes 1.02.
                Return Me.volume130Field
            End Get
            Set
                Me.volume130Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume131() As Decimal
            Get
                Return Me.volume131Field
            End Get
            Set
                Me.volume131Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume132() As Decimal
            Get
                Return Me.volume132Field
            End Get
            Set
                Me.volume132Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume133() As Decimal
            Get
                Return Me.volume133Field
            End Get
            Set
                Me.volume133Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume134() As Decimal
            Get
                Return Me.volume134Field
            End Get
            Set
                Me.volume134Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume135() As Decimal
            Get
                Return Me.volume135Field
            End Get
            Set
                Me.volume135Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume136() As Decimal
            Get
                Return Me.volume136Field
            End Get
            Set
                Me.volume136Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume137() As Decimal
            Get
                Return Me.volume137Field
            End Get
            Set
                Me.volume137Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume138() As Decimal
            Get
                Return Me.volume138Field
            End Get
            Set
                Me.volume138Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume139() As Decimal
            Get
                Return Me.volume139Field
            End Get
            Set
                Me.volume139Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume140() As Decimal
            Get
                Return Me.volume140Field
            End Get
            Set
                Me.volume140Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume141() As Decimal
            Get
                Return Me.volume141Field
            End Get
            Set
                Me.volume141Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume142() As Decimal
            Get
                Return Me.volume142Field
            End Get
            Set
                Me.volume142Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume143() As Decimal
            Get
                Return Me.volume143Field
            End Get
            Set
                Me.volume143Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume144() As Decimal
            Get
                Return Me.volume144Field
            End Get
            Set
                Me.volume144Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume145() As Decimal
            Get
                Return Me.volume145Field
            End Get
            Set
                Me.volume145Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume146() As Decimal
            Get
                Return Me.volume146Field
            End Get
            Set
                Me.volume146Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume147() As Decimal
            Get
                Return Me.volume147Field
            End Get
            Set
                Me.volume147Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume148() As Decimal
            Get
                Return Me.volume148Field
            End Get
            Set
                Me.volume148Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume149() As Decimal
            Get
                Return Me.volume149Field
            End Get
            Set
                Me.volume149Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume150() As Decimal
            Get
                ' Volume150 is element 156, halfway through the second block, which holds elements
                ' 107 to 206.
                Return Me.volume150Field
            End Get
            Set
                ' Setting Volume150 to Decimal.MinValue, -79228162514264337593543950335, stores it
                ' unchanged. Subtracting any positive amount from it afterwards throws
                ' OverflowException.
                Me.volume150Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume151() As Decimal
            Get
                Return Me.volume151Field
            End Get
            Set
                Me.volume151Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume152() As Decimal
            Get
                Return Me.volume152Field
            End Get
            Set
                Me.volume152Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume153() As Decimal
            Get
                Return Me.volume153Field
            End Get
            Set
                Me.volume153Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume154() As Decimal
            Get
                Return Me.volume154Field
            End Get
            Set
                Me.volume154Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume155() As Decimal
            Get
                Return Me.volume155Field
            End Get
            Set
                Me.volume155Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume156() As Decimal
            Get
                Return Me.volume156Field
            End Get
            Set
                Me.volume156Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume157() As Decimal
            Get
                Return Me.volume157Field
            End Get
            Set
                Me.volume157Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume158() As Decimal
            Get
                Return Me.volume158Field
            End Get
            Set
                Me.volume158Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume159() As Decimal
            Get
                Return Me.volume159Field
            End Get
            Set
                Me.volume159Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume160() As Decimal
            Get
                ' Volume160 is element 166: 160 + 6. Under Option Strict Off, a caller assigning a
                ' String that is not a number throws InvalidCastException in its own conversion,
                ' before this setter runs.
                Return Me.volume160Field
            End Get
            Set
                Me.volume160Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume161() As Decimal
            Get
                Return Me.volume161Field
            End Get
            Set
                Me.volume161Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume162() As Decimal
            Get
                Return Me.volume162Field
            End Get
            Set
                Me.volume162Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume163() As Decimal
            Get
                Return Me.volume163Field
            End Get
            Set
                Me.volume163Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume164() As Decimal
            Get
                Return Me.volume164Field
            End Get
            Set
                Me.volume164Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume165() As Decimal
            Get
                Return Me.volume165Field
            End Get
            Set
                Me.volume165Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume166() As Decimal
            Get
                Return Me.volume166Field
            End Get
            Set
                Me.volume166Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume167() As Decimal
            Get
                Return Me.volume167Field
            End Get
            Set
                Me.volume167Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume168() As Decimal
            Get
                Return Me.volume168Field
            End Get
            Set
                Me.volume168Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume169() As Decimal
            Get
                Return Me.volume169Field
            End Get
            Set
                Me.volume169Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume170() As Decimal
            Get
                ' Decimal.Compare(Volume169, Volume170) is less than zero when Volume169 is
                ' smaller and zero for equal values such as 4 and 4.000. It is greater than zero
                ' otherwise.
                Return Me.volume170Field
            End Get
            Set
                Me.volume170Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume171() As Decimal
            Get
                Return Me.volume171Field
            End Get
            Set
                Me.volume171Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume172() As Decimal
            Get
                Return Me.volume172Field
            End Get
            Set
                Me.volume172Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume173() As Decimal
            Get
                Return Me.volume173Field
            End Get
            Set
                Me.volume173Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume174() As Decimal
            Get
                Return Me.volume174Field
            End Get
            Set
                Me.volume174Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume175() As Decimal
            Get
                Return Me.volume175Field
            End Get
            Set
                Me.volume175Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume176() As Decimal
            Get
                Return Me.volume176Field
            End Get
            Set
                Me.volume176Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume177() As Decimal
            Get
                Return Me.volume177Field
            End Get
            Set
                Me.volume177Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume178() As Decimal
            Get
                Return Me.volume178Field
            End Get
            Set
                Me.volume178Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume179() As Decimal
            Get
                Return Me.volume179Field
            End Get
            Set
                Me.volume179Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume180() As Decimal
            Get
                ' Volume180 is element 186: 180 + 6, with twenty more volumes after it in the
                ' record.
                Return Me.volume180Field
            End Get
            Set
                Me.volume180Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume181() As Decimal
            Get
                Return Me.volume181Field
            End Get
            Set
                Me.volume181Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume182() As Decimal
            Get
                Return Me.volume182Field
            End Get
            Set
                Me.volume182Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume183() As Decimal
            Get
                Return Me.volume183Field
            End Get
            Set
                Me.volume183Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume184() As Decimal
            Get
                Return Me.volume184Field
            End Get
            Set
                Me.volume184Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume185() As Decimal
            Get
                Return Me.volume185Field
            End Get
            Set
                Me.volume185Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume186() As Decimal
            Get
                Return Me.volume186Field
            End Get
            Set
                Me.volume186Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume187() As Decimal
            Get
                Return Me.volume187Field
            End Get
            Set
                Me.volume187Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume188() As Decimal
            Get
                Return Me.volume188Field
            End Get
            Set
                Me.volume188Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume189() As Decimal
            Get
                Return Me.volume189Field
            End Get
            Set
                Me.volume189Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume190() As Decimal
            Get
                ' Volume190 is element 196, and only ten volumes, Volume191 to Volume200, follow
                ' it in the record.
                Return Me.volume190Field
            End Get
            Set
                Me.volume190Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume191() As Decimal
            Get
                Return Me.volume191Field
            End Get
            Set
                Me.volume191Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume192() As Decimal
            Get
                Return Me.volume192Field
            End Get
            Set
                Me.volume192Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume193() As Decimal
            Get
                Return Me.volume193Field
            End Get
            Set
                Me.volume193Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume194() As Decimal
            Get
                Return Me.volume194Field
            End Get
            Set
                Me.volume194Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume195() As Decimal
            Get
                Return Me.volume195Field
            End Get
            Set
                Me.volume195Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume196() As Decimal
            Get
                Return Me.volume196Field
            End Get
            Set
                Me.volume196Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume197() As Decimal
            Get
                Return Me.volume197Field
            End Get
            Set
                Me.volume197Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume198() As Decimal
            Get
                Return Me.volume198Field
            End Get
            Set
                Me.volume198Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume199() As Decimal
            Get
                ' Volume199 is element 205, the second to last, read just before Volume200.
                Return Me.volume199Field
            End Get
            Set
                Me.volume199Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume200() As Decimal
            Get
                ' Volume names run from Volume1 to Volume200 with no gaps. Building "Volume" & n
                ' for n from 1 to 200 always finds a property. For n = 0 or n = 201,
                ' Type.GetProperty finds none and returns Nothing.
                Return Me.volume200Field
            End Get
            Set
                ' Volume200 is element 206, the last in declaration order: 200 + 6. A loop over n
                ' = 1 To 200 ends here.
                Me.volume200Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Partial Public Class CustomerNotesResponse
        
        ''' <summary>
        ''' CustomerNotesResponse pairs one customer ID with one notes string. The same mapping
        ''' rules as VolumeResponse apply: element names come from property names in the XmlType
        ''' namespace, unknown elements are ignored, and a missing CustomerID reads as 0.
        ''' </summary>
        Private customerIDField As Integer
        
        ''' <summary>
        ''' All notes arrive as one String, and nothing here splits, trims or limits its length. XML
        ''' parsing turns a literal CR LF in element text into LF, so line breaks may come back as
        ''' LF only. A missing element leaves Nothing and an empty element gives an empty string, so
        ''' callers must handle both.
        ''' </summary>
        Private notesField As String
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                ' Returns 0 both for a fresh instance and for a reply without a CustomerID
                ' element. Nothing here ties this ID to the CustomerID of any VolumeResponse, so
                ' matching the two is left to the caller.
                Return Me.customerIDField
            End Get
            Set
                ' Any Integer is stored. Under a caller's Option Strict Off, a Long such as
                ' 3000000000 assigned here throws OverflowException in the caller's conversion
                ' before the setter runs.
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                ' Text comes back unescaped, so markup written as &lt;b&gt; in the reply reads
                ' here as <b>. Code that puts notes into HTML or another markup must encode them
                ' first.
                Return Me.notesField
            End Get
            Set
                ' The value is stored as given, with no trimming or line-break conversion.
                ' Whatever a caller sets is what a later read returns.
                Me.notesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.solnenia.com/")>  _
    Partial Public Class GuestSocialNetworksResponse
        
        ''' <summary>
        ''' GuestSocialNetworksResponse describes one social network link and carries no customer
        ''' ID. The owner is known only from the request that returned it. Callers holding entries
        ''' from several requests must keep that pairing themselves. The same mapping rules as
        ''' VolumeResponse apply: element names come from property names in the XmlType namespace,
        ''' unknown elements are ignored, and a missing SocialNetworkID reads as 0.
        ''' </summary>
        Private socialNetworkIDField As Integer
        
        ''' <summary>
        ''' The description is text from the reply, used as it stands. It may be Nothing when the
        ''' element is missing, or empty when the element is empty.
        ''' </summary>
        Private socialNetworkDescriptionField As String
        
        ''' <summary>
        ''' Url is kept as a String, not a Uri, and is never parsed or checked here. It may be
        ''' Nothing, empty, relative, or not a web address at all. Code that opens it in a browser
        ''' or passes it to a control must check it first.
        ''' </summary>
        Private urlField As String
        
        '''<remarks/>
        Public Property SocialNetworkID() As Integer
            Get
                ' A missing SocialNetworkID element leaves 0, which cannot be told apart from a
                ' sent 0.
                Return Me.socialNetworkIDField
            End Get
            Set
                ' Any Integer is stored, including negatives. Nothing checks it against a list of
                ' known networks.
                Me.socialNetworkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SocialNetworkDescription() As String
            Get
                ' Returns the stored reference, which is Nothing when the reply omitted the
                ' element. String.IsNullOrEmpty covers that case and an empty description
                ' together.
                Return Me.socialNetworkDescriptionField
            End Get
            Set
                ' Stored as given. A description set here is serialized back exactly, with
                ' characters such as & and < escaped by the serializer and restored on reading.
                Me.socialNetworkDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Url() As String
            Get
                ' Uri.TryCreate with UriKind.Absolute returns False for Nothing, an empty string
                ' and a relative path such as "profile/12". That makes it one way to test this
                ' value before use.
                Return Me.urlField
            End Get
            Set
                ' Any string is stored, including Nothing and text that is not a valid address.
                ' The check belongs to whatever code uses the link.
                Me.urlField = value
            End Set
        End Property
    End Class
    
End Namespace
