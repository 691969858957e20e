' Defines plain data classes that XmlSerializer maps to and from XML elements in one namespace;
' each public property becomes a child element of the same name and is backed by one private
' field, with no checks or derived values. The types nest into trees. DayReport holds sptinfo,
' tpsinfo and tidinfo arrays, and VenueSummary holds VenueSummaryinfo rows. Transactions holds
' transactioninfo rows, which hold exchangeinfo rows. RaceResults holds racesInfo, which holds
' resultsinfo, and Runners holds racrunnersinfo, which holds racruninfo; runsExtended stands
' alone. No class shares state with another and no call order is required.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    ''' <summary>
    ''' Serializable lets runtime formatters copy the private fields, and DebuggerStepThrough makes
    ''' the debugger step over these one-line accessors. DesignerCategory("code") keeps the IDE from
    ''' opening the class in a designer view. XmlType puts the type in the service namespace, so the
    ''' type name and namespace must match what the other side of the exchange expects.
    ''' </summary>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class sptinfo
        
        ''' <summary>
        ''' Serializable-based formatters store these private backing fields, whereas XmlSerializer
        ''' sees only the public properties. Renaming a field therefore changes binary-serialized
        ''' data but not the XML, and renaming a property changes the XML element name.
        ''' </summary>
        Private vspField As String
        
        ''' <summary>
        ''' An unset string stays Nothing and XmlSerializer writes no element for it, while an empty
        ''' string is written as an empty element. On reading, the two cases come back as Nothing
        ''' and "" respectively, so callers must check for both.
        ''' </summary>
        Private sptField As String
        
        ''' <summary>
        ''' Integer fields default to 0 and are always written, so a reader cannot tell a 0 that was
        ''' sent from an element that was missing. Element text that is not a whole number, or that
        ''' falls outside -2,147,483,648 to 2,147,483,647, makes deserialization throw.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' cur is plain text, not a numeric or enum type, so comparing it with another row's cur
        ''' (for example a transactioninfo's) is a string comparison whose rules the caller picks.
        ''' Nothing here trims or normalizes case.
        ''' </summary>
        Private curField As String
        
        ''' <summary>
        ''' amt and pay are Double, so binary rounding applies: 0.1 + 0.2 gives 0.30000000000000004.
        ''' Sums over many rows can therefore drift by tiny fractions that show up when totals are
        ''' compared with =.
        ''' </summary>
        Private amtField As Double
        
        ''' <summary>
        ''' pay has the same Double precision as amt, but nothing here links the two or derives one
        ''' from the other; each holds whatever was assigned or read.
        ''' </summary>
        Private payField As Double
        
        ''' <summary>
        ''' avg is Single, which holds about 7 significant digits, unlike the Double avg of
        ''' VenueSummaryinfo. Because Option Strict is Off, assigning a Double compiles and narrows
        ''' silently; for example, 16777217.0 becomes 16777216.
        ''' </summary>
        Private avgField As Single
        
        '''<remarks/>
        Public Property vsp() As String
            Get
                Return Me.vspField
            End Get
            Set
                ' Setters store the value exactly as given, with no range, null or format check,
                ' so a negative count or a Nothing string is kept and later serialized as is.
                Me.vspField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Single
            Get
                ' Reading avg returns the narrowed Single, and widening it back to Double exposes
                ' binary noise: a Single holding 0.1 reads as 0.100000001490116 once converted to
                ' Double.
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class tpsinfo
        
        ''' <summary>
        ''' tpsinfo repeats sptinfo's cnt, cur, amt, pay and avg with the same types and differs
        ''' only in its two leading strings, tps and tpl instead of vsp and spt. The two classes
        ''' share no base type, so code handling both must read or copy them member by member.
        ''' </summary>
        Private tpsField As String
        
        ''' <summary>
        ''' tpl is also a String in resultsinfo, so matching rows of the two types on it is a plain
        ''' string comparison decided by the caller.
        ''' </summary>
        Private tplField As String
        
        ''' <summary>
        ''' With Option Strict Off, a Double assigned to this Integer is rounded to even, so 2.5
        ''' becomes 2 and 3.5 becomes 4. A value beyond Integer range throws OverflowException at
        ''' the assignment.
        ''' </summary>
        Private cntField As Integer
        
        Private curField As String
        
        ''' <summary>
        ''' Double values are written in culture-independent round-trip form, so 1234.5 appears as
        ''' 1234.5 even where the UI culture uses a comma as the decimal separator. NaN and the
        ''' infinities are written as NaN, INF and -INF.
        ''' </summary>
        Private amtField As Double
        
        Private payField As Double
        
        ''' <summary>
        ''' avg is Single here as well, so the 7-digit precision limit applies to tpsinfo rows just
        ''' as it does to sptinfo rows.
        ''' </summary>
        Private avgField As Single
        
        '''<remarks/>
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Single
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class DayReport
        
        ''' <summary>
        ''' DayReport combines four groups of cnt, amt and pay members (suffixes T, A, R and S),
        ''' three Integer counters and three row arrays. Nothing in the class computes one group
        ''' from another, so every total it holds is exactly what was set or received.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' For example, if a reply carries cntA=3, cntR=1 and cntS=2 but no cntT element, cntT
        ''' reads 0. Any combined figure must be computed by the caller.
        ''' </summary>
        Private cntTField As Integer
        
        Private amtTField As Double
        
        Private payTField As Double
        
        Private cntAField As Integer
        
        Private amtAField As Double
        
        Private payAField As Double
        
        Private cntRField As Integer
        
        Private amtRField As Double
        
        Private payRField As Double
        
        Private cntSField As Integer
        
        ''' <summary>
        ''' Because every total is a Double, comparisons between groups should allow a small
        ''' tolerance; 1.1 + 2.2 = 3.3 evaluates to False in Double arithmetic.
        ''' </summary>
        Private amtSField As Double
        
        Private paySField As Double
        
        ''' <summary>
        ''' cspt, ctps and ctid are separate Integers with no link to the spt, tps and tid arrays. A
        ''' reply can carry ctps=5 alongside a tps array of 3 entries or no array at all, so loops
        ''' should use the array's Length after a Nothing check.
        ''' </summary>
        Private csptField As Integer
        
        Private ctpsField As Integer
        
        Private ctidField As Integer
        
        ''' <summary>
        ''' curMisMatch defaults to False and is always written. On reading, the text true, false, 1
        ''' or 0 is accepted and anything else fails deserialization. Transactions has its own
        ''' curMisMatch, which is unrelated to this one.
        ''' </summary>
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' An array member is written as a wrapper element named after the property, holding one
        ''' element per item named after the item type. A Nothing array writes no wrapper, while an
        ''' empty wrapper reads back as a zero-length array, so code must handle both cases.
        ''' </summary>
        Private sptField() As sptinfo
        
        ''' <summary>
        ''' tps is an array of tpsinfo here, whereas transactioninfo and resultsinfo have tps as a
        ''' plain String, so the same name carries different shapes in different classes.
        ''' </summary>
        Private tpsField() As tpsinfo
        
        ''' <summary>
        ''' tid is an array here but a String in transactioninfo, resultsinfo, RaceResults and
        ''' Runners, so a tid from those classes cannot be assigned to or compared with this member
        ''' directly.
        ''' </summary>
        Private tidField() As tidinfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntT() As Integer
            Get
                Return Me.cntTField
            End Get
            Set
                Me.cntTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtT() As Double
            Get
                Return Me.amtTField
            End Get
            Set
                Me.amtTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payT() As Double
            Get
                Return Me.payTField
            End Get
            Set
                Me.payTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntA() As Integer
            Get
                Return Me.cntAField
            End Get
            Set
                Me.cntAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtA() As Double
            Get
                Return Me.amtAField
            End Get
            Set
                Me.amtAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payA() As Double
            Get
                Return Me.payAField
            End Get
            Set
                Me.payAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntR() As Integer
            Get
                Return Me.cntRField
            End Get
            Set
                Me.cntRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtR() As Double
            Get
                Return Me.amtRField
            End Get
            Set
                Me.amtRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payR() As Double
            Get
                Return Me.payRField
            End Get
            Set
                Me.payRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cntS() As Integer
            Get
                Return Me.cntSField
            End Get
            Set
                Me.cntSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amtS() As Double
            Get
                Return Me.amtSField
            End Get
            Set
                Me.amtSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payS() As Double
            Get
                Return Me.paySField
            End Get
            Set
                Me.paySField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cspt() As Integer
            Get
                Return Me.csptField
            End Get
            Set
                Me.csptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctps() As Integer
            Get
                Return Me.ctpsField
            End Get
            Set
                Me.ctpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctid() As Integer
            Get
                Return Me.ctidField
            End Get
            Set
                Me.ctidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As sptinfo()
            Get
                ' The getter returns the stored array itself, not a copy, so a write such as
                ' report.spt(0).cnt = 7 changes this report; replacing the whole array needs the
                ' setter.
                Return Me.sptField
            End Get
            Set
                ' The setter keeps the caller's array reference, so any later change the caller
                ' makes to that array also shows up here.
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tps() As tpsinfo()
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As tidinfo()
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class VenueSummaryinfo
        
        ''' <summary>
        ''' VenueSummaryinfo is one row of a VenueSummary's trx array and mirrors the parent's cnt,
        ''' amt, pay, rfd and avg with the same types. The parent's values are not computed from
        ''' these rows.
        ''' </summary>
        Private venField As String
        
        Private cntField As Integer
        
        Private amtField As Double
        
        Private payField As Double
        
        ''' <summary>
        ''' rfd is a Double like amt and pay. Nothing in these classes relates the three, so any
        ''' check such as amt minus pay minus rfd is left to the caller and is subject to Double
        ''' rounding.
        ''' </summary>
        Private rfdField As Double
        
        ''' <summary>
        ''' avg is Double here, not Single as in sptinfo and tpsinfo, so copying it into those types
        ''' narrows it to about 7 significant digits.
        ''' </summary>
        Private avgField As Double
        
        '''<remarks/>
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class VenueSummary
        
        ''' <summary>
        ''' VenueSummary holds header totals plus the trx rows. nvn is an independent Integer, so a
        ''' reply with nvn=4 may carry any number of trx rows; code should rely on trx.Length after
        ''' checking that trx is not Nothing.
        ''' </summary>
        Private exmField As String
        
        Private nvnField As Integer
        
        ''' <summary>
        ''' The header cnt, amt, pay and rfd are not recomputed from trx. With rows whose amt values
        ''' are 10.5 and 4.25, the header amt stays whatever was set, and re-summing to 14.75 is up
        ''' to the caller.
        ''' </summary>
        Private cntField As Integer
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        Private avgField As Double
        
        ''' <summary>
        ''' trx has the same name as Transactions.trx but holds VenueSummaryinfo rows, not
        ''' transactioninfo. In XML the two are told apart only by the item element names inside
        ''' each wrapper.
        ''' </summary>
        Private trxField() As VenueSummaryinfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set
                Me.nvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property avg() As Double
            Get
                Return Me.avgField
            End Get
            Set
                Me.avgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As VenueSummaryinfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class exchangeinfo
        
        ''' <summary>
        ''' exchangeinfo keeps xrc and xmt as Strings, while transactioninfo has members of the same
        ''' names typed Integer and Double. Moving values between them needs parsing, and with
        ''' Option Strict Off an implicit String-to-Integer conversion of text such as "" throws
        ''' InvalidCastException.
        ''' </summary>
        Private xrcField As String
        
        ''' <summary>
        ''' Because xmt is text, it keeps the digits and formatting exactly as sent: "12.50" stays
        ''' "12.50", whereas the Double xmt of transactioninfo prints as 12.5.
        ''' </summary>
        Private xmtField As String
        
        '''<remarks/>
        Public Property xrc() As String
            Get
                Return Me.xrcField
            End Get
            Set
                Me.xrcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property xmt() As String
            Get
                Return Me.xmtField
            End Get
            Set
                Me.xmtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class transactioninfo
        
        ''' <summary>
        ''' transactioninfo is one row of Transactions.trx and repeats the header members exm, cmy,
        ''' org, grp, ven, lid and cid. Each row keeps its own copies, and nothing checks that they
        ''' match the enclosing Transactions object.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' tlr is an Integer while most identifiers in this class are Strings. A tlr sent as 007
        ''' reads back as 7 and is written out as 7, losing the zeros, and text with letters fails
        ''' deserialization.
        ''' </summary>
        Private tlrField As Integer
        
        Private lidField As String
        
        Private venField As String
        
        Private tidField As String
        
        ''' <summary>
        ''' trk, sig and dat also appear as Strings in resultsinfo and RaceResults, so joining
        ''' transactions to results is a string match whose rules (case, padding) the caller
        ''' chooses.
        ''' </summary>
        Private trkField As String
        
        Private serField As String
        
        Private ticField As String
        
        ''' <summary>
        ''' dat is kept as raw text rather than DateTime, so no culture or time-zone conversion
        ''' happens. Sorting dat values sorts them as text, which orders correctly only if every
        ''' value uses the same fixed-width layout.
        ''' </summary>
        Private datField As String
        
        Private btmField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' rac is a String here and in Runners but an Integer in resultsinfo and racesInfo, so
        ''' comparing across them needs conversion. The text 07 parses to 7, yet 7.ToString() gives
        ''' 7, which does not equal 07 as text.
        ''' </summary>
        Private racField As String
        
        ''' <summary>
        ''' exr is the only Single in transactioninfo, so values beyond about 7 significant digits
        ''' are rounded when set; 1.23456789 is held as roughly 1.2345679.
        ''' </summary>
        Private exrField As Single
        
        ''' <summary>
        ''' dol is a Double here but a String in resultsinfo. A Double reads back 2.00 as 2, so
        ''' display formatting is up to the caller.
        ''' </summary>
        Private dolField As Double
        
        Private wonField As Integer
        
        Private tpsField As String
        
        Private boxField As String
        
        Private txtField As String
        
        ''' <summary>
        ''' cur is set per row, while Transactions has a single curMisMatch flag. That flag is not
        ''' computed from the rows' cur values, so it may disagree with them.
        ''' </summary>
        Private curField As String
        
        Private amtField As Double
        
        Private payField As Double
        
        Private rfdField As Double
        
        ''' <summary>
        ''' xrc and xmt are Integer and Double on this row but Strings inside each exchangeinfo in
        ''' exc. The row values and the exc entries are independent, and nothing keeps them
        ''' consistent.
        ''' </summary>
        Private xrcField As Integer
        
        Private xmtField As Double
        
        ''' <summary>
        ''' rtm, cdt and ctm are plain strings like dat; nothing parses or validates them, so
        ''' malformed text passes through serialization unchanged.
        ''' </summary>
        Private rtmField As String
        
        Private cdtField As String
        
        Private ctmField As String
        
        Private stsField As String
        
        ''' <summary>
        ''' flg, won and w2g are plain Integers with no enum or bit constants attached, so the class
        ''' accepts any Integer, including negatives.
        ''' </summary>
        Private flgField As Integer
        
        Private sptField As String
        
        Private ldxField As String
        
        Private vnsField As String
        
        Private cidField As String
        
        ''' <summary>
        ''' cnt on a row is just another Integer; nothing ties it to the length of exc, and the two
        ''' can differ.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' bal is a String even though amt, pay and rfd are Doubles, so arithmetic with it needs
        ''' parsing. Double.Parse follows the current culture unless a culture is passed, so text
        ''' like 1,234.50 can parse differently on different machines.
        ''' </summary>
        Private balField As String
        
        Private w2gField As Integer
        
        ''' <summary>
        ''' stx and wtx are Doubles set independently of amt and pay. No rate or formula appears
        ''' here, so any relation among them must be checked by the caller, allowing for Double
        ''' rounding.
        ''' </summary>
        Private stxField As Double
        
        Private wtxField As Double
        
        ''' <summary>
        ''' exc follows the same rules as the other row arrays: a missing element gives Nothing, an
        ''' empty wrapper gives a zero-length array, and each exchangeinfo is written as its own
        ''' element inside the wrapper.
        ''' </summary>
        Private excField() As exchangeinfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As String
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set
                Me.serField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set
                Me.ticField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set
                Me.wonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property box() As String
            Get
                Return Me.boxField
            End Get
            Set
                Me.boxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property xrc() As Integer
            Get
                Return Me.xrcField
            End Get
            Set
                Me.xrcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property xmt() As Double
            Get
                Return Me.xmtField
            End Get
            Set
                Me.xmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set
                Me.rtmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cdt() As String
            Get
                Return Me.cdtField
            End Get
            Set
                Me.cdtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set
                Me.ctmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set
                Me.stsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ldx() As String
            Get
                Return Me.ldxField
            End Get
            Set
                Me.ldxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set
                Me.vnsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cid() As String
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bal() As String
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property w2g() As Integer
            Get
                Return Me.w2gField
            End Get
            Set
                Me.w2gField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stx() As Double
            Get
                Return Me.stxField
            End Get
            Set
                Me.stxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wtx() As Double
            Get
                Return Me.wtxField
            End Get
            Set
                Me.wtxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exc() As exchangeinfo()
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class Transactions
        
        ''' <summary>
        ''' Transactions is the header for a list of transactioninfo rows. It carries the same exm,
        ''' cmy, org, grp, ven, lid and cid as each row, plus ntx and curMisMatch, and none of these
        ''' are derived from trx.
        ''' </summary>
        Private exmField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As String
        
        Private cidField As String
        
        ''' <summary>
        ''' ntx is an independent Integer. When it disagrees with trx.Length, for example ntx=50
        ''' with 20 rows, the class keeps both values as received, and paging or loop logic must
        ''' decide which one to use.
        ''' </summary>
        Private ntxField As Integer
        
        Private curMisMatchField As Boolean
        
        ''' <summary>
        ''' trx is Nothing when the reply has no trx element, so a For Each over it throws
        ''' NullReferenceException without a prior check; a zero-length array simply loops zero
        ''' times.
        ''' </summary>
        Private trxField() As transactioninfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set
                Me.cmyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set
                Me.orgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set
                Me.grpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As String
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cid() As String
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set
                Me.ntxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set
                Me.curMisMatchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As transactioninfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class resultsinfo
        
        ''' <summary>
        ''' resultsinfo is one entry of racesInfo.res. Because srt defaults to 0, an entry lacking
        ''' srt sorts before any entry with a positive srt when callers order by it.
        ''' </summary>
        Private srtField As Integer
        
        Private datField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        ''' <summary>
        ''' rac is an Integer here, and the racesInfo that holds these entries has its own Integer
        ''' rac; nothing checks that the two agree.
        ''' </summary>
        Private racField As Integer
        
        Private sigField As String
        
        Private sptField As String
        
        Private trkField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        ''' <summary>
        ''' dol, win, plc, shw and pay are Strings in this class, unlike the Double pay elsewhere.
        ''' An empty or non-numeric value is kept as text, so Double.TryParse should be used before
        ''' any arithmetic.
        ''' </summary>
        Private dolField As String
        
        Private txtField As String
        
        Private namField As String
        
        Private finField As Integer
        
        Private winField As String
        
        Private plcField As String
        
        Private shwField As String
        
        Private payField As String
        
        Private cryField As String
        
        '''<remarks/>
        Public Property srt() As Integer
            Get
                Return Me.srtField
            End Get
            Set
                Me.srtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tpl() As String
            Get
                Return Me.tplField
            End Get
            Set
                Me.tplField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As String
            Get
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fin() As Integer
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property win() As String
            Get
                Return Me.winField
            End Get
            Set
                Me.winField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property plc() As String
            Get
                Return Me.plcField
            End Get
            Set
                Me.plcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shw() As String
            Get
                Return Me.shwField
            End Get
            Set
                Me.shwField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pay() As String
            Get
                Return Me.payField
            End Get
            Set
                Me.payField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cry() As String
            Get
                Return Me.cryField
            End Get
            Set
                Me.cryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class racesInfo
        
        ''' <summary>
        ''' racesInfo groups the resultsinfo entries in res under one rac. nrr is a separate Integer
        ''' and need not equal res.Length.
        ''' </summary>
        Private exmField As String
        
        Private racField As Integer
        
        Private nrrField As Integer
        
        ''' <summary>
        ''' res can be Nothing or zero-length when no results are present. Indexing res(0) without
        ''' first checking for Nothing and Length throws NullReferenceException or
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private resField() As resultsinfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrr() As Integer
            Get
                Return Me.nrrField
            End Get
            Set
                Me.nrrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property res() As resultsinfo()
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class RaceResults
        
        ''' <summary>
        ''' RaceResults is the top of the results tree, holding header strings and the race array of
        ''' racesInfo, each of which holds resultsinfo. A full walk is two nested loops, each
        ''' guarding against a Nothing array.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' tid, trk, dat, sig and spt here are Strings that each resultsinfo repeats with its own
        ''' values. Filtering rows by header values is therefore a string comparison the caller
        ''' performs.
        ''' </summary>
        Private tidField As String
        
        Private trkField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrx, like the other count members, is stored separately from race and is not updated
        ''' when race is replaced through its setter.
        ''' </summary>
        Private nrxField As Integer
        
        Private raceField() As racesInfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrx() As Integer
            Get
                Return Me.nrxField
            End Get
            Set
                Me.nrxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property race() As racesInfo()
            Get
                Return Me.raceField
            End Get
            Set
                Me.raceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class racruninfo
        
        ''' <summary>
        ''' racruninfo has the first five members of racrunnersinfo, with the same types, and
        ''' nothing else. It is the item type of the nested run array there, so the two levels look
        ''' alike, but only racrunnersinfo can hold children.
        ''' </summary>
        Private stlField As Integer
        
        ''' <summary>
        ''' pst is a String here and in racrunnersinfo but an Integer in runsExtended. Text such as
        ''' 1A survives here but would fail deserialization into runsExtended.
        ''' </summary>
        Private pstField As String
        
        Private namField As String
        
        Private imgField As String
        
        Private jkyField As String
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class racrunnersinfo
        
        ''' <summary>
        ''' racrunnersinfo is one entry of Runners.run and may carry its own run array of
        ''' racruninfo. The nesting ends there because racruninfo has no array member.
        ''' </summary>
        Private stlField As Integer
        
        Private pstField As String
        
        Private namField As String
        
        Private imgField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' run here is typed racruninfo(), while Runners.run is racrunnersinfo(). Because the
        ''' property name is the same, the wrapper element is called run at both levels and is told
        ''' apart only by the item element names.
        ''' </summary>
        Private runField() As racruninfo
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As racruninfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class Runners
        
        ''' <summary>
        ''' Runners holds header strings, an nrn count and the run array of racrunnersinfo. Its rac
        ''' is a String, unlike the Integer rac in racesInfo and resultsinfo.
        ''' </summary>
        Private exmField As String
        
        Private tidField As String
        
        Private racField As String
        
        ''' <summary>
        ''' nrn is not tied to run.Length; assigning a new array to run leaves nrn unchanged. After
        ''' editing run, a caller should update nrn as well if the two are expected to agree.
        ''' </summary>
        Private nrnField As Integer
        
        Private runField() As racrunnersinfo
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set
                Me.nrnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property run() As racrunnersinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.amtote.com/")>  _
    Public Class runsExtended
        
        ''' <summary>
        ''' runsExtended is a flat record with no arrays and no nested types. Only pst and stl are
        ''' Integers, so every other member passes through XML as raw text with no parsing or
        ''' checks.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' pst and stl default to 0 and are always written. Because pst is an Integer here, reply
        ''' text that is not a whole number makes the whole object's read fail, not just this
        ''' member.
        ''' </summary>
        Private pstField As Integer
        
        Private stlField As Integer
        
        Private namField As String
        
        Private jkyField As String
        
        Private slkField As String
        
        Private imgField As String
        
        Private mlnField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private wgtField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        Private ownField As String
        
        ''' <summary>
        ''' pps, pp1, pp2 and pp3 are four independent Strings rather than an array, so code that
        ''' handles them together must name each one. The same holds for gds with gd1 to gd3.
        ''' </summary>
        Private ppsField As String
        
        Private pp1Field As String
        
        Private pp2Field As String
        
        Private pp3Field As String
        
        Private gdsField As String
        
        Private gd1Field As String
        
        Private gd2Field As String
        
        Private gd3Field As String
        
        ''' <summary>
        ''' ctk, cyr, cyw, cyp, cys and cye form one group of six Strings, and ptk, pyr, pyw, pyp,
        ''' pys and pye form a second group with matching suffixes. No type links the groups, so
        ''' copying between them is done member by member.
        ''' </summary>
        Private ctkField As String
        
        Private cyrField As String
        
        Private cywField As String
        
        Private cypField As String
        
        Private cysField As String
        
        Private cyeField As String
        
        Private ptkField As String
        
        Private pyrField As String
        
        Private pywField As String
        
        Private pypField As String
        
        Private pysField As String
        
        Private pyeField As String
        
        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set
                Me.imgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                ' Like every accessor in these classes, this setter only stores the value. No
                ' event or validation fires, so bindings that need change notification will not
                ' see updates.
                Me.pyeField = value
            End Set
        End Property
    End Class
    
End Namespace
