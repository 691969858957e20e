Namespace VELBERO

    ''' <summary>
    ''' taxInfo is one row inside Taxes.tax. XmlSerializer maps each public property to an element
    ''' of the same name, in the namespace given by XmlType. Renaming a property, or changing that
    ''' namespace, leaves incoming elements unmatched. Unmatched elements are skipped without an
    ''' error, so the property just keeps its default. XmlSerializer also needs a public
    ''' parameterless constructor, which this class gets implicitly; adding a constructor with
    ''' parameters and no parameterless one stops deserialization. Serializable lets the private
    ''' fields be persisted under their field names, so renaming a field breaks any data stored that
    ''' way. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class taxInfo

        ''' <summary>
        ''' None of the Long, Double, Single, Integer or Date properties has a Specified companion,
        ''' so they are always written. When their element is missing they read back as 0 or
        ''' Date.MinValue, which means a sent zero cannot be told apart from an absent value.
        ''' </summary>
        Private ndxField As Long

        ''' <summary>
        ''' org, grp and ven are Strings with no initial value, so each stays Nothing until it is
        ''' set or read. XmlSerializer leaves out a Nothing string when writing. On reading, a
        ''' missing element leaves Nothing, while an empty element gives an empty string, so the two
        ''' cases can still be told apart. The same three names, with the same types, appear on
        ''' voucherInfo, Venue and tm.
        ''' </summary>
        Private orgField As String

        ''' <summary>
        ''' grp is matched to its element by exact, case-sensitive name, as every property here is.
        ''' An incoming Grp or GRP element is skipped, and grp stays Nothing.
        ''' </summary>
        Private grpField As String

        Private venField As String

        ''' <summary>
        ''' lid is a 64-bit Long here and in voucherInfo, Venue and tm, so it copies between those
        ''' classes with no conversion. If the XML holds a value outside the Long range, or text
        ''' that is not an integer, deserialization throws rather than falling back to 0.
        ''' </summary>
        Private lidField As Long

        ''' <summary>
        ''' dat is a real Date, unlike the String dates in the report classes. Its Kind decides
        ''' whether a time-zone offset, a Z or no suffix is written, so a local value and a UTC
        ''' value with the same clock time serialize differently.
        ''' </summary>
        Private datField As Date

        ''' <summary>
        ''' tic is a String here and in betsPaidReportInfo, so matching rows from the two classes is
        ''' a text comparison. Any difference in case or spacing in the sent text makes two
        ''' otherwise equal values differ.
        ''' </summary>
        Private ticField As String

        ''' <summary>
        ''' pay is written through XmlConvert, which always uses a period as the decimal separator
        ''' whatever the thread culture. The XML therefore does not change when the program runs
        ''' under a culture that writes commas.
        ''' </summary>
        Private payField As Double

        ''' <summary>
        ''' exx, taxw and taxa are Single, which holds about seven significant digits; 1234567.89
        ''' stored here is held as 1234567.875. Combining them with the Double pay in arithmetic
        ''' widens the value to Double but does not bring back the lost digits.
        ''' </summary>
        Private exxField As Single

        Private taxwField As Single

        Private taxaField As Single

        ''' <summary>
        ''' This row has its own exm besides the one on Taxes. The two are independent strings, so a
        ''' row can hold a different exm from its wrapper.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' None of the setters in these classes validates anything. A negative ndx or lid is stored
        ''' and serialized unchanged, and only the type of the property limits what can be stored.
        ''' </summary>
        Public Property ndx() As Long
            Get
                Return Me.ndxField
            End Get
            Set
                Me.ndxField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property

        ''' <summary>
        ''' A Long read from XML drops any leading zeros, so a sent 007 reads as 7 and is written
        ''' back as 7. Values that must keep their exact digits belong in the String members
        ''' instead.
        ''' </summary>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a dat written with a Z gives Kind Utc. One written with an offset is converted
        ''' to local time with Kind Local, and one with neither gives Unspecified. Date equality
        ''' with = compares ticks only, so 10:00 Utc and 10:00 Local count as equal even though they
        ''' are different instants.
        ''' </summary>
        Public Property dat() As Date
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set
                Me.ticField = value
            End Set
        End Property

        ''' <summary>
        ''' Double keeps about fifteen significant digits but not exact decimal fractions: 0.1 + 0.2
        ''' gives 0.30000000000000004. Sums of pay values therefore need rounding or a tolerance
        ''' before being compared or shown.
        ''' </summary>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                ' The setter also accepts Double.NaN and the infinities. XmlSerializer writes
                ' these as NaN and INF, and reads those same spellings back.
                Me.payField = value
            End Set
        End Property

        ''' <summary>
        ''' exx is Single here but Double on tm. Code that moves values between the two must
        ''' convert, and going from tm to taxInfo narrows the value to about seven significant
        ''' digits.
        ''' </summary>
        Public Property exx() As Single
            Get
                Return Me.exxField
            End Get
            Set
                Me.exxField = value
            End Set
        End Property

        ''' <summary>
        ''' Once a Single is widened back to Double, its rounding shows. For example, 0.1 stored in
        ''' taxw reads back through CDbl as 0.100000001490116. Assigning a Double result to taxw
        ''' needs CSng when Option Strict is On, and is rounded silently when it is Off.
        ''' </summary>
        Public Property taxw() As Single
            Get
                Return Me.taxwField
            End Get
            Set
                Me.taxwField = value
            End Set
        End Property

        ''' <summary>
        ''' taxw and taxa are each stored as sent. Nothing here computes either one from pay, exx or
        ''' the other, so a row can carry any combination of the three.
        ''' </summary>
        Public Property taxa() As Single
            Get
                Return Me.taxaField
            End Get
            Set
                Me.taxaField = value
            End Set
        End Property

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Taxes wraps a list of taxInfo. The array is written as a tax element with one taxInfo child
    ''' per item, and a null array is left out entirely. On read, an absent tax element leaves the
    ''' property Nothing while an empty one gives a zero-length array, so check for Nothing before
    ''' looping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Taxes

        ''' <summary>
        ''' The wrapper exm is separate from the exm on each taxInfo row, and nothing here copies
        ''' one into the other.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' ntx is a separate field, and nothing in this class keeps it equal to tax.Length, so loop
        ''' over the array itself rather than trusting the count.
        ''' </summary>
        Private ntxField As Integer

        Private taxField() As taxInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        ''' <summary>
        ''' Trusting ntx can fail with a worked case: ntx 3 with only two rows makes For i = 0 To
        ''' ntx - 1 reach tax(2) and throw IndexOutOfRangeException. ntx 1 with two rows silently
        ''' skips the second row.
        ''' </summary>
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property

        ''' <summary>
        ''' Each child element inside tax is named after the taxInfo class. Renaming that class
        ''' changes what the reader looks for, so rows in previously written XML are skipped without
        ''' an error.
        ''' </summary>
        Public Property tax() As taxInfo()
            Get
                ' The getter hands back the stored array itself, not a copy. Assigning tax(0)
                ' through it replaces the row inside this object, and so does any sort done on the
                ' returned array.
                Return Me.taxField
            End Get
            Set
                ' The setter keeps the array reference it is given, so later changes to that array
                ' show through tax.
                Me.taxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' voucherInfo is one row in Vouchers.vcr. sdt and edt are Dates, so the Kind rule on
    ''' taxInfo.dat applies to them too. amt, pay and bal are Doubles stored exactly as given;
    ''' nothing in this class checks that they agree with one another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class voucherInfo

        ''' <summary>
        ''' This row's exm is independent of the exm on the Vouchers wrapper that holds it.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' vid, lid and ldx are three separate Long values. No code in this class relates them or
        ''' checks that any of them is unique across the rows of a Vouchers.
        ''' </summary>
        Private vidField As Long

        Private orgField As String

        Private grpField As String

        Private venField As String

        ''' <summary>
        ''' cid is a Long here, in Venue and in tm, so it can be assigned directly between those
        ''' classes.
        ''' </summary>
        Private cidField As Long

        ''' <summary>
        ''' acc and pin are text, so leading zeros or other characters in what is sent are kept
        ''' exactly. A Long member would drop those zeros on read.
        ''' </summary>
        Private accField As String

        Private pinField As String

        ''' <summary>
        ''' sdt and edt are independent, and nothing checks that sdt is at or before edt. If both
        ''' were never set, they both hold Date.MinValue, so a range test d &gt;= sdt AndAlso d
        ''' &lt;= edt is true only for Date.MinValue itself.
        ''' </summary>
        Private sdtField As Date

        Private edtField As Date

        ''' <summary>
        ''' amt, pay and bal are Doubles, so an exact equality check between them can fail by a tiny
        ''' margin. For example, amt 1.1 minus pay 1.0 gives 0.10000000000000009, which is not equal
        ''' to a bal of 0.1. Round the values or compare within a tolerance.
        ''' </summary>
        Private amtField As Double

        Private payField As Double

        Private balField As Double

        Private lidField As Long

        Private ldxField As Long

        ''' <summary>
        ''' flg is an Integer here, in Venue and in tm, so it copies directly between them. A value
        ''' above 2147483647 in the XML makes reading throw instead of wrapping around.
        ''' </summary>
        Private flgField As Integer

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property vid() As Long
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty sdt element, with no text, is not read as Date.MinValue. It fails to parse as a
        ''' date and makes deserialization throw. Only an absent element leaves the default.
        ''' </summary>
        Public Property sdt() As Date
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property

        Public Property edt() As Date
            Get
                Return Me.edtField
            End Get
            Set
                Me.edtField = value
            End Set
        End Property

        ''' <summary>
        ''' amt takes any Double, including negative values, and keeps it exactly as given. Any sign
        ''' rules are up to the code that fills or reads it.
        ''' </summary>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property

        ''' <summary>
        ''' bal has the same name and Double type on Venue and tm. Values copy between the three
        ''' classes without conversion, but nothing keeps them in step once they are copied.
        ''' </summary>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property

        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty flg element does not read as 0. Empty text cannot be parsed as an int, so
        ''' reading throws. Only an absent element leaves the default 0.
        ''' </summary>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' In Vouchers, nov is not tied to vcr.Length. vcr is written as a vcr element holding
    ''' voucherInfo children, and it may be Nothing after reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Vouchers

        ''' <summary>
        ''' exm on Vouchers is separate from the exm on each voucherInfo in vcr.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' For Each over vcr handles any array length, but it throws NullReferenceException when
        ''' vcr is Nothing. A loop bounded by nov can also overrun or fall short of the real array.
        ''' </summary>
        Private novField As Integer

        Private vcrField() As voucherInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nov() As Integer
            Get
                Return Me.novField
            End Get
            Set
                Me.novField = value
            End Set
        End Property

        ''' <summary>
        ''' The child elements inside vcr take their name from the voucherInfo class. Renaming the
        ''' class makes rows in previously written XML go unread, without any error.
        ''' </summary>
        Public Property vcr() As voucherInfo()
            Get
                ' The stored array is returned by reference, so changing an element through this
                ' getter changes this Vouchers object as well.
                Return Me.vcrField
            End Get
            Set
                Me.vcrField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' betsPaidReportInfo keeps cdt and ctm as Strings, not Dates, so they pass through unparsed in
    ''' whatever format the service sends. Sorting them as text matches time order only when that
    ''' format is fixed-width with the most significant part first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class betsPaidReportInfo

        Private ticField As String

        ''' <summary>
        ''' cdt and ctm are separate strings. Building a Date from them means parsing both and
        ''' combining the results, and this class does no parsing and reports no parse failure.
        ''' </summary>
        Private cdtField As String

        ''' <summary>
        ''' Sorting as text can put times in the wrong order. For example, 9:05 sorts after 10:00
        ''' because the character 9 is greater than 1, while 09:05 sorts correctly before 10:00.
        ''' </summary>
        Private ctmField As String

        ''' <summary>
        ''' pay is a Double here, unlike the String pay in raceresultinfo. Rows from the two classes
        ''' cannot be added together without parsing the String side first.
        ''' </summary>
        Private payField As Double

        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set
                Me.ticField = value
            End Set
        End Property

        Public Property cdt() As String
            Get
                Return Me.cdtField
            End Get
            Set
                Me.cdtField = value
            End Set
        End Property

        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set
                Me.ctmField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores whatever Double it is given, NaN included. A NaN pay makes any sum
        ''' over betsPaid come out as NaN.
        ''' </summary>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' In BetsPaidReport, cnt is stored independently of betsPaid.Length. The rows are written as
    ''' betsPaidReportInfo elements under a betsPaid wrapper, and the array may be Nothing after
    ''' reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class BetsPaidReport

        Private exmField As String

        ''' <summary>
        ''' cnt is written and read as its own element. Setting betsPaid does not update it, and a
        ''' cnt of 0 does not mean betsPaid is empty.
        ''' </summary>
        Private cntField As Integer

        Private betsPaidField() As betsPaidReportInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property

        ''' <summary>
        ''' Each row inside betsPaid is written as an element named after the betsPaidReportInfo
        ''' class. The getter returns the stored array itself, so changes made through it stay in
        ''' this object.
        ''' </summary>
        Public Property betsPaid() As betsPaidReportInfo()
            Get
                Return Me.betsPaidField
            End Get
            Set
                Me.betsPaidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' poolsReportInfo keeps dat as text rather than a Date. rac, mtn and imp are Integers and read
    ''' as 0 when their elements are missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class poolsReportInfo

        ''' <summary>
        ''' tpl, dat and trk are Strings here and in raceresultinfo, so values from the two classes
        ''' can be compared as text without conversion.
        ''' </summary>
        Private tplField As String

        ''' <summary>
        ''' rac is an Integer here, in raceresultinfo, matchRaceInfo and RaceResult, so these values
        ''' compare directly. A value outside the Integer range in the XML makes reading throw.
        ''' </summary>
        Private racField As Integer

        ''' <summary>
        ''' mtn and imp are plain Integers with no Specified companion. A 0 read back cannot show
        ''' whether the element was sent as 0 or left out.
        ''' </summary>
        Private mtnField As Integer

        Private datField As String

        Private trkField As String

        Private impField As Integer

        ''' <summary>
        ''' mmm is carried as text, exactly as sent, and nothing in this class reads or checks its
        ''' content.
        ''' </summary>
        Private mmmField As String

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property mtn() As Integer
            Get
                Return Me.mtnField
            End Get
            Set
                Me.mtnField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property

        Public Property imp() As Integer
            Get
                Return Me.impField
            End Get
            Set
                Me.impField = value
            End Set
        End Property

        Public Property mmm() As String
            Get
                Return Me.mmmField
            End Get
            Set
                Me.mmmField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' PoolsReport follows the same wrapper pattern: cnt and pools.Length are not linked, and pools
    ''' may be Nothing after reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class PoolsReport

        Private exmField As String

        ''' <summary>
        ''' cnt is independent of the length of pools. Code should take the row count from pools
        ''' itself, after checking that pools is not Nothing.
        ''' </summary>
        Private cntField As Integer

        Private poolsField() As poolsReportInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property

        ''' <summary>
        ''' The rows are written as poolsReportInfo elements under a pools wrapper, named after the
        ''' class. The getter hands out the stored array rather than a copy.
        ''' </summary>
        Public Property pools() As poolsReportInfo()
            Get
                Return Me.poolsField
            End Get
            Set
                Me.poolsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Tote is a single record, not a list. win, plc, shw, qui, exa, dbl and ptd are all Strings,
    ''' so any figures in them must be parsed before arithmetic. crc and mtp read as 0 when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Tote

        Private exmField As String

        ''' <summary>
        ''' tid is a String here and in raceresultinfo, matchRaceInfo and tidinfo, so matching a
        ''' Tote to those rows is a text comparison of the values as sent.
        ''' </summary>
        Private tidField As String

        ''' <summary>
        ''' crc and mtp are separate stored Integers, and nothing here derives either one from the
        ''' String members. An empty crc element throws on read rather than giving 0.
        ''' </summary>
        Private crcField As Integer

        Private mtpField As Integer

        ''' <summary>
        ''' win, plc and shw share their names and String type with raceresultinfo. Double.TryParse
        ''' with CultureInfo.InvariantCulture returns False for Nothing or non-numeric text, where
        ''' Double.Parse would throw.
        ''' </summary>
        Private winField As String

        Private plcField As String

        Private shwField As String

        Private quiField As String

        Private exaField As String

        ''' <summary>
        ''' dbl is a String like the members around it, so it needs the same parsing before any
        ''' arithmetic.
        ''' </summary>
        Private dblField As String

        ''' <summary>
        ''' ptd is stored as sent, and nothing here checks it against win, plc or shw.
        ''' </summary>
        Private ptdField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property

        Public Property crc() As Integer
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property

        Public Property mtp() As Integer
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property

        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property

        Public Property plc() As String
            Get
                Return Me.plcField
            End Get
            Set
                Me.plcField = value
            End Set
        End Property

        Public Property shw() As String
            Get
                Return Me.shwField
            End Get
            Set
                Me.shwField = value
            End Set
        End Property

        Public Property qui() As String
            Get
                Return Me.quiField
            End Get
            Set
                Me.quiField = value
            End Set
        End Property

        Public Property exa() As String
            Get
                Return Me.exaField
            End Get
            Set
                Me.exaField = value
            End Set
        End Property

        Public Property dbl() As String
            Get
                Return Me.dblField
            End Get
            Set
                Me.dblField = value
            End Set
        End Property

        Public Property ptd() As String
            Get
                Return Me.ptdField
            End Get
            Set
                Me.ptdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' raceresultinfo is one row in RaceResult.res. Here win, plc, shw and pay are Strings, while
    ''' pay in taxInfo and voucherInfo is Double, so figures must be parsed before any arithmetic.
    ''' Parsing depends on culture: "2,50" parsed as a Double under the invariant culture reads as
    ''' 250, because the comma is taken as a group separator.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class raceresultinfo

        ''' <summary>
        ''' srt is stored as sent. The rows in res keep the order of their elements in the XML, and
        ''' nothing here sorts them by srt, so ordering by srt means sorting the array first.
        ''' </summary>
        Private srtField As Integer

        ''' <summary>
        ''' dat is kept as text here too, so parsing it into a Date depends on the format sent and
        ''' on the culture used to parse it.
        ''' </summary>
        Private datField As String

        Private tidField As String

        ''' <summary>
        ''' tcd, sig, spt, tps and tpl are Strings carried through unchanged. tcd and tps also
        ''' appear on matchRaceInfo with the same type.
        ''' </summary>
        Private tcdField As String

        Private racField As Integer

        Private sigField As String

        Private sptField As String

        Private trkField As String

        Private tpsField As String

        Private tplField As String

        ''' <summary>
        ''' dol, txt, nam and img are plain text members. None of them is parsed or checked, and
        ''' each one stays Nothing when its element is absent.
        ''' </summary>
        Private dolField As String

        Private txtField As String

        Private namField As String

        Private imgField As String

        ''' <summary>
        ''' fin is an Integer, so a missing element and a sent zero both read as 0.
        ''' </summary>
        Private finField As Integer

        Private winField As String

        Private plcField As String

        Private shwField As String

        ''' <summary>
        ''' pay here is a String. Summing rows means parsing each value, and one row that does not
        ''' parse stops a Double.Parse loop with a FormatException, while TryParse lets that row be
        ''' skipped.
        ''' </summary>
        Private payField As String

        Public Property srt() As Integer
            Get
                Return Me.srtField
            End Get
            Set
                Me.srtField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property

        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property

        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property

        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property

        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property

        ''' <summary>
        ''' fin is an Integer, so an empty fin element does not give 0. It fails to parse and makes
        ''' the whole read throw.
        ''' </summary>
        Public Property fin() As Integer
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property

        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property

        Public Property plc() As String
            Get
                Return Me.plcField
            End Get
            Set
                Me.plcField = value
            End Set
        End Property

        Public Property shw() As String
            Get
                Return Me.shwField
            End Get
            Set
                Me.shwField = value
            End Set
        End Property

        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' RaceResult holds nre, its own rac and the res rows. nre is not tied to res.Length. rac here
    ''' is a separate value from the rac on each row, and nothing here makes the two agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class RaceResult

        Private exmField As String

        ''' <summary>
        ''' A loop bounded by nre can run past the end of res, or stop before it. The rows are
        ''' reached through res.
        ''' </summary>
        Private nreField As Integer

        ''' <summary>
        ''' rac on RaceResult and the rac on each row are both Integers. A filter such as r.rac =
        ''' rac keeps only the rows whose value matches; a row with a different rac is kept in res,
        ''' not rejected.
        ''' </summary>
        Private racField As Integer

        Private resField() As raceresultinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nre() As Integer
            Get
                Return Me.nreField
            End Get
            Set
                Me.nreField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        ''' <summary>
        ''' Elements inside res are named after the raceresultinfo class, so renaming that class
        ''' leaves rows in earlier XML unread. The stored array is returned by reference.
        ''' </summary>
        Public Property res() As raceresultinfo()
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Venue is a single record, not a list. bal is a Double and flg an Integer, and both read as 0
    ''' when absent. Its fields overlap with those of tm, but the two are unrelated types, so moving
    ''' data between them means copying field by field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Venue

        ''' <summary>
        ''' Venue has exm but tm does not, and tm has kal and lgo that Venue lacks. A field-by-field
        ''' copy between the two therefore drops those members in each direction.
        ''' </summary>
        Private exmField As String

        Private orgField As String

        Private grpField As String

        Private venField As String

        Private lidField As Long

        ''' <summary>
        ''' typ is a String here and on tm, with no set of allowed values enforced. Any text, or
        ''' Nothing, is accepted.
        ''' </summary>
        Private typField As String

        ''' <summary>
        ''' bal has no Specified companion, so a Venue read without a bal element holds 0.0, the
        ''' same as one sent with bal 0.
        ''' </summary>
        Private balField As Double

        Private cidField As Long

        Private accField As String

        Private pinField As String

        ''' <summary>
        ''' job, tx1 and tx2 are text carried as sent, with no length or format check in this class.
        ''' </summary>
        Private jobField As String

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' flg is stored whole as an Integer. Nothing here interprets individual values or bits of
        ''' it.
        ''' </summary>
        Private flgField As Integer

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property

        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property

        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property

        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' matchRaceInfo is one row in matchEventInfo.mri. tas, tbs, tks and tk2 are Integers, and dvn,
    ''' grs, net, dv2, gr2 and ne2 are Doubles. All of them read as 0 when missing, so a 0 does not
    ''' prove the value was sent. dat and lte are kept as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class matchRaceInfo

        ''' <summary>
        ''' Each matchRaceInfo carries its own exm, separate from the exm on matchEventInfo and on
        ''' SoccerResults.
        ''' </summary>
        Private exmField As String

        Private tcdField As String

        ''' <summary>
        ''' The row dat is text separate from matchEventInfo.dat, and nothing makes a row's dat
        ''' agree with its event's dat.
        ''' </summary>
        Private datField As String

        Private tidField As String

        ''' <summary>
        ''' lte is a String, so any time or status it holds must be parsed by the caller.
        ''' </summary>
        Private lteField As String

        Private racField As Integer

        Private tpsField As String

        ''' <summary>
        ''' mtc is an Integer like rac and reads as 0 when missing. An empty mtc element throws on
        ''' read.
        ''' </summary>
        Private mtcField As Integer

        ''' <summary>
        ''' tam and tbm are Strings, each followed by an Integer, tas and tbs. Nothing here links a
        ''' text member to the number after it.
        ''' </summary>
        Private tamField As String

        Private tasField As Integer

        Private tbmField As String

        Private tbsField As Integer

        ''' <summary>
        ''' dvn and dv2, tks and tk2, grs and gr2, and net and ne2 form parallel pairs with matching
        ''' types. No code here relates the two members of a pair or any pair to another.
        ''' </summary>
        Private dvnField As Double

        Private tksField As Integer

        Private comField As String

        Private grsField As Double

        ''' <summary>
        ''' net is stored, not computed from grs. A row with grs 100 and net 100 is as acceptable to
        ''' this class as one with net 0.
        ''' </summary>
        Private netField As Double

        Private dv2Field As Double

        Private tk2Field As Integer

        Private gr2Field As Double

        Private ne2Field As Double

        ''' <summary>
        ''' sts is text stored as sent, and no set of allowed values is enforced here.
        ''' </summary>
        Private stsField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property

        Public Property lte() As String
            Get
                Return Me.lteField
            End Get
            Set
                Me.lteField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property

        Public Property mtc() As Integer
            Get
                Return Me.mtcField
            End Get
            Set
                Me.mtcField = value
            End Set
        End Property

        Public Property tam() As String
            Get
                Return Me.tamField
            End Get
            Set
                Me.tamField = value
            End Set
        End Property

        Public Property tas() As Integer
            Get
                Return Me.tasField
            End Get
            Set
                Me.tasField = value
            End Set
        End Property

        Public Property tbm() As String
            Get
                Return Me.tbmField
            End Get
            Set
                Me.tbmField = value
            End Set
        End Property

        Public Property tbs() As Integer
            Get
                Return Me.tbsField
            End Get
            Set
                Me.tbsField = value
            End Set
        End Property

        Public Property dvn() As Double
            Get
                Return Me.dvnField
            End Get
            Set
                Me.dvnField = value
            End Set
        End Property

        Public Property tks() As Integer
            Get
                Return Me.tksField
            End Get
            Set
                Me.tksField = value
            End Set
        End Property

        Public Property com() As String
            Get
                Return Me.comField
            End Get
            Set
                Me.comField = value
            End Set
        End Property

        Public Property grs() As Double
            Get
                Return Me.grsField
            End Get
            Set
                Me.grsField = value
            End Set
        End Property

        Public Property net() As Double
            Get
                Return Me.netField
            End Get
            Set
                Me.netField = value
            End Set
        End Property

        Public Property dv2() As Double
            Get
                Return Me.dv2Field
            End Get
            Set
                Me.dv2Field = value
            End Set
        End Property

        Public Property tk2() As Integer
            Get
                Return Me.tk2Field
            End Get
            Set
                Me.tk2Field = value
            End Set
        End Property

        Public Property gr2() As Double
            Get
                Return Me.gr2Field
            End Get
            Set
                Me.gr2Field = value
            End Set
        End Property

        Public Property ne2() As Double
            Get
                Return Me.ne2Field
            End Get
            Set
                Me.ne2Field = value
            End Set
        End Property

        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' matchEventInfo groups matchRaceInfo rows under mri, and nri is stored separately from
    ''' mri.Length. This class itself sits inside SoccerResults.mei, which gives two levels of
    ''' arrays; either level may be Nothing after reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class matchEventInfo

        Private exmField As String

        ''' <summary>
        ''' dat on the event is kept as text. It is separate from the dat on each matchRaceInfo in
        ''' mri.
        ''' </summary>
        Private datField As String

        ''' <summary>
        ''' nri can differ from mri.Length. A loop bounded by nri can throw
        ''' IndexOutOfRangeException, or miss rows.
        ''' </summary>
        Private nriField As Integer

        Private mriField() As matchRaceInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property nri() As Integer
            Get
                Return Me.nriField
            End Get
            Set
                Me.nriField = value
            End Set
        End Property

        ''' <summary>
        ''' The items in mri are written as matchRaceInfo elements. The getter returns the stored
        ''' array, so edits made through it change this event.
        ''' </summary>
        Public Property mri() As matchRaceInfo()
            Get
                Return Me.mriField
            End Get
            Set
                Me.mriField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SoccerResults is the top of that nesting, and nei is not tied to mei.Length. Walking the
    ''' results means checking mei, and each mri under it, for Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class SoccerResults

        Private exmField As String

        ''' <summary>
        ''' nei is stored on its own and read as 0 when missing. An empty mei element gives a
        ''' zero-length array, so a loop over mei simply does not run.
        ''' </summary>
        Private neiField As Integer

        Private meiField() As matchEventInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nei() As Integer
            Get
                Return Me.neiField
            End Get
            Set
                Me.neiField = value
            End Set
        End Property

        ''' <summary>
        ''' The elements of mei are named after the matchEventInfo class, so renaming that class
        ''' breaks reading of XML written before the rename.
        ''' </summary>
        Public Property mei() As matchEventInfo()
            Get
                Return Me.meiField
            End Get
            Set
                Me.meiField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' tm is one entry in Terminals.trm and is written as a tm element. Most of its fields are
    ''' Strings carried as sent. The group from exr to sxx is Double, and uv is an array of Single.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class tm

        ''' <summary>
        ''' dat on tm is a String, unlike the Date-typed dat on taxInfo.
        ''' </summary>
        Private datField As String

        ''' <summary>
        ''' rep through exc are Strings holding whatever text is sent. None of them is parsed or
        ''' checked in this class, and each one stays Nothing when absent.
        ''' </summary>
        Private repField As String

        Private tvcField As String

        Private hlpField As String

        Private totField As String

        Private pdfField As String

        Private hubField As String

        Private cmyField As String

        Private sysField As String

        Private webField As String

        Private navField As String

        Private vgpField As String

        Private pwdField As String

        Private excField As String

        ''' <summary>
        ''' exr is a Double, but the next member, ext, is a String. The Double members from exr to
        ''' sxx are not all of one type, so code that treats them as one numeric block must skip
        ''' ext.
        ''' </summary>
        Private exrField As Double

        Private extField As String

        Private exoField As Double

        Private exyField As Double

        Private exzField As Double

        ''' <summary>
        ''' exx is a Double here and a Single on taxInfo. Copying from tm to taxInfo narrows the
        ''' value and needs CSng when Option Strict is On.
        ''' </summary>
        Private exxField As Double

        Private exwField As Double

        Private exvField As Double

        Private exuField As Double

        ''' <summary>
        ''' sxx and the other Doubles are written with a period as the decimal separator whatever
        ''' the culture. A comma-separated value in incoming XML makes reading throw.
        ''' </summary>
        Private sxxField As Double

        ''' <summary>
        ''' uv is written as a uv element with one float child per value, and each value keeps about
        ''' seven significant digits. A missing uv reads back as Nothing rather than as an empty
        ''' array.
        ''' </summary>
        Private uvField() As Single

        ''' <summary>
        ''' lid, org, grp, ven, typ, bal, cid, acc, pin, job, tx1, tx2 and flg match Venue in both
        ''' name and type, so they copy over with plain assignments.
        ''' </summary>
        Private lidField As Long

        Private orgField As String

        Private grpField As String

        Private venField As String

        Private typField As String

        Private balField As Double

        Private cidField As Long

        Private accField As String

        Private pinField As String

        Private jobField As String

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' kal and lgo exist only on tm among these classes, so copying tm data into a Venue has
        ''' nowhere to put them.
        ''' </summary>
        Private kalField As String

        Private flgField As Integer

        Private lgoField As String

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property rep() As String
            Get
                Return Me.repField
            End Get
            Set
                Me.repField = value
            End Set
        End Property

        Public Property tvc() As String
            Get
                Return Me.tvcField
            End Get
            Set
                Me.tvcField = value
            End Set
        End Property

        Public Property hlp() As String
            Get
                Return Me.hlpField
            End Get
            Set
                Me.hlpField = value
            End Set
        End Property

        Public Property tot() As String
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property

        Public Property pdf() As String
            Get
                Return Me.pdfField
            End Get
            Set
                Me.pdfField = value
            End Set
        End Property

        Public Property hub() As String
            Get
                Return Me.hubField
            End Get
            Set
                Me.hubField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property

        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set
                Me.sysField = value
            End Set
        End Property

        Public Property web() As String
            Get
                Return Me.webField
            End Get
            Set
                Me.webField = value
            End Set
        End Property

        Public Property nav() As String
            Get
                Return Me.navField
            End Get
            Set
                Me.navField = value
            End Set
        End Property

        Public Property vgp() As String
            Get
                Return Me.vgpField
            End Get
            Set
                Me.vgpField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
            End Set
        End Property

        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
            End Set
        End Property

        Public Property exr() As Double
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property

        Public Property ext() As String
            Get
                Return Me.extField
            End Get
            Set
                Me.extField = value
            End Set
        End Property

        Public Property exo() As Double
            Get
                Return Me.exoField
            End Get
            Set
                Me.exoField = value
            End Set
        End Property

        Public Property exy() As Double
            Get
                Return Me.exyField
            End Get
            Set
                Me.exyField = value
            End Set
        End Property

        Public Property exz() As Double
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
            End Set
        End Property

        Public Property exx() As Double
            Get
                Return Me.exxField
            End Get
            Set
                Me.exxField = value
            End Set
        End Property

        Public Property exw() As Double
            Get
                Return Me.exwField
            End Get
            Set
                Me.exwField = value
            End Set
        End Property

        Public Property exv() As Double
            Get
                Return Me.exvField
            End Get
            Set
                Me.exvField = value
            End Set
        End Property

        Public Property exu() As Double
            Get
                Return Me.exuField
            End Get
            Set
                Me.exuField = value
            End Set
        End Property

        Public Property sxx() As Double
            Get
                Return Me.sxxField
            End Get
            Set
                Me.sxxField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored Single array, so writing uv(i) through it changes this tm
        ''' directly. A caller that needs a separate copy must clone the array.
        ''' </summary>
        Public Property uv() As Single()
            Get
                Return Me.uvField
            End Get
            Set
                ' The setter keeps the array reference it is given. Later edits to the caller's
                ' array show up in uv and in the XML written afterwards.
                Me.uvField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property

        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property

        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set
                Me.tx2Field = value
            End Set
        End Property

        Public Property kal() As String
            Get
                Return Me.kalField
            End Get
            Set
                Me.kalField = value
            End Set
        End Property

        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property

        Public Property lgo() As String
            Get
                Return Me.lgoField
            End Get
            Set
                Me.lgoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' In Terminals, cnt is not tied to trm.Length. org here is stored separately from the org on
    ''' each tm, and nothing here keeps them equal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Terminals

        Private exmField As String

        ''' <summary>
        ''' org on Terminals and the org on each tm are independent strings. A Terminals can hold
        ''' rows whose org differs from its own.
        ''' </summary>
        Private orgField As String

        ''' <summary>
        ''' cnt can differ from trm.Length. Code should loop over trm after checking that it is not
        ''' Nothing.
        ''' </summary>
        Private cntField As Integer

        Private trmField() As tm

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry in trm is written as an element named tm, after the class. The getter returns
        ''' the stored array rather than a copy.
        ''' </summary>
        Public Property trm() As tm()
            Get
                Return Me.trmField
            End Get
            Set
                Me.trmField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DateSummaryinfo is one row in DateSummary.trx and carries its own cur text. avg is stored
    ''' exactly as sent and is not derived from amt and cnt; amt 150 with cnt 4 does not force avg
    ''' to be 37.5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class DateSummaryinfo

        ''' <summary>
        ''' dat is text here, and nothing checks that the rows in a DateSummary have distinct dat
        ''' values.
        ''' </summary>
        Private datField As String

        ''' <summary>
        ''' cur is stored per row. Nothing in this class compares the cur values of different rows,
        ''' so rows with different cur values sit side by side unchecked.
        ''' </summary>
        Private curField As String

        ''' <summary>
        ''' Recomputing an average from cnt needs care when cnt is 0. In VB, / on Doubles does not
        ''' throw: amt 150 with cnt 0 gives positive infinity, and amt 0 with cnt 0 gives NaN.
        ''' </summary>
        Private cntField As Integer

        Private amtField As Double

        Private payField As Double

        ''' <summary>
        ''' rfd is a Double stored as sent. Nothing here relates it to amt or pay.
        ''' </summary>
        Private rfdField As Double

        Private avgField As Double

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property

        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property

        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DateSummary carries totals (cnt, amt, pay, rfd, avg) alongside the trx rows, and nothing
    ''' here sums the rows into those totals. curMisMatch is a Boolean that reads as False when its
    ''' element is missing, so an absent flag looks the same as a false one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class DateSummary

        Private exmField As String

        ''' <summary>
        ''' nvn is an Integer stored independently of the rows in trx and of cnt.
        ''' </summary>
        Private nvnField As Integer

        ''' <summary>
        ''' The totals do not have to match the rows. For example, rows with cnt 2 and cnt 3 under a
        ''' total cnt of 4 are accepted as they are.
        ''' </summary>
        Private cntField As Integer

        Private amtField As Double

        Private payField As Double

        Private rfdField As Double

        Private avgField As Double

        ''' <summary>
        ''' curMisMatch is set only from the XML or by a caller, and nothing here compares the cur
        ''' values in trx to set it. On read, only true, false, 1 and 0 are accepted, so a sent True
        ''' with a capital letter makes deserialization throw.
        ''' </summary>
        Private curMisMatchField As Boolean

        ''' <summary>
        ''' The rows are written as DateSummaryinfo elements inside a trx wrapper, named after the
        ''' class. When trx is Nothing, the wrapper is left out of the written XML.
        ''' </summary>
        Private trxField() As DateSummaryinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property

        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property

        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter keeps the array reference it is given, so changes made to that array
        ''' afterwards show through trx.
        ''' </summary>
        Public Property trx() As DateSummaryinfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' In tidinfo, cnt, amt and pay read as 0 when missing. avg is a Single while amt and pay are
    ''' Doubles, so avg keeps only about seven significant digits; 1234.5678 is held as roughly
    ''' 1234.5677.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class tidinfo

        ''' <summary>
        ''' tid and trk are Strings carried as sent, with the same names and type as on
        ''' raceresultinfo.
        ''' </summary>
        Private tidField As String

        Private trkField As String

        Private cntField As Integer

        ''' <summary>
        ''' cur is kept per tidinfo entry, and this class does not check it against any other value.
        ''' </summary>
        Private curField As String

        Private amtField As Double

        Private payField As Double

        ''' <summary>
        ''' DateSummaryinfo.avg is a Double but this avg is a Single. Copying the first into the
        ''' second narrows the value, which needs CSng when Option Strict is On and drops digits
        ''' past about seven.
        ''' </summary>
        Private avgField As Single

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property

        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property

        ''' <summary>
        ''' avg is stored as given and not recomputed from amt and cnt. A caller who derives it
        ''' should decide what to do when cnt is 0, since the Double division gives infinity or NaN.
        ''' </summary>
        Public Property avg() As Single
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class

End Namespace
