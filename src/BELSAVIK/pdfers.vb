' Declares plain data classes for XML serialization. Each one is a set of private backing fields
' behind public read/write properties, with no logic, validation or computed values. Several
' classes form trees through array properties. VenTotals holds orginfo items, each orginfo holds
' grpinfo items, and each grpinfo holds veninfo items. Transactions holds transactioninfo items,
' TellerVenuesClass holds telven items, Entries holds EntriesRaceInfo items that hold
' EntriesRunnerinfo items, Soccer holds SoccerMatchInfo items that hold SoccerPropInfo items, and
' BannerTrk holds BannerInfo items. No state is shared between instances and no call order is
' needed; a new object starts with Nothing strings and arrays, zero numbers and False flags.
Namespace BELSAVIK

    ''' <summary>
    ''' Transactions is a header record followed by trx, an array of transactioninfo items. Its
    ''' attributes recur on every class below. Serializable lets runtime formatters copy the private
    ''' fields by name, and XmlType places the type in the one XML namespace that all these classes
    ''' share. DebuggerStepThrough makes the debugger step over the accessors, and DesignerCategory
    ''' keeps the designer from opening the class. Formatters key on field names and XmlSerializer
    ''' keys on property names, so renaming either breaks reading of data stored or sent under the
    ''' old name.
    ''' </summary>
    <System.Serializable(),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0")>
    Public Class Transactions

        ''' <summary>
        ''' The five String fields start as Nothing. XmlSerializer omits the element for a Nothing
        ''' string when writing, and leaves the field Nothing when the element is absent on read.
        ''' Callers must therefore allow for Nothing before calling string methods on exm, cmy, org,
        ''' grp or ven.
        ''' </summary>
        Private exmField As String
        Private cmyField As String
        Private orgField As String
        Private grpField As String
        Private venField As String
        ''' <summary>
        ''' exz, exr and exy are Single, which keeps about seven significant digits. Assigning
        ''' 16777217 reads back as 16777216, and 0.1 is kept as the nearest binary value, which
        ''' shows as 0.100000001490116 once widened to Double. XML text with more digits is rounded
        ''' the same way on read.
        ''' </summary>
        Private exzField As Single
        Private exrField As Single
        Private exyField As Single
        ''' <summary>
        ''' lid and cid are Long. Deserializing an element whose text is not a whole number inside
        ''' the Long range fails with an exception; the value is not truncated or wrapped.
        ''' </summary>
        Private lidField As Long
        Private cidField As Long
        ''' <summary>
        ''' ntx is stored on its own. Assigning it does not resize trx, and assigning trx does not
        ''' update it, so any match between this count and the array length rests entirely on the
        ''' code that fills the object.
        ''' </summary>
        Private ntxField As Integer
        ''' <summary>
        ''' A Boolean always has a value, so XmlSerializer writes it even when False. An absent
        ''' element on read leaves False, which cannot be told apart from an explicit False.
        ''' </summary>
        Private curMisMatchField As Boolean
        ''' <summary>
        ''' trxField starts as Nothing and stays so until an array is assigned or deserialized, so
        ''' loops over trx must check for Nothing before reading Length.
        ''' </summary>
        Private trxField() As transactioninfo

        ''' <summary>
        ''' Every property in this file has this shape: Get returns the backing field and Set stores
        ''' the value unchanged, with no validation, trimming, copying or change notification. The
        ''' property name is also the XML element name and is matched case-sensitively, so exm and
        ''' Exm would be different elements.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(value As String)
                Me.venField = value
            End Set
        End Property

        ''' <summary>
        ''' There is no range check. Zero, negative values, NaN and the infinities are stored as
        ''' given; XmlConvert writes the infinities as INF and -INF and NaN as NaN, and reads those
        ''' same spellings back.
        ''' </summary>
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set(value As Single)
                Me.exzField = value
            End Set
        End Property

        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(value As Single)
                Me.exrField = value
            End Set
        End Property

        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set(value As Single)
                Me.exyField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set(value As Long)
                Me.lidField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set(value As Long)
                Me.cidField = value
            End Set
        End Property

        ''' <summary>
        ''' After ntx = 5 and trx = an array of 3 items, reading them back returns 5 and 3; nothing
        ''' here recounts or reconciles the two.
        ''' </summary>
        Public Property ntx() As Integer
            Get
                Return Me.ntxField
            End Get
            Set(value As Integer)
                Me.ntxField = value
            End Set
        End Property

        ''' <summary>
        ''' XML names are case-sensitive even though Visual Basic identifiers are not, so the
        ''' element must be spelled curMisMatch exactly to bind to this property.
        ''' </summary>
        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set(value As Boolean)
                Me.curMisMatchField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands back the stored array itself, not a copy, so assigning trx(0) through
        ''' the returned reference changes this object. The setter keeps the caller's array, so
        ''' later changes the caller makes to it show through here. By default the array maps to a
        ''' trx element that wraps one transactioninfo element per item.
        ''' </summary>
        Public Property trx() As transactioninfo()
            Get
                Return Me.trxField
            End Get
            Set(value As transactioninfo())
                Me.trxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' transactioninfo is one item of the Transactions.trx array, holding forty-one flat values and
    ''' no nested collections. It repeats several header names from Transactions (exm, cmy, org,
    ''' grp, lid, ven, exr, cid) with the same types, but nothing here copies them in either
    ''' direction, so each item keeps its own values. No constructor is declared, so Visual Basic
    ''' supplies the public parameterless one that XmlSerializer requires. Adding a constructor with
    ''' parameters removes that default unless a parameterless one is also written.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0")>
    Public Class transactioninfo

        ''' <summary>
        ''' These identifying strings are each Nothing until set, and a Nothing string is left out
        ''' of the XML output entirely.
        ''' </summary>
        Private exmField As String
        Private cmyField As String
        Private orgField As String
        Private grpField As String
        Private lidField As Long
        ''' <summary>
        ''' tlr is Integer here, but veninfo and telven declare tlr as String. Moving values between
        ''' those classes needs an explicit conversion, and text that is not a whole number will not
        ''' convert.
        ''' </summary>
        Private tlrField As Integer
        Private venField As String
        ''' <summary>
        ''' tid, trk, tic, ser, dat, btm and sig are plain text with no parsing or format check.
        ''' Whatever characters arrive are kept as they are, and any inner structure has to be read
        ''' by the consumer.
        ''' </summary>
        Private tidField As String
        Private trkField As String
        Private ticField As String
        Private serField As String
        Private datField As String
        Private btmField As String
        Private sigField As String
        ''' <summary>
        ''' rac is Integer, so XML text such as 1.5 or 2147483648 makes deserialization fail. The
        ''' same name is an array of EntriesRaceInfo on Entries, so code that handles both classes
        ''' must not assume one type.
        ''' </summary>
        Private racField As Integer
        ''' <summary>
        ''' exr is Single, while amt, pay and other neighbouring values are Double. In an expression
        ''' such as dol * exr the Single is widened first, so a stored 0.1 enters as
        ''' 0.100000001490116 and its error carries into the product.
        ''' </summary>
        Private exrField As Single
        ''' <summary>
        ''' dol is Double, which keeps about fifteen to seventeen significant digits, far more than
        ''' the Single exr beside it.
        ''' </summary>
        Private dolField As Double
        ''' <summary>
        ''' won is Integer with a default of 0. An item read from XML without a won element cannot
        ''' be told apart from one that carried 0.
        ''' </summary>
        Private wonField As Integer
        ''' <summary>
        ''' tps, box, txt and cur are text fields with no checks, so any content, including text
        ''' that looks numeric, is kept verbatim.
        ''' </summary>
        Private tpsField As String
        Private boxField As String
        Private txtField As String
        Private curField As String
        ''' <summary>
        ''' amt, pay, rfd and cmt are Double, so binary rounding applies. For example, 0.1 + 0.2
        ''' gives 0.30000000000000004, so exact equality tests on sums of these values can fail even
        ''' when the decimal totals agree.
        ''' </summary>
        Private amtField As Double
        Private payField As Double
        Private rfdField As Double
        Private cmtField As Double
        ''' <summary>
        ''' rtm, cdt, ctm and sts are held as text and never parsed. Comparing them is a string
        ''' comparison, which puts "10" before "9" because the first characters differ.
        ''' </summary>
        Private rtmField As String
        Private cdtField As String
        Private ctmField As String
        Private stsField As String
        ''' <summary>
        ''' flg is Integer here but String on telven. The XML text can be the same digits either
        ''' way, but only this class rejects non-numeric text on read.
        ''' </summary>
        Private flgField As Integer
        ''' <summary>
        ''' spt is text, while clr below is Integer, unlike the String clr of veninfo.
        ''' </summary>
        Private sptField As String
        Private clrField As Integer
        ''' <summary>
        ''' ldx is Long, like lid and cid, and no code here ties it to either of them.
        ''' </summary>
        Private ldxField As Long
        Private vnsField As String
        Private cidField As Long
        ''' <summary>
        ''' cnt is an Integer stored as given. It is not derived from any collection, since this
        ''' class holds none.
        ''' </summary>
        Private cntField As Integer
        ''' <summary>
        ''' bal is text even though most neighbouring values are numeric. No arithmetic or range
        ''' check applies to it, and anything assigned is kept verbatim.
        ''' </summary>
        Private balField As String
        ''' <summary>
        ''' w2g is an Integer that starts at 0 and is always written, since value types are never
        ''' omitted.
        ''' </summary>
        Private w2gField As Integer
        ''' <summary>
        ''' stx and wtx are Double. Like every numeric field here, they are written to XML even when
        ''' zero, because only Nothing strings and arrays are left out.
        ''' </summary>
        Private stxField As Double
        Private wtxField As Double

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(value As String)
                Me.grpField = value
            End Set
        End Property

        ''' <summary>
        ''' This property has the same name and Long type as Transactions.lid, but holds its own
        ''' copy of the value. Changing the header does not reach the items, and changing an item
        ''' does not reach the header.
        ''' </summary>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set(value As Long)
                Me.lidField = value
            End Set
        End Property

        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set(value As Integer)
                Me.tlrField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(value As String)
                Me.venField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set(value As String)
                Me.ticField = value
            End Set
        End Property

        Public Property ser() As String
            Get
                Return Me.serField
            End Get
            Set(value As String)
                Me.serField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(value As String)
                Me.datField = value
            End Set
        End Property

        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set(value As String)
                Me.btmField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set(value As String)
                Me.sigField = value
            End Set
        End Property

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(value As Integer)
                Me.racField = value
            End Set
        End Property

        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(value As Single)
                Me.exrField = value
            End Set
        End Property

        Public Property dol() As Double
            Get
                Return Me.dolField
            End Get
            Set(value As Double)
                Me.dolField = value
            End Set
        End Property

        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set(value As Integer)
                Me.wonField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set(value As String)
                Me.tpsField = value
            End Set
        End Property

        Public Property box() As String
            Get
                Return Me.boxField
            End Get
            Set(value As String)
                Me.boxField = value
            End Set
        End Property

        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set(value As String)
                Me.txtField = value
            End Set
        End Property

        Public Property cur() As String
            Get
                Return Me.curField
            End Get
            Set(value As String)
                Me.curField = value
            End Set
        End Property

        ''' <summary>
        ''' Any Double is accepted, including negatives and NaN. The setter adds no rounding, so the
        ''' value keeps its full binary form until someone formats it.
        ''' </summary>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set(value As Double)
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set(value As Double)
                Me.rfdField = value
            End Set
        End Property

        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set(value As Double)
                Me.cmtField = value
            End Set
        End Property

        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set(value As String)
                Me.rtmField = value
            End Set
        End Property

        Public Property cdt() As String
            Get
                Return Me.cdtField
            End Get
            Set(value As String)
                Me.cdtField = value
            End Set
        End Property

        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set(value As String)
                Me.ctmField = value
            End Set
        End Property

        Public Property sts() As String
            Get
                Return Me.stsField
            End Get
            Set(value As String)
                Me.stsField = value
            End Set
        End Property

        ''' <summary>
        ''' Any Integer is accepted; no set of allowed values is checked here.
        ''' </summary>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set(value As Integer)
                Me.flgField = value
            End Set
        End Property

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set(value As String)
                Me.sptField = value
            End Set
        End Property

        Public Property clr() As Integer
            Get
                Return Me.clrField
            End Get
            Set(value As Integer)
                Me.clrField = value
            End Set
        End Property

        Public Property ldx() As Long
            Get
                Return Me.ldxField
            End Get
            Set(value As Long)
                Me.ldxField = value
            End Set
        End Property

        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set(value As String)
                Me.vnsField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set(value As Long)
                Me.cidField = value
            End Set
        End Property

        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set(value As Integer)
                Me.cntField = value
            End Set
        End Property

        Public Property bal() As String
            Get
                Return Me.balField
            End Get
            Set(value As String)
                Me.balField = value
            End Set
        End Property

        Public Property w2g() As Integer
            Get
                Return Me.w2gField
            End Get
            Set(value As Integer)
                Me.w2gField = value
            End Set
        End Property

        Public Property stx() As Double
            Get
                Return Me.stxField
            End Get
            Set(value As Double)
                Me.stxField = value
            End Set
        End Property

        ''' <summary>
        ''' This is the last property of the class. Adding a property here adds a new element to
        ''' every serialized item, and any reader of the XML will see it.
        ''' </summary>
        Public Property wtx() As Double
            Get
                Return Me.wtxField
            End Get
            Set(value As Double)
                Me.wtxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' veninfo is the leaf of the VenTotals tree, held in the grpinfo.venue array. Besides
    ''' identifying text, it carries eight Double totals (amt, pay, rfd, rmt, cmt, fmt, pmt, cdb)
    ''' and seven Integer counts (pnt, bts, pts, cts, fts, rts, rfs). The same names and types
    ''' appear on grpinfo and orginfo.
    ''' </summary>
    <System.Serializable(),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/")>
    Public Class veninfo

        ''' <summary>
        ''' The eleven String fields all start as Nothing and are left out of the XML until
        ''' assigned.
        ''' </summary>
        Private exmField As String
        Private atmField As String
        Private venField As String
        Private vnsField As String
        Private typField As String
        Private slrField As String
        ''' <summary>
        ''' slr, clr and tlr are String here, so a value such as 007 keeps its leading zeros. The
        ''' Integer clr and tlr of transactioninfo would turn it into 7.
        ''' </summary>
        Private clrField As String
        Private tlrField As String
        Private samField As String
        Private camField As String
        Private namField As String
        ''' <summary>
        ''' These Double totals are stored, not computed. Nothing in this class, grpinfo or orginfo
        ''' adds child values into a parent, so each level holds whatever was assigned to it, and a
        ''' parent amt need not equal the sum of its children's amt.
        ''' </summary>
        Private amtField As Double
        Private payField As Double
        Private rfdField As Double
        ''' <summary>
        ''' rmt, fmt, pmt and cdb appear on veninfo, grpinfo and orginfo but not on transactioninfo,
        ''' so no code here can rebuild them from transaction items.
        ''' </summary>
        Private rmtField As Double
        Private cmtField As Double
        Private fmtField As Double
        Private pmtField As Double
        Private cdbField As Double
        ''' <summary>
        ''' The seven Integer counts start at 0 and are kept exactly as assigned. An Integer tops
        ''' out at 2147483647, and XML text past that fails to deserialize.
        ''' </summary>
        Private pntField As Integer
        Private btsField As Integer
        Private ptsField As Integer
        Private ctsField As Integer
        Private ftsField As Integer
        Private rtsField As Integer
        Private rfsField As Integer

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set(value As String)
                Me.atmField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(value As String)
                Me.venField = value
            End Set
        End Property

        Public Property vns() As String
            Get
                Return Me.vnsField
            End Get
            Set(value As String)
                Me.vnsField = value
            End Set
        End Property

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(value As String)
                Me.typField = value
            End Set
        End Property

        Public Property slr() As String
            Get
                Return Me.slrField
            End Get
            Set(value As String)
                Me.slrField = value
            End Set
        End Property

        ''' <summary>
        ''' This property returns text. Converting it with CInt gives 7 for "7", but throws
        ''' InvalidCastException for "A".
        ''' </summary>
        Public Property clr() As String
            Get
                Return Me.clrField
            End Get
            Set(value As String)
                Me.clrField = value
            End Set
        End Property

        Public Property tlr() As String
            Get
                Return Me.tlrField
            End Get
            Set(value As String)
                Me.tlrField = value
            End Set
        End Property

        Public Property sam() As String
            Get
                Return Me.samField
            End Get
            Set(value As String)
                Me.samField = value
            End Set
        End Property

        Public Property cam() As String
            Get
                Return Me.camField
            End Get
            Set(value As String)
                Me.camField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(value As String)
                Me.namField = value
            End Set
        End Property

        ''' <summary>
        ''' This property has the same name and type as transactioninfo.amt, but no code here links
        ''' this value to any transactioninfo.amt.
        ''' </summary>
        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set(value As Double)
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set(value As Double)
                Me.rfdField = value
            End Set
        End Property

        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set(value As Double)
                Me.rmtField = value
            End Set
        End Property

        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set(value As Double)
                Me.cmtField = value
            End Set
        End Property

        Public Property fmt() As Double
            Get
                Return Me.fmtField
            End Get
            Set(value As Double)
                Me.fmtField = value
            End Set
        End Property

        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set(value As Double)
                Me.pmtField = value
            End Set
        End Property

        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set(value As Double)
                Me.cdbField = value
            End Set
        End Property

        ''' <summary>
        ''' pnt heads the Integer counts. Like the rest, it is never incremented by code in this
        ''' class and changes only through its setter.
        ''' </summary>
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set(value As Integer)
                Me.pntField = value
            End Set
        End Property

        Public Property bts() As Integer
            Get
                Return Me.btsField
            End Get
            Set(value As Integer)
                Me.btsField = value
            End Set
        End Property

        Public Property pts() As Integer
            Get
                Return Me.ptsField
            End Get
            Set(value As Integer)
                Me.ptsField = value
            End Set
        End Property

        Public Property cts() As Integer
            Get
                Return Me.ctsField
            End Get
            Set(value As Integer)
                Me.ctsField = value
            End Set
        End Property

        Public Property fts() As Integer
            Get
                Return Me.ftsField
            End Get
            Set(value As Integer)
                Me.ftsField = value
            End Set
        End Property

        Public Property rts() As Integer
            Get
                Return Me.rtsField
            End Get
            Set(value As Integer)
                Me.rtsField = value
            End Set
        End Property

        Public Property rfs() As Integer
            Get
                Return Me.rfsField
            End Get
            Set(value As Integer)
                Me.rfsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' grpinfo is the middle level of the VenTotals tree: orginfo.group holds these, and each one
    ''' holds veninfo items in venue. Its totals and counts have the same names and types as on
    ''' veninfo and orginfo. Like them, they are assigned directly rather than computed from the
    ''' venue items.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class grpinfo

        Private exmField As String
        Private grpField As String
        ''' <summary>
        ''' nvn is stored apart from venue. With nvn = 4 and a venue array of 2 items, both stay as
        ''' set, and indexing venue from 0 to nvn - 1 would throw IndexOutOfRangeException at index
        ''' 2.
        ''' </summary>
        Private nvnField As Integer
        ''' <summary>
        ''' These eight Doubles and the seven Integers after them mirror veninfo. No code sums venue
        ''' items into them, so a grpinfo with amt = 100 can hold venue items whose amt values add
        ''' up to any other number.
        ''' </summary>
        Private amtField As Double
        Private payField As Double
        Private rfdField As Double
        Private rmtField As Double
        Private cmtField As Double
        Private fmtField As Double
        Private pmtField As Double
        Private cdbField As Double
        Private pntField As Integer
        Private btsField As Integer
        Private ptsField As Integer
        Private ctsField As Integer
        Private ftsField As Integer
        Private rtsField As Integer
        Private rfsField As Integer
        ''' <summary>
        ''' venueField starts as Nothing. A grpinfo read from XML without a venue element keeps it
        ''' Nothing, so it is not an empty array.
        ''' </summary>
        Private venueField() As veninfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set(value As Integer)
                Me.nvnField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set(value As Double)
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set(value As Double)
                Me.rfdField = value
            End Set
        End Property

        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set(value As Double)
                Me.rmtField = value
            End Set
        End Property

        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set(value As Double)
                Me.cmtField = value
            End Set
        End Property

        Public Property fmt() As Double
            Get
                Return Me.fmtField
            End Get
            Set(value As Double)
                Me.fmtField = value
            End Set
        End Property

        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set(value As Double)
                Me.pmtField = value
            End Set
        End Property

        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set(value As Double)
                Me.cdbField = value
            End Set
        End Property

        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set(value As Integer)
                Me.pntField = value
            End Set
        End Property

        Public Property bts() As Integer
            Get
                Return Me.btsField
            End Get
            Set(value As Integer)
                Me.btsField = value
            End Set
        End Property

        Public Property pts() As Integer
            Get
                Return Me.ptsField
            End Get
            Set(value As Integer)
                Me.ptsField = value
            End Set
        End Property

        Public Property cts() As Integer
            Get
                Return Me.ctsField
            End Get
            Set(value As Integer)
                Me.ctsField = value
            End Set
        End Property

        Public Property fts() As Integer
            Get
                Return Me.ftsField
            End Get
            Set(value As Integer)
                Me.ftsField = value
            End Set
        End Property

        Public Property rts() As Integer
            Get
                Return Me.rtsField
            End Get
            Set(value As Integer)
                Me.rtsField = value
            End Set
        End Property

        Public Property rfs() As Integer
            Get
                Return Me.rfsField
            End Get
            Set(value As Integer)
                Me.rfsField = value
            End Set
        End Property

        ''' <summary>
        ''' The property returns and stores the array reference itself. Two grpinfo objects assigned
        ''' the same array share it, so editing an item through one is visible through the other. In
        ''' XML it maps to a venue element that wraps one veninfo element per item.
        ''' </summary>
        Public Property venue() As veninfo()
            Get
                Return Me.venueField
            End Get
            Set(value As veninfo())
                Me.venueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' orginfo is the second level of the VenTotals tree: VenTotals.organization holds these, and
    ''' each one holds grpinfo items in the group array. Its totals and counts repeat the grpinfo
    ''' set and are assigned, not derived.
    ''' </summary>
    <System.Serializable(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class orginfo

        Private exmField As String
        Private orgField As String
        ''' <summary>
        ''' ngp is an Integer stored apart from group, and nothing keeps it equal to group.Length.
        ''' With ngp = 3 and a group array of 1 item, both values read back as set.
        ''' </summary>
        Private ngpField As Integer
        ''' <summary>
        ''' These totals mirror grpinfo and veninfo field for field, so code that copies one level
        ''' into another can match them by name and type.
        ''' </summary>
        Private amtField As Double
        Private payField As Double
        Private rfdField As Double
        Private rmtField As Double
        Private cmtField As Double
        Private fmtField As Double
        Private pmtField As Double
        Private cdbField As Double
        Private pntField As Integer
        Private btsField As Integer
        Private ptsField As Integer
        Private ctsField As Integer
        Private ftsField As Integer
        Private rtsField As Integer
        Private rfsField As Integer
        ''' <summary>
        ''' groupField starts as Nothing, like every array field in this file, until it is assigned
        ''' or deserialized.
        ''' </summary>
        Private groupField() As grpinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set(value As Integer)
                Me.ngpField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property pay() As Double
            Get
                Return Me.payField
            End Get
            Set(value As Double)
                Me.payField = value
            End Set
        End Property

        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set(value As Double)
                Me.rfdField = value
            End Set
        End Property

        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set(value As Double)
                Me.rmtField = value
            End Set
        End Property

        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set(value As Double)
                Me.cmtField = value
            End Set
        End Property

        Public Property fmt() As Double
            Get
                Return Me.fmtField
            End Get
            Set(value As Double)
                Me.fmtField = value
            End Set
        End Property

        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set(value As Double)
                Me.pmtField = value
            End Set
        End Property

        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set(value As Double)
                Me.cdbField = value
            End Set
        End Property

        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set(value As Integer)
                Me.pntField = value
            End Set
        End Property

        Public Property bts() As Integer
            Get
                Return Me.btsField
            End Get
            Set(value As Integer)
                Me.btsField = value
            End Set
        End Property

        Public Property pts() As Integer
            Get
                Return Me.ptsField
            End Get
            Set(value As Integer)
                Me.ptsField = value
            End Set
        End Property

        Public Property cts() As Integer
            Get
                Return Me.ctsField
            End Get
            Set(value As Integer)
                Me.ctsField = value
            End Set
        End Property

        Public Property fts() As Integer
            Get
                Return Me.ftsField
            End Get
            Set(value As Integer)
                Me.ftsField = value
            End Set
        End Property

        Public Property rts() As Integer
            Get
                Return Me.rtsField
            End Get
            Set(value As Integer)
                Me.rtsField = value
            End Set
        End Property

        Public Property rfs() As Integer
            Get
                Return Me.rfsField
            End Get
            Set(value As Integer)
                Me.rfsField = value
            End Set
        End Property

        ''' <summary>
        ''' The square brackets make group an escaped identifier but do not become part of the name.
        ''' Callers write obj.group, and the XML element is named group.
        ''' </summary>
        Public Property [group]() As grpinfo()
            Get
                Return Me.groupField
            End Get
            Set(value As grpinfo())
                Me.groupField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' VenTotals is the root of the totals tree. It has header values like those of Transactions,
    ''' then organization, an array of orginfo whose items hold grpinfo items, which in turn hold
    ''' veninfo items. Filling a full report means assigning each level's array explicitly, because
    ''' no property creates or fills a child array.
    ''' </summary>
    <System.Serializable(),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class VenTotals

        Private exmField As String
        Private cmyField As String
        Private orgField As String
        Private grpField As String
        Private venField As String
        ''' <summary>
        ''' These are the same three Single fields as on Transactions, with the same seven-digit
        ''' precision limit.
        ''' </summary>
        Private exzField As Single
        Private exrField As Single
        Private exyField As Single
        ''' <summary>
        ''' nor is an Integer kept alongside organization, and no code here links it to
        ''' organization.Length.
        ''' </summary>
        Private norField As Integer
        ''' <summary>
        ''' Like the other Booleans here, curMisMatch is always written and reads back as False when
        ''' its element is missing.
        ''' </summary>
        Private curMisMatchField As Boolean
        ''' <summary>
        ''' organizationField starts as Nothing until an orginfo array is assigned or deserialized.
        ''' </summary>
        Private organizationField() As orginfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(value As String)
                Me.venField = value
            End Set
        End Property

        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set(value As Single)
                Me.exzField = value
            End Set
        End Property

        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(value As Single)
                Me.exrField = value
            End Set
        End Property

        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set(value As Single)
                Me.exyField = value
            End Set
        End Property

        Public Property nor() As Integer
            Get
                Return Me.norField
            End Get
            Set(value As Integer)
                Me.norField = value
            End Set
        End Property

        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set(value As Boolean)
                Me.curMisMatchField = value
            End Set
        End Property

        ''' <summary>
        ''' Walking the whole tree needs a Nothing check at each of the three array levels
        ''' (organization, group and venue), because any of them may have been left unassigned.
        ''' </summary>
        Public Property organization() As orginfo()
            Get
                Return Me.organizationField
            End Get
            Set(value As orginfo())
                Me.organizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' telven is one item of TellerVenuesClass.tellerVen. Unlike the other item classes, its lid
    ''' and flg are text, and its only numbers are six Double values with no Integer counts.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class telven

        Private exmField As String
        ''' <summary>
        ''' lid and flg are String here, unlike the Long lid of Transactions and transactioninfo and
        ''' the Integer flg of transactioninfo. Text such as 12a is accepted here, but converting it
        ''' with CLng or CInt for those fields would throw.
        ''' </summary>
        Private lidField As String
        Private flgField As String
        ''' <summary>
        ''' cmy, org, grp, ven, nam, tlr and typ are text with no checks and start as Nothing.
        ''' </summary>
        Private cmyField As String
        Private orgField As String
        Private grpField As String
        Private venField As String
        Private namField As String
        Private tlrField As String
        Private typField As String
        Private atmField As String
        ''' <summary>
        ''' atm, stm and etm are text and never parsed, so ordering them is a string comparison, not
        ''' a numeric one.
        ''' </summary>
        Private stmField As String
        Private etmField As String
        ''' <summary>
        ''' flt, amt, cdb, cmt, pmt and rmt are all Double, so the binary rounding noted for the
        ''' other Double fields applies here too.
        ''' </summary>
        Private fltField As Double
        Private amtField As Double
        Private cdbField As Double
        Private cmtField As Double
        Private pmtField As Double
        Private rmtField As Double

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property lid() As String
            Get
                Return Me.lidField
            End Get
            Set(value As String)
                Me.lidField = value
            End Set
        End Property

        Public Property flg() As String
            Get
                Return Me.flgField
            End Get
            Set(value As String)
                Me.flgField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(value As String)
                Me.venField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(value As String)
                Me.namField = value
            End Set
        End Property

        Public Property tlr() As String
            Get
                Return Me.tlrField
            End Get
            Set(value As String)
                Me.tlrField = value
            End Set
        End Property

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(value As String)
                Me.typField = value
            End Set
        End Property

        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set(value As String)
                Me.atmField = value
            End Set
        End Property

        Public Property stm() As String
            Get
                Return Me.stmField
            End Get
            Set(value As String)
                Me.stmField = value
            End Set
        End Property

        Public Property etm() As String
            Get
                Return Me.etmField
            End Get
            Set(value As String)
                Me.etmField = value
            End Set
        End Property

        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set(value As Double)
                Me.fltField = value
            End Set
        End Property

        Public Property amt() As Double
            Get
                Return Me.amtField
            End Get
            Set(value As Double)
                Me.amtField = value
            End Set
        End Property

        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set(value As Double)
                Me.cdbField = value
            End Set
        End Property

        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set(value As Double)
                Me.cmtField = value
            End Set
        End Property

        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set(value As Double)
                Me.pmtField = value
            End Set
        End Property

        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set(value As Double)
                Me.rmtField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TellerVenuesClass has the same header fields as Transactions and VenTotals. It differs only
    ''' in its count, nvn, and its array, tellerVen, which holds telven items.
    ''' </summary>
    <System.Serializable(),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough(),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0")>
    Public Class TellerVenuesClass

        Private exmField As String
        Private cmyField As String
        Private orgField As String
        Private grpField As String
        Private venField As String
        Private exzField As Single
        Private exrField As Single
        Private exyField As Single
        ''' <summary>
        ''' nvn is a plain Integer. Assigning it does not change tellerVen, and assigning tellerVen
        ''' does not change it.
        ''' </summary>
        Private nvnField As Integer
        Private curMisMatchField As Boolean
        ''' <summary>
        ''' tellerVenField starts as Nothing until an array of telven items is assigned or
        ''' deserialized.
        ''' </summary>
        Private tellerVenField() As telven

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(value As String)
                Me.venField = value
            End Set
        End Property

        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set(value As Single)
                Me.exzField = value
            End Set
        End Property

        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(value As Single)
                Me.exrField = value
            End Set
        End Property

        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set(value As Single)
                Me.exyField = value
            End Set
        End Property

        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set(value As Integer)
                Me.nvnField = value
            End Set
        End Property

        Public Property curMisMatch() As Boolean
            Get
                Return Me.curMisMatchField
            End Get
            Set(value As Boolean)
                Me.curMisMatchField = value
            End Set
        End Property

        ''' <summary>
        ''' In XML this maps to a tellerVen element, with that exact mixed case, wrapping one telven
        ''' element per item. The getter returns the stored array itself, not a copy.
        ''' </summary>
        Public Property tellerVen() As telven()
            Get
                Return Me.tellerVenField
            End Get
            Set(value As telven())
                Me.tellerVenField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EntriesRunnerinfo is the smallest item of the Entries tree, held in EntriesRaceInfo.run, and
    ''' has an Integer pst and a String nam. BannerInfo also has pst and nam, but there pst is
    ''' String, so the two classes are not interchangeable without conversion.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code")>
    Public Class EntriesRunnerinfo

        ''' <summary>
        ''' pst is Integer, so XML text 07 reads back as 7 and is written out as 7, losing the
        ''' leading zero.
        ''' </summary>
        Private pstField As Integer
        Private namField As String

        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set(value As Integer)
                Me.pstField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(value As String)
                Me.namField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EntriesRaceInfo is one item of Entries.rac and holds its runners in run. BannerTrk also has
    ''' a run property, with BannerInfo items, so the same element name carries different item types
    ''' depending on the parent.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code")>
    Public Class EntriesRaceInfo

        ''' <summary>
        ''' rac is a single Integer here, while the parent Entries uses rac for the whole array of
        ''' these objects.
        ''' </summary>
        Private racField As Integer
        ''' <summary>
        ''' grd and dst are text with no checks and start as Nothing.
        ''' </summary>
        Private grdField As String
        Private dstField As String
        ''' <summary>
        ''' mxr is an Integer stored as given, and no code here compares it with run.Length.
        ''' </summary>
        Private mxrField As Integer
        ''' <summary>
        ''' runField starts as Nothing, so a race read from XML without a run element has no runner
        ''' array at all.
        ''' </summary>
        Private runField() As EntriesRunnerinfo

        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(value As Integer)
                Me.racField = value
            End Set
        End Property

        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set(value As String)
                Me.grdField = value
            End Set
        End Property

        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set(value As String)
                Me.dstField = value
            End Set
        End Property

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set(value As Integer)
                Me.mxrField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy. In XML it maps to a run element
        ''' wrapping one EntriesRunnerinfo element per item.
        ''' </summary>
        Public Property run() As EntriesRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set(value As EntriesRunnerinfo())
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Entries is the root of the Entries tree, holding identifying text, the count nrs, and rac,
    ''' an array of EntriesRaceInfo. Here rac is an array, while on transactioninfo and
    ''' EntriesRaceInfo the same name is a single Integer.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class Entries

        Private exmField As String
        ''' <summary>
        ''' tid, tcd, trk, dat and sig are text, never parsed, and left out of the XML while
        ''' Nothing.
        ''' </summary>
        Private tidField As String
        Private tcdField As String
        Private trkField As String
        Private datField As String
        Private sigField As String
        ''' <summary>
        ''' nrs is stored apart from rac. With nrs = 8 and a rac array of 6 items, both keep those
        ''' values.
        ''' </summary>
        Private nrsField As Integer
        ''' <summary>
        ''' racField starts as Nothing until an EntriesRaceInfo array is assigned or deserialized.
        ''' </summary>
        Private racField() As EntriesRaceInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set(value As String)
                Me.tcdField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(value As String)
                Me.datField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set(value As String)
                Me.sigField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set(value As Integer)
                Me.nrsField = value
            End Set
        End Property

        ''' <summary>
        ''' The property returns and stores the array reference. XmlSerializer maps it to a rac
        ''' element wrapping one EntriesRaceInfo element per item.
        ''' </summary>
        Public Property rac() As EntriesRaceInfo()
            Get
                Return Me.racField
            End Get
            Set(value As EntriesRaceInfo())
                Me.racField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SoccerPropInfo is the smallest item of the Soccer tree, held in SoccerMatchInfo.pr, and has
    ''' an Integer pst and a String pro.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code")>
    Public Class SoccerPropInfo

        ''' <summary>
        ''' pst is Integer, so text that is not a whole number makes reading the XML fail.
        ''' </summary>
        Private pstField As Integer
        Private proField As String

        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set(value As Integer)
                Me.pstField = value
            End Set
        End Property

        Public Property pro() As String
            Get
                Return Me.proField
            End Get
            Set(value As String)
                Me.proField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SoccerMatchInfo is one item of Soccer.mt. It holds an Integer mtc, text values, the count
    ''' npr and the pr array of SoccerPropInfo items.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code")>
    Public Class SoccerMatchInfo

        ''' <summary>
        ''' mtc is Integer and defaults to 0 when its element is missing.
        ''' </summary>
        Private mtcField As Integer
        ''' <summary>
        ''' mdt and ktm are text and are never parsed or checked here.
        ''' </summary>
        Private mdtField As String
        Private ktmField As String
        ''' <summary>
        ''' npr is an Integer kept beside pr, and nothing here makes it equal pr.Length.
        ''' </summary>
        Private nprField As Integer
        ''' <summary>
        ''' div and tps are text; tps has the same name and String type as on transactioninfo, but
        ''' the two are unrelated objects.
        ''' </summary>
        Private divField As String
        Private tpsField As String
        ''' <summary>
        ''' prField starts as Nothing until an array of SoccerPropInfo is assigned or deserialized.
        ''' </summary>
        Private prField() As SoccerPropInfo

        Public Property mtc() As Integer
            Get
                Return Me.mtcField
            End Get
            Set(value As Integer)
                Me.mtcField = value
            End Set
        End Property

        Public Property mdt() As String
            Get
                Return Me.mdtField
            End Get
            Set(value As String)
                Me.mdtField = value
            End Set
        End Property

        Public Property ktm() As String
            Get
                Return Me.ktmField
            End Get
            Set(value As String)
                Me.ktmField = value
            End Set
        End Property

        Public Property npr() As Integer
            Get
                Return Me.nprField
            End Get
            Set(value As Integer)
                Me.nprField = value
            End Set
        End Property

        Public Property div() As String
            Get
                Return Me.divField
            End Get
            Set(value As String)
                Me.divField = value
            End Set
        End Property

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set(value As String)
                Me.tpsField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array, not a copy. In XML it maps to a pr element wrapping
        ''' one SoccerPropInfo element per item.
        ''' </summary>
        Public Property pr() As SoccerPropInfo()
            Get
                Return Me.prField
            End Get
            Set(value As SoccerPropInfo())
                Me.prField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Soccer is the root of the Soccer tree, holding text values, the count nmt and mt, an array
    ''' of SoccerMatchInfo whose items each hold SoccerPropInfo items in pr.
    ''' </summary>
    <System.Serializable(),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0")>
    Public Class Soccer

        Private exmField As String
        ''' <summary>
        ''' nat, spt, dat, tcd and enm are text with no checks. spt is also String on
        ''' transactioninfo.
        ''' </summary>
        Private natField As String
        Private sptField As String
        Private datField As String
        Private tcdField As String
        Private enmField As String
        ''' <summary>
        ''' nmt is stored apart from mt, so a reader that trusts nmt over mt.Length may index past
        ''' the array's end.
        ''' </summary>
        Private nmtField As Integer
        ''' <summary>
        ''' mtField starts as Nothing until an array of SoccerMatchInfo is assigned or deserialized.
        ''' </summary>
        Private mtField() As SoccerMatchInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set(value As String)
                Me.natField = value
            End Set
        End Property

        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set(value As String)
                Me.sptField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(value As String)
                Me.datField = value
            End Set
        End Property

        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set(value As String)
                Me.tcdField = value
            End Set
        End Property

        Public Property enm() As String
            Get
                Return Me.enmField
            End Get
            Set(value As String)
                Me.enmField = value
            End Set
        End Property

        Public Property nmt() As Integer
            Get
                Return Me.nmtField
            End Get
            Set(value As Integer)
                Me.nmtField = value
            End Set
        End Property

        ''' <summary>
        ''' The property returns and stores the array reference. XmlSerializer maps it to an mt
        ''' element wrapping one SoccerMatchInfo element per item.
        ''' </summary>
        Public Property mt() As SoccerMatchInfo()
            Get
                Return Me.mtField
            End Get
            Set(value As SoccerMatchInfo())
                Me.mtField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BannerInfo is one item of BannerTrk.run. All five of its values are String, so pst and odd
    ''' keep whatever text arrives, including forms no numeric type could parse, and nothing here
    ''' converts them.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0"),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.Diagnostics.DebuggerStepThrough()>
    Public Class BannerInfo

        ''' <summary>
        ''' Unlike the Integer pst of EntriesRunnerinfo and SoccerPropInfo, pst here is text, so 07
        ''' stays 07.
        ''' </summary>
        Private pstField As String
        Private namField As String
        Private jkyField As String
        Private slkField As String
        Private oddField As String

        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set(value As String)
                Me.pstField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(value As String)
                Me.namField = value
            End Set
        End Property

        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set(value As String)
                Me.jkyField = value
            End Set
        End Property

        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set(value As String)
                Me.slkField = value
            End Set
        End Property

        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set(value As String)
                Me.oddField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' BannerTrk holds one header and its BannerInfo items in run. nrs and nrn are two Integer
    ''' counts stored beside the array, and no code here ties either of them to run.Length.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.Xml.Serialization.XmlType([Namespace]:="http://www.wagerhost.example/"),
     System.ComponentModel.DesignerCategory("code"),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.7.2102.0")>
    Public Class BannerTrk

        ''' <summary>
        ''' tid, trk, nat, crc, mtp and ptm are text, never parsed, and left out of the XML while
        ''' Nothing.
        ''' </summary>
        Private tidField As String
        Private trkField As String
        Private natField As String
        Private crcField As String
        Private mtpField As String
        Private ptmField As String
        ''' <summary>
        ''' nrs and nrn start at 0 and keep whatever is assigned; reading XML text beyond 2147483647
        ''' into either of them fails.
        ''' </summary>
        Private nrsField As Integer
        Private nrnField As Integer
        ''' <summary>
        ''' runField starts as Nothing until an array of BannerInfo is assigned or deserialized.
        ''' </summary>
        Private runField() As BannerInfo

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set(value As String)
                Me.natField = value
            End Set
        End Property

        Public Property crc() As String
            Get
                Return Me.crcField
            End Get
            Set(value As String)
                Me.crcField = value
            End Set
        End Property

        Public Property mtp() As String
            Get
                Return Me.mtpField
            End Get
            Set(value As String)
                Me.mtpField = value
            End Set
        End Property

        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set(value As String)
                Me.ptmField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set(value As Integer)
                Me.nrsField = value
            End Set
        End Property

        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set(value As Integer)
                Me.nrnField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy. In XML it maps to a run element
        ''' wrapping BannerInfo elements, the same element name that EntriesRaceInfo uses for its
        ''' runners.
        ''' </summary>
        Public Property run() As BannerInfo()
            Get
                Return Me.runField
            End Get
            Set(value As BannerInfo())
                Me.runField = value
            End Set
        End Property
    End Class

End Namespace
