Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO

    ''' <summary>
    ''' Holds one row of a bet report. The XmlType namespace binds this type's elements to the
    ''' service's namespace. Elements in any other namespace do not match, and the members stay
    ''' Nothing or 0. Serializable makes binary serialization use the private field names such as
    ''' tidField, so renaming a field breaks that format even though the XML is unaffected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class betsReportInfo

        ''' <summary>
        ''' No XmlElement attribute renames any property, so each public property is written and
        ''' read as a child element with exactly the property's name. Renaming a property renames
        ''' the element on the wire. The service's element of the old name is then ignored on read,
        ''' and the member keeps its default.
        ''' </summary>
        Private tidField As String

        ''' <summary>
        ''' dat stays raw text. Turning it into a Date needs an explicit parse with a chosen format
        ''' and culture, because the serializer applies no conversion to a String member.
        ''' </summary>
        Private datField As String

        ''' <summary>
        ''' chl, like each String member of these classes, reads Nothing when its element is absent
        ''' and a zero-length string when the element is present but empty. A test for no value
        ''' therefore needs String.IsNullOrEmpty rather than Is Nothing alone.
        ''' </summary>
        Private chlField As String

        ''' <summary>
        ''' On write, a String member left Nothing produces no element at all, while a zero-length
        ''' string produces an empty element. The receiver sees two different replies for what may
        ''' look like the same blank value.
        ''' </summary>
        Private flxField As String

        ''' <summary>
        ''' Element names are matched case-sensitively. Visual Basic treats qip and Qip as one
        ''' identifier, so a rename that only changes case still compiles everywhere. Yet the
        ''' element written becomes Qip and no longer matches on read.
        ''' </summary>
        Private qipField As String

        ''' <summary>
        ''' The private field never appears in the XML. XmlSerializer reads and writes only public
        ''' read-write properties, so turning fcs into a ReadOnly property would drop it from both
        ''' reading and writing.
        ''' </summary>
        Private fcsField As String

        Private tcsField As String

        ''' <summary>
        ''' unt is carried as text with no check, so any text the reply holds is accepted and kept
        ''' as is.
        ''' </summary>
        Private untField As String

        ''' <summary>
        ''' Here usr is a single String, whereas grpinfo.usr is an array of usrinfo under the same
        ''' element name. Code that reads usr must know which parent type it is working with.
        ''' </summary>
        Private usrField As String

        ''' <summary>
        ''' stk is the only numeric member of a bet row. A missing element leaves it at 0, so a zero
        ''' stake cannot be told apart from an absent one. XmlSerializer writes it in XML number
        ''' format regardless of the current culture, for example 12.5 rather than 12,5.
        ''' </summary>
        Private stkField As Double

        ''' <summary>
        ''' sys is also a String on Community, so the two can be compared as text without
        ''' conversion. Nothing in these classes makes them hold related values.
        ''' </summary>
        Private sysField As String

        ''' <summary>
        ''' typ is a String here and on veninfo and venClassInfo. No set of allowed values is
        ''' checked on read or write.
        ''' </summary>
        Private typField As String

        Private bopField As String

        ''' <summary>
        ''' bts and wnd are plain text like their neighbours. Any parse into numbers is left to the
        ''' caller, and it must handle Nothing first.
        ''' </summary>
        Private btsField As String

        Private wndField As String

        ''' <summary>
        ''' Because rac is text here, a value such as 07 stays 07. Integer.Parse turns it into 7,
        ''' and racinfo.rac.ToString() also gives 7. Matching bets to races therefore works on the
        ''' parsed number, while comparing the raw text 07 with 7 would miss.
        ''' </summary>
        Private racField As String

        Private amtField As String

        ''' <summary>
        ''' rfd and shp are kept exactly as read, and nothing here links them to amt or stk.
        ''' </summary>
        Private rfdField As String

        Private shpField As String

        ''' <summary>
        ''' Each property is a plain pass-through to its field. The getter returns what was stored,
        ''' and the setter keeps the value as given, with no trimming, validation or change
        ''' notification.
        ''' </summary>
        Public Property tid() As String
            Get
                ' The class carries DebuggerStepThrough, so Step Into passes over these getters
                ' and setters instead of stopping inside them.
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing is accepted and clears the member, which then writes no
                ' element when the object is serialized.
                Me.tidField = value
            End Set
        End Property

        ''' <summary>
        ''' Sorting rows by dat compares text character by character, so 10 sorts before 9. Text
        ''' held here sorts in numeric or time order only if it is written at fixed width with the
        ''' largest unit first.
        ''' </summary>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        Public Property chl() As String
            Get
                Return Me.chlField
            End Get
            Set(ByVal value As String)
                Me.chlField = value
            End Set
        End Property

        Public Property flx() As String
            Get
                Return Me.flxField
            End Get
            Set(ByVal value As String)
                Me.flxField = value
            End Set
        End Property

        Public Property qip() As String
            Get
                Return Me.qipField
            End Get
            Set(ByVal value As String)
                Me.qipField = value
            End Set
        End Property

        Public Property fcs() As String
            Get
                Return Me.fcsField
            End Get
            Set(ByVal value As String)
                Me.fcsField = value
            End Set
        End Property

        Public Property tcs() As String
            Get
                Return Me.tcsField
            End Get
            Set(ByVal value As String)
                Me.tcsField = value
            End Set
        End Property

        Public Property unt() As String
            Get
                Return Me.untField
            End Get
            Set(ByVal value As String)
                Me.untField = value
            End Set
        End Property

        ''' <summary>
        ''' usr on each bet row is an independent copy of the text, so changing a usrinfo.usr does
        ''' not update rows already read.
        ''' </summary>
        Public Property usr() As String
            Get
                Return Me.usrField
            End Get
            Set(ByVal value As String)
                Me.usrField = value
            End Set
        End Property

        ''' <summary>
        ''' If stk's element holds text that is not a valid xs:double, an empty element included,
        ''' Deserialize throws InvalidOperationException. The whole reply then fails, not only this
        ''' row.
        ''' </summary>
        Public Property stk() As Double
            Get
                Return Me.stkField
            End Get
            Set(ByVal value As Double)
                ' The value is written through XmlConvert, so NaN and infinities appear as NaN,
                ' INF and -INF. A receiver that expects plain digits may reject them.
                Me.stkField = value
            End Set
        End Property

        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set(ByVal value As String)
                Me.sysField = value
            End Set
        End Property

        ''' <summary>
        ''' typ on a bet row and typ on a venue are unrelated members that share only a name and the
        ''' String type.
        ''' </summary>
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(ByVal value As String)
                Me.typField = value
            End Set
        End Property

        Public Property bop() As String
            Get
                Return Me.bopField
            End Get
            Set(ByVal value As String)
                Me.bopField = value
            End Set
        End Property

        Public Property bts() As String
            Get
                Return Me.btsField
            End Get
            Set(ByVal value As String)
                Me.btsField = value
            End Set
        End Property

        Public Property wnd() As String
            Get
                Return Me.wndField
            End Get
            Set(ByVal value As String)
                Me.wndField = value
            End Set
        End Property

        ''' <summary>
        ''' rac keeps the reply's text, leading zeros included, so it must be parsed before it is
        ''' used as a number.
        ''' </summary>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set(ByVal value As String)
                Me.racField = value
            End Set
        End Property

        ''' <summary>
        ''' amt is text while stk is a Double, and nothing here relates the two. Any arithmetic on
        ''' amt needs a parse, and that parse can fail on unexpected text.
        ''' </summary>
        Public Property amt() As String
            Get
                Return Me.amtField
            End Get
            Set(ByVal value As String)
                Me.amtField = value
            End Set
        End Property

        ''' <summary>
        ''' rfd is stored as given, and setting it does not change amt or stk.
        ''' </summary>
        Public Property rfd() As String
            Get
                Return Me.rfdField
            End Get
            Set(ByVal value As String)
                Me.rfdField = value
            End Set
        End Property

        ''' <summary>
        ''' Adding a member to this class changes nothing on read until a reply carries an element
        ''' of that name. Elements the class does not know are skipped on read rather than failing
        ''' it.
        ''' </summary>
        Public Property shp() As String
            Get
                Return Me.shpField
            End Get
            Set(ByVal value As String)
                Me.shpField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a bet report reply: the text exm, the count cnt and the bet rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class BetsReport

        ''' <summary>
        ''' exm is returned beside the rows and, like the other String members, is Nothing when
        ''' absent. Code that shows or compares it must guard for Nothing first.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' cnt is set on its own and nothing here keeps it equal to bets.Length. A count that
        ''' disagrees with the array is kept as received, so loops should run over the array rather
        ''' than up to cnt.
        ''' </summary>
        Private cntField As Integer

        ''' <summary>
        ''' When the bets element is absent, XmlSerializer leaves this array Nothing, so callers
        ''' must test it before reading Length. When the element is present but has no items, the
        ''' array has zero length. Each item is written as a betsReportInfo element inside the bets
        ''' wrapper.
        ''' </summary>
        Private betsField() As betsReportInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        ''' <summary>
        ''' cnt fails the whole Deserialize if its text is not a whole number in the Integer range.
        ''' For example, 3000000000 overflows and throws.
        ''' </summary>
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set(ByVal value As Integer)
                Me.cntField = value
            End Set
        End Property

        ''' <summary>
        ''' Worked example: cnt 5 with three bets items gives bets.Length 3, and indexing bets(3) or
        ''' bets(4) from cnt throws IndexOutOfRangeException. Renaming the betsReportInfo class
        ''' would rename the item element too, so items under the old name would be skipped and the
        ''' array would read with no rows.
        ''' </summary>
        Public Property bets() As betsReportInfo()
            Get
                ' The getter returns the stored array itself, so writing bets(0) changes this
                ' report for every holder of the reference. Code that must leave the reply
                ' untouched should copy the array first.
                Return Me.betsField
            End Get
            Set(ByVal value As betsReportInfo())
                ' Assigning a new array only swaps the reference, and code still holding the old
                ' array keeps seeing the old rows.
                Me.betsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the same runner fields as runnerinfo, without nex and run. It is used only as the item
    ''' type of runnerinfo.run. Every member is a String except stl.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class runExtended

        ''' <summary>
        ''' exm is a String on this class and also on runnerinfo, racinfo, Race, BetsReport,
        ''' Community and vensClass, and each copy is read separately from its own element.
        ''' </summary>
        Private exmField As String

        ''' <summary>
        ''' Because pst is a String, ordering runners by it compares characters, so the text 10
        ''' sorts before 2. Parse it first when numeric order is wanted.
        ''' </summary>
        Private pstField As String

        ''' <summary>
        ''' stl is the only Integer among the runner fields and reads 0 when its element is missing.
        ''' Every other member keeps the service's text unchanged.
        ''' </summary>
        Private stlField As Integer

        ''' <summary>
        ''' nam here and nam on the parent runnerinfo are independent strings, and setting one
        ''' leaves the other unchanged.
        ''' </summary>
        Private namField As String

        Private jkyField As String

        Private slkField As String

        Private imgField As String

        Private mlnField As String

        Private kenField As String

        Private trnField As String

        ''' <summary>
        ''' wgt is text, so any arithmetic on it needs a parse, and that parse can fail on text it
        ''' cannot read.
        ''' </summary>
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

        Private ppsField As String

        ''' <summary>
        ''' pp1 to pp3 sit beside pps, and gd1 to gd3 sit beside gds, as numbered separate
        ''' properties rather than arrays. Code that loops over them must name each property.
        ''' </summary>
        Private pp1Field As String

        Private pp2Field As String

        Private pp3Field As String

        Private gdsField As String

        ''' <summary>
        ''' gd1 to gd3 may each be Nothing on its own. A reply can carry gd2 without gd1, and
        ''' nothing here shifts the values to fill the gap.
        ''' </summary>
        Private gd1Field As String

        Private gd2Field As String

        Private gd3Field As String

        ''' <summary>
        ''' ctk to cye and ptk to pye form two groups of six whose names differ only in the first
        ''' letter. Any member added to or removed from one group has no counterpart in the other
        ''' unless it is edited too.
        ''' </summary>
        Private ctkField As String

        Private cyrField As String

        Private cywField As String

        Private cypField As String

        Private cysField As String

        Private cyeField As String

        ''' <summary>
        ''' ptk opens the second group of six. Pairing the groups by position gives ctk-ptk,
        ''' cyr-pyr, cyw-pyw, cyp-pyp, cys-pys and cye-pye, so code that handles both groups can map
        ''' one name to the other by swapping the first letter.
        ''' </summary>
        Private ptkField As String

        Private pyrField As String

        Private pywField As String

        Private pypField As String

        Private pysField As String

        Private pyeField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As String)
                Me.pstField = value
            End Set
        End Property

        ''' <summary>
        ''' Deserialize throws if stl's element holds text that is not a whole number in the Integer
        ''' range, and an empty stl element fails the same way.
        ''' </summary>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set(ByVal value As Integer)
                Me.stlField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning nam here does not touch the nam of any runnerinfo that lists this item in its
        ''' run array.
        ''' </summary>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
            End Set
        End Property

        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set(ByVal value As String)
                Me.jkyField = value
            End Set
        End Property

        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set(ByVal value As String)
                Me.slkField = value
            End Set
        End Property

        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set(ByVal value As String)
                Me.imgField = value
            End Set
        End Property

        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set(ByVal value As String)
                Me.mlnField = value
            End Set
        End Property

        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set(ByVal value As String)
                Me.kenField = value
            End Set
        End Property

        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set(ByVal value As String)
                Me.trnField = value
            End Set
        End Property

        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set(ByVal value As String)
                Me.wgtField = value
            End Set
        End Property

        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set(ByVal value As String)
                Me.btmField = value
            End Set
        End Property

        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set(ByVal value As String)
                Me.hgdField = value
            End Set
        End Property

        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set(ByVal value As String)
                Me.lgdField = value
            End Set
        End Property

        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set(ByVal value As String)
                Me.colField = value
            End Set
        End Property

        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set(ByVal value As String)
                Me.genField = value
            End Set
        End Property

        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set(ByVal value As String)
                Me.wlpField = value
            End Set
        End Property

        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set(ByVal value As String)
                Me.sirField = value
            End Set
        End Property

        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set(ByVal value As String)
                Me.damField = value
            End Set
        End Property

        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set(ByVal value As String)
                Me.ownField = value
            End Set
        End Property

        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set(ByVal value As String)
                Me.ppsField = value
            End Set
        End Property

        ''' <summary>
        ''' pp1 is read independently of pps, so a reply that fills pps but omits pp1 leaves pp1
        ''' Nothing.
        ''' </summary>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set(ByVal value As String)
                Me.pp1Field = value
            End Set
        End Property

        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set(ByVal value As String)
                Me.pp2Field = value
            End Set
        End Property

        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set(ByVal value As String)
                Me.pp3Field = value
            End Set
        End Property

        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set(ByVal value As String)
                Me.gdsField = value
            End Set
        End Property

        ''' <summary>
        ''' gd1 stays Nothing when its element is missing, even if gds is present.
        ''' </summary>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set(ByVal value As String)
                Me.gd1Field = value
            End Set
        End Property

        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set(ByVal value As String)
                Me.gd2Field = value
            End Set
        End Property

        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set(ByVal value As String)
                Me.gd3Field = value
            End Set
        End Property

        ''' <summary>
        ''' ctk and the five members after it are Strings, and none of them is parsed or checked on
        ''' read.
        ''' </summary>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set(ByVal value As String)
                Me.ctkField = value
            End Set
        End Property

        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set(ByVal value As String)
                Me.cyrField = value
            End Set
        End Property

        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set(ByVal value As String)
                Me.cywField = value
            End Set
        End Property

        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set(ByVal value As String)
                Me.cypField = value
            End Set
        End Property

        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set(ByVal value As String)
                Me.cysField = value
            End Set
        End Property

        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set(ByVal value As String)
                Me.cyeField = value
            End Set
        End Property

        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set(ByVal value As String)
                Me.ptkField = value
            End Set
        End Property

        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set(ByVal value As String)
                Me.pyrField = value
            End Set
        End Property

        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set(ByVal value As String)
                Me.pywField = value
            End Set
        End Property

        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set(ByVal value As String)
                Me.pypField = value
            End Set
        End Property

        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set(ByVal value As String)
                Me.pysField = value
            End Set
        End Property

        ''' <summary>
        ''' Like every String accessor here, pye accepts any text, including text that is not a
        ''' number.
        ''' </summary>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set(ByVal value As String)
                Me.pyeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one runner entry of a race. Its first 39 members match runExtended by name, type and
    ''' order, and it adds nex and run. The two classes share no base type, so a member added to one
    ''' is missing from the other, and copying between them has to go member by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class runnerinfo

        ''' <summary>
        ''' A copy from runnerinfo to runExtended moves only these first 39 members. nex and run
        ''' have no place in runExtended, so nested run items are dropped on that path.
        ''' </summary>
        Private exmField As String

        Private pstField As String

        ''' <summary>
        ''' stl is an Integer here as in runExtended, so copying it between the two needs no
        ''' conversion.
        ''' </summary>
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

        Private ppsField As String

        Private pp1Field As String

        Private pp2Field As String

        Private pp3Field As String

        Private gdsField As String

        Private gd1Field As String

        Private gd2Field As String

        Private gd3Field As String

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

        ''' <summary>
        ''' pye is the last member shared with runExtended, and nex and run below it are the only
        ''' members unique to runnerinfo.
        ''' </summary>
        Private pyeField As String

        ''' <summary>
        ''' nex is set independently of run and is not kept equal to run.Length. It reads 0 when the
        ''' element is missing.
        ''' </summary>
        Private nexField As Integer

        ''' <summary>
        ''' run is Nothing when the element is absent and zero-length when the element is empty. Its
        ''' items are runExtended, not runnerinfo, so they carry no nex or run of their own and the
        ''' nesting stops at one level.
        ''' </summary>
        Private runField() As runExtended

        ''' <summary>
        ''' The accessors of runnerinfo mirror those of runExtended one for one. A change to one
        ''' accessor's type has to be made in both classes to keep member-by-member copies
        ''' compiling.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set(ByVal value As String)
                Me.pstField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty or non-numeric stl element fails the whole Deserialize, the same as in
        ''' runExtended.
        ''' </summary>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set(ByVal value As Integer)
                Me.stlField = value
            End Set
        End Property

        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                Me.namField = value
            End Set
        End Property

        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set(ByVal value As String)
                Me.jkyField = value
            End Set
        End Property

        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set(ByVal value As String)
                Me.slkField = value
            End Set
        End Property

        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set(ByVal value As String)
                Me.imgField = value
            End Set
        End Property

        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set(ByVal value As String)
                Me.mlnField = value
            End Set
        End Property

        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set(ByVal value As String)
                Me.kenField = value
            End Set
        End Property

        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set(ByVal value As String)
                Me.trnField = value
            End Set
        End Property

        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set(ByVal value As String)
                Me.wgtField = value
            End Set
        End Property

        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set(ByVal value As String)
                Me.btmField = value
            End Set
        End Property

        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set(ByVal value As String)
                Me.hgdField = value
            End Set
        End Property

        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set(ByVal value As String)
                Me.lgdField = value
            End Set
        End Property

        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set(ByVal value As String)
                Me.colField = value
            End Set
        End Property

        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set(ByVal value As String)
                Me.genField = value
            End Set
        End Property

        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set(ByVal value As String)
                Me.wlpField = value
            End Set
        End Property

        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set(ByVal value As String)
                Me.sirField = value
            End Set
        End Property

        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set(ByVal value As String)
                Me.damField = value
            End Set
        End Property

        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set(ByVal value As String)
                Me.ownField = value
            End Set
        End Property

        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set(ByVal value As String)
                Me.ppsField = value
            End Set
        End Property

        ''' <summary>
        ''' pp1 to pp3 here are separate from the pp1 to pp3 of each run item.
        ''' </summary>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set(ByVal value As String)
                Me.pp1Field = value
            End Set
        End Property

        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set(ByVal value As String)
                Me.pp2Field = value
            End Set
        End Property

        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set(ByVal value As String)
                Me.pp3Field = value
            End Set
        End Property

        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set(ByVal value As String)
                Me.gdsField = value
            End Set
        End Property

        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set(ByVal value As String)
                Me.gd1Field = value
            End Set
        End Property

        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set(ByVal value As String)
                Me.gd2Field = value
            End Set
        End Property

        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set(ByVal value As String)
                Me.gd3Field = value
            End Set
        End Property

        ''' <summary>
        ''' The ctk group here and the ctk group in each run item are independent copies read from
        ''' different elements.
        ''' </summary>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set(ByVal value As String)
                Me.ctkField = value
            End Set
        End Property

        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set(ByVal value As String)
                Me.cyrField = value
            End Set
        End Property

        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set(ByVal value As String)
                Me.cywField = value
            End Set
        End Property

        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set(ByVal value As String)
                Me.cypField = value
            End Set
        End Property

        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set(ByVal value As String)
                Me.cysField = value
            End Set
        End Property

        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set(ByVal value As String)
                Me.cyeField = value
            End Set
        End Property

        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set(ByVal value As String)
                Me.ptkField = value
            End Set
        End Property

        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set(ByVal value As String)
                Me.pyrField = value
            End Set
        End Property

        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set(ByVal value As String)
                Me.pywField = value
            End Set
        End Property

        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set(ByVal value As String)
                Me.pypField = value
            End Set
        End Property

        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set(ByVal value As String)
                Me.pysField = value
            End Set
        End Property

        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set(ByVal value As String)
                Me.pyeField = value
            End Set
        End Property

        ''' <summary>
        ''' nex accepts any Integer, negatives included, and stores it without a range check.
        ''' </summary>
        Public Property nex() As Integer
            Get
                Return Me.nexField
            End Get
            Set(ByVal value As Integer)
                Me.nexField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the caller's array reference as given, so later edits to that array
        ''' show through this property.
        ''' </summary>
        Public Property run() As runExtended()
            Get
                Return Me.runField
            End Get
            Set(ByVal value As runExtended())
                ' Setting run to Nothing makes the serializer write no run element. A later reader
                ' then gets Nothing, not a zero-length array.
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one race and its entries. Only rac, mxr and nrn are Integers, and each reads 0 when
    ''' its element is missing. Every other member, dat and ptm included, stays as the service's
    ''' text, and parsing it is the caller's job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class racinfo

        Private exmField As String

        ''' <summary>
        ''' tid is a String here and on betsReportInfo, so the two compare without conversion. The =
        ''' operator compares case-sensitively under Option Compare Binary, the Visual Basic
        ''' default, so tid values that differ only in case will not match.
        ''' </summary>
        Private tidField As String

        Private trkField As String

        Private sigField As String

        ''' <summary>
        ''' dat is a String here as on betsReportInfo. Both sides hold raw text and compare equal
        ''' only when the text matches exactly.
        ''' </summary>
        Private datField As String

        ''' <summary>
        ''' Here rac is an Integer, while betsReportInfo.rac is a String. Matching a bet to its race
        ''' therefore needs a conversion, and text that is not a number fails that conversion.
        ''' </summary>
        Private racField As Integer

        Private ptmField As String

        Private grdField As String

        Private dstField As String

        ''' <summary>
        ''' odd is text. If it is parsed as a number, pass CultureInfo.InvariantCulture. Under a
        ''' culture that uses a comma for decimals, Double.Parse of 2.5 treats the dot as a group
        ''' separator and gives 25.
        ''' </summary>
        Private oddField As String

        ''' <summary>
        ''' Nothing here ties mxr to nrn or to ent.Length, and each is stored as read.
        ''' </summary>
        Private mxrField As Integer

        Private scrField As String

        ''' <summary>
        ''' znh, zna, znb and znf are four separate Strings, not an array, so a loop over them must
        ''' name each one.
        ''' </summary>
        Private znhField As String

        Private znaField As String

        Private znbField As String

        Private znfField As String

        ''' <summary>
        ''' se1 is a single String, and this class has no se2 or further numbered member beside it.
        ''' </summary>
        Private se1Field As String

        ''' <summary>
        ''' pls, pll, pmu and pmb stay as text, so any numeric use needs a parse with an explicit
        ''' culture.
        ''' </summary>
        Private plsField As String

        Private pllField As String

        Private pmuField As String

        Private pmbField As String

        Private lgsField As String

        ''' <summary>
        ''' nrn is independent of ent and is not kept equal to ent.Length.
        ''' </summary>
        Private nrnField As Integer

        Private ptdField As String

        ''' <summary>
        ''' ent is Nothing when absent and zero-length when empty. Each item is written as a
        ''' runnerinfo element.
        ''' </summary>
        Private entField() As runnerinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As String)
                Me.trkField = value
            End Set
        End Property

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set(ByVal value As String)
                Me.sigField = value
            End Set
        End Property

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        ''' <summary>
        ''' A rac element with text such as 7a makes Deserialize throw, and the whole Race reply
        ''' fails rather than just this race.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set(ByVal value As Integer)
                Me.racField = value
            End Set
        End Property

        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set(ByVal value As String)
                Me.ptmField = value
            End Set
        End Property

        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set(ByVal value As String)
                Me.grdField = value
            End Set
        End Property

        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set(ByVal value As String)
                Me.dstField = value
            End Set
        End Property

        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set(ByVal value As String)
                Me.oddField = value
            End Set
        End Property

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set(ByVal value As Integer)
                Me.mxrField = value
            End Set
        End Property

        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set(ByVal value As String)
                Me.scrField = value
            End Set
        End Property

        Public Property znh() As String
            Get
                Return Me.znhField
            End Get
            Set(ByVal value As String)
                Me.znhField = value
            End Set
        End Property

        Public Property zna() As String
            Get
                Return Me.znaField
            End Get
            Set(ByVal value As String)
                Me.znaField = value
            End Set
        End Property

        Public Property znb() As String
            Get
                Return Me.znbField
            End Get
            Set(ByVal value As String)
                Me.znbField = value
            End Set
        End Property

        Public Property znf() As String
            Get
                Return Me.znfField
            End Get
            Set(ByVal value As String)
                Me.znfField = value
            End Set
        End Property

        Public Property se1() As String
            Get
                Return Me.se1Field
            End Get
            Set(ByVal value As String)
                Me.se1Field = value
            End Set
        End Property

        Public Property pls() As String
            Get
                Return Me.plsField
            End Get
            Set(ByVal value As String)
                Me.plsField = value
            End Set
        End Property

        Public Property pll() As String
            Get
                Return Me.pllField
            End Get
            Set(ByVal value As String)
                Me.pllField = value
            End Set
        End Property

        Public Property pmu() As String
            Get
                Return Me.pmuField
            End Get
            Set(ByVal value As String)
                Me.pmuField = value
            End Set
        End Property

        Public Property pmb() As String
            Get
                Return Me.pmbField
            End Get
            Set(ByVal value As String)
                Me.pmbField = value
            End Set
        End Property

        Public Property lgs() As String
            Get
                Return Me.lgsField
            End Get
            Set(ByVal value As String)
                Me.lgsField = value
            End Set
        End Property

        ''' <summary>
        ''' A negative nrn is stored as given, and nothing here checks its range.
        ''' </summary>
        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set(ByVal value As Integer)
                Me.nrnField = value
            End Set
        End Property

        Public Property ptd() As String
            Get
                Return Me.ptdField
            End Get
            Set(ByVal value As String)
                Me.ptdField = value
            End Set
        End Property

        ''' <summary>
        ''' The returned array is the stored one, so sorting it in place with Array.Sort reorders
        ''' this race's entries for every holder of the reference.
        ''' </summary>
        Public Property ent() As runnerinfo()
            Get
                Return Me.entField
            End Get
            Set(ByVal value As runnerinfo())
                Me.entField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a list of races. nrs is a separate count that nothing here ties to rac.Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Race

        Private exmField As String

        ''' <summary>
        ''' nrs reads 0 both when the element is missing and when the reply sends 0.
        ''' </summary>
        Private nrsField As Integer

        ''' <summary>
        ''' rac is Nothing when the element is absent, so callers must check it before indexing.
        ''' </summary>
        Private racField() As racinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set(ByVal value As Integer)
                Me.nrsField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name rac carries three shapes: an array of racinfo here, an Integer in
        ''' racinfo and a String in betsReportInfo. Which one applies depends only on the parent
        ''' type being read.
        ''' </summary>
        Public Property rac() As racinfo()
            Get
                ' For Each over a Nothing array throws NullReferenceException, so a guard such as
                ' If r.rac IsNot Nothing must come before the loop.
                Return Me.racField
            End Get
            Set(ByVal value As racinfo())
                Me.racField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one betting venue. org and grp are copied as text on each venue, even when the venue
    ''' is nested in a grpinfo that has its own org and grp. Nothing here keeps the two equal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class veninfo

        Private orgField As String

        Private grpField As String

        ''' <summary>
        ''' ven is a String here but an array on grpinfo and on vensClass. The parent type decides
        ''' which shape the element is read into.
        ''' </summary>
        Private venField As String

        ''' <summary>
        ''' lid and cid are 64-bit Longs. Converting either to Integer overflows above 2147483647.
        ''' </summary>
        Private lidField As Long

        ''' <summary>
        ''' typ here is text and is not checked against any list of values.
        ''' </summary>
        Private typField As String

        ''' <summary>
        ''' bal is a Double, so a missing element and a zero balance both read 0.
        ''' </summary>
        Private balField As Double

        ''' <summary>
        ''' cid is a Long, the same type as on venClassInfo, so copying between the two needs no
        ''' conversion.
        ''' </summary>
        Private cidField As Long

        ''' <summary>
        ''' acc and pin are Strings, so leading zeros survive. Text 0042 stays 0042, whereas an
        ''' Integer member would read it as 42.
        ''' </summary>
        Private accField As String

        Private pinField As String

        Private pccField As String

        ''' <summary>
        ''' pcc and ppn exist only here. venClassInfo has no members for them, so a copy into it
        ''' drops both, together with org and grp.
        ''' </summary>
        Private ppnField As String

        Private jobField As String

        ''' <summary>
        ''' tx1 and tx2 are two separate Strings, not an array.
        ''' </summary>
        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' flg is a plain Integer. No meaning for its values or bits is defined in this class.
        ''' </summary>
        Private flgField As Integer

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(ByVal value As String)
                Me.venField = value
            End Set
        End Property

        ''' <summary>
        ''' A lid element holding a value above 9223372036854775807, or text that is not a whole
        ''' number, makes Deserialize throw.
        ''' </summary>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set(ByVal value As Long)
                Me.lidField = value
            End Set
        End Property

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(ByVal value As String)
                Me.typField = value
            End Set
        End Property

        ''' <summary>
        ''' Summing bal across venues in Double can leave small errors: 0.1 + 0.2 gives
        ''' 0.30000000000000004. Compare totals with a tolerance, or round them before display.
        ''' </summary>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set(ByVal value As Double)
                Me.balField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set(ByVal value As Long)
                Me.cidField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set(ByVal value As String)
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set(ByVal value As String)
                Me.pinField = value
            End Set
        End Property

        Public Property pcc() As String
            Get
                Return Me.pccField
            End Get
            Set(ByVal value As String)
                Me.pccField = value
            End Set
        End Property

        Public Property ppn() As String
            Get
                Return Me.ppnField
            End Get
            Set(ByVal value As String)
                Me.ppnField = value
            End Set
        End Property

        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set(ByVal value As String)
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set(ByVal value As String)
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set(ByVal value As String)
                Me.tx2Field = value
            End Set
        End Property

        ''' <summary>
        ''' flg is always written, even when 0, because an Integer member cannot be left out. A
        ''' reader therefore cannot tell an unset flg from a flg of 0.
        ''' </summary>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set(ByVal value As Integer)
                Me.flgField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one user. lev is the only numeric member and reads 0 when its element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class usrinfo

        ''' <summary>
        ''' usr is a String here, like betsReportInfo.usr, so bet rows can be matched to users by
        ''' text equality. Nothing here guarantees that each row has a matching user.
        ''' </summary>
        Private usrField As String

        Private pwdField As String

        ''' <summary>
        ''' eml is stored as given, with no format check on read or write.
        ''' </summary>
        Private emlField As String

        Private levField As Integer

        Public Property usr() As String
            Get
                Return Me.usrField
            End Get
            Set(ByVal value As String)
                Me.usrField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        Public Property eml() As String
            Get
                Return Me.emlField
            End Get
            Set(ByVal value As String)
                Me.emlField = value
            End Set
        End Property

        ''' <summary>
        ''' lev accepts any Integer, negatives included, and an empty lev element fails the whole
        ''' Deserialize.
        ''' </summary>
        Public Property lev() As Integer
            Get
                Return Me.levField
            End Get
            Set(ByVal value As Integer)
                Me.levField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one group with its users and venues. The counts nvn and nur are set apart from the usr
    ''' and ven arrays and can disagree with them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class grpinfo

        Private orgField As String

        ''' <summary>
        ''' grp is a String here but an array of grpinfo on orginfo, so the element name changes
        ''' shape with its parent.
        ''' </summary>
        Private grpField As String

        Private pwdField As String

        ''' <summary>
        ''' nvn and nur are Integers read separately from the arrays. A value of 0 does not mean the
        ''' arrays are empty or Nothing.
        ''' </summary>
        Private nvnField As Integer

        Private nurField As Integer

        ''' <summary>
        ''' usr is Nothing when its element is absent and zero-length when the element has no items.
        ''' </summary>
        Private usrField() As usrinfo

        ''' <summary>
        ''' ven is Nothing when its element is absent, independently of whether usr is present.
        ''' </summary>
        Private venField() As veninfo

        ''' <summary>
        ''' exx and sxx are Single, a 32-bit float holding about 7 significant digits. For example,
        ''' 1234567.89 is stored as 1234567.875, so sums built from these values can drift by cents
        ''' at that size.
        ''' </summary>
        Private exxField As Single

        Private sxxField As Single

        ''' <summary>
        ''' idl is a 64-bit Long and reads 0 when its element is missing.
        ''' </summary>
        Private idlField As Long

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property grp() As String
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As String)
                Me.grpField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set(ByVal value As Integer)
                Me.nvnField = value
            End Set
        End Property

        Public Property nur() As Integer
            Get
                Return Me.nurField
            End Get
            Set(ByVal value As Integer)
                Me.nurField = value
            End Set
        End Property

        Public Property usr() As usrinfo()
            Get
                Return Me.usrField
            End Get
            Set(ByVal value As usrinfo())
                Me.usrField = value
            End Set
        End Property

        Public Property ven() As veninfo()
            Get
                Return Me.venField
            End Get
            Set(ByVal value As veninfo())
                Me.venField = value
            End Set
        End Property

        ''' <summary>
        ''' Widening to Double keeps the Single's exact binary value, so CDbl(0.1F) shows
        ''' 0.100000001490116 rather than 0.1. Round to the needed digits before showing or
        ''' comparing.
        ''' </summary>
        Public Property exx() As Single
            Get
                Return Me.exxField
            End Get
            Set(ByVal value As Single)
                Me.exxField = value
            End Set
        End Property

        Public Property sxx() As Single
            Get
                Return Me.sxxField
            End Get
            Set(ByVal value As Single)
                Me.sxxField = value
            End Set
        End Property

        ''' <summary>
        ''' idl is a Long. Assigning it to an Integer variable under Option Strict On needs an
        ''' explicit conversion, and that conversion throws above 2147483647.
        ''' </summary>
        Public Property idl() As Long
            Get
                Return Me.idlField
            End Get
            Set(ByVal value As Long)
                Me.idlField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one organization and its groups. Apart from bnk (Long) and ngp (Integer), the numeric
    ''' members are Single and share its 7-digit precision.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class orginfo

        ''' <summary>
        ''' org on orginfo, grpinfo and veninfo are separate copies of the text, so changing this
        ''' one leaves the others as they were.
        ''' </summary>
        Private orgField As String

        Private pwdField As String

        Private autField As String

        Private vgpField As String

        ''' <summary>
        ''' bnk is a 64-bit Long. Converting it to Integer overflows for values above 2147483647.
        ''' </summary>
        Private bnkField As Long

        ''' <summary>
        ''' exc and ext are Strings, while exo to exz are Single. Code that treats every ex member
        ''' as a number must leave these two out.
        ''' </summary>
        Private excField As String

        Private extField As String

        ''' <summary>
        ''' Single holds whole numbers exactly only up to 16777216. For example, 16777217 is stored
        ''' as 16777216, so large amounts here lose their last digits.
        ''' </summary>
        Private exoField As Single

        Private exrField As Single

        Private exuField As Single

        Private exvField As Single

        Private exyField As Single

        Private exzField As Single

        ''' <summary>
        ''' uv1 to uv9 are nine separate properties, not an array. A loop over them has to name each
        ''' one, and adding a tenth needs a new property whose name the service also uses.
        ''' </summary>
        Private uv1Field As Single

        Private uv2Field As Single

        Private uv3Field As Single

        Private uv4Field As Single

        Private uv5Field As Single

        Private uv6Field As Single

        Private uv7Field As Single

        Private uv8Field As Single

        Private uv9Field As Single

        ''' <summary>
        ''' ngp reads 0 when missing, and that 0 does not imply that grp is empty.
        ''' </summary>
        Private ngpField As Integer

        ''' <summary>
        ''' grp is Nothing when absent and is not kept equal in length to ngp.
        ''' </summary>
        Private grpField() As grpinfo

        Public Property org() As String
            Get
                Return Me.orgField
            End Get
            Set(ByVal value As String)
                Me.orgField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        Public Property aut() As String
            Get
                Return Me.autField
            End Get
            Set(ByVal value As String)
                Me.autField = value
            End Set
        End Property

        Public Property vgp() As String
            Get
                Return Me.vgpField
            End Get
            Set(ByVal value As String)
                Me.vgpField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading bnk fails the whole Deserialize when its text is not a whole number in the Long
        ''' range.
        ''' </summary>
        Public Property bnk() As Long
            Get
                Return Me.bnkField
            End Get
            Set(ByVal value As Long)
                Me.bnkField = value
            End Set
        End Property

        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set(ByVal value As String)
                Me.excField = value
            End Set
        End Property

        Public Property ext() As String
            Get
                Return Me.extField
            End Get
            Set(ByVal value As String)
                Me.extField = value
            End Set
        End Property

        ''' <summary>
        ''' exo and the other Single members are written with XmlConvert, which uses the shortest
        ''' text that reads back to the same Single, so 0.1F is written as 0.1.
        ''' </summary>
        Public Property exo() As Single
            Get
                Return Me.exoField
            End Get
            Set(ByVal value As Single)
                Me.exoField = value
            End Set
        End Property

        Public Property exr() As Single
            Get
                Return Me.exrField
            End Get
            Set(ByVal value As Single)
                Me.exrField = value
            End Set
        End Property

        Public Property exu() As Single
            Get
                Return Me.exuField
            End Get
            Set(ByVal value As Single)
                Me.exuField = value
            End Set
        End Property

        Public Property exv() As Single
            Get
                Return Me.exvField
            End Get
            Set(ByVal value As Single)
                Me.exvField = value
            End Set
        End Property

        Public Property exy() As Single
            Get
                Return Me.exyField
            End Get
            Set(ByVal value As Single)
                Me.exyField = value
            End Set
        End Property

        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set(ByVal value As Single)
                Me.exzField = value
            End Set
        End Property

        ''' <summary>
        ''' uv1 to uv9 are always written, even when 0, because Single members cannot be left out.
        ''' </summary>
        Public Property uv1() As Single
            Get
                Return Me.uv1Field
            End Get
            Set(ByVal value As Single)
                Me.uv1Field = value
            End Set
        End Property

        Public Property uv2() As Single
            Get
                Return Me.uv2Field
            End Get
            Set(ByVal value As Single)
                Me.uv2Field = value
            End Set
        End Property

        Public Property uv3() As Single
            Get
                Return Me.uv3Field
            End Get
            Set(ByVal value As Single)
                Me.uv3Field = value
            End Set
        End Property

        Public Property uv4() As Single
            Get
                Return Me.uv4Field
            End Get
            Set(ByVal value As Single)
                Me.uv4Field = value
            End Set
        End Property

        Public Property uv5() As Single
            Get
                Return Me.uv5Field
            End Get
            Set(ByVal value As Single)
                Me.uv5Field = value
            End Set
        End Property

        Public Property uv6() As Single
            Get
                Return Me.uv6Field
            End Get
            Set(ByVal value As Single)
                Me.uv6Field = value
            End Set
        End Property

        Public Property uv7() As Single
            Get
                Return Me.uv7Field
            End Get
            Set(ByVal value As Single)
                Me.uv7Field = value
            End Set
        End Property

        Public Property uv8() As Single
            Get
                Return Me.uv8Field
            End Get
            Set(ByVal value As Single)
                Me.uv8Field = value
            End Set
        End Property

        ''' <summary>
        ''' uv9 is read independently of uv1 to uv8, so any of the nine may be missing and read 0
        ''' while the others carry values.
        ''' </summary>
        Public Property uv9() As Single
            Get
                Return Me.uv9Field
            End Get
            Set(ByVal value As Single)
                Me.uv9Field = value
            End Set
        End Property

        Public Property ngp() As Integer
            Get
                Return Me.ngpField
            End Get
            Set(ByVal value As Integer)
                Me.ngpField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array. ReDim Preserve on a variable holding it creates a
        ''' new, larger array, which this property does not see until it is assigned back through
        ''' the setter.
        ''' </summary>
        Public Property grp() As grpinfo()
            Get
                Return Me.grpField
            End Get
            Set(ByVal value As grpinfo())
                Me.grpField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root of the account tree. Community.org holds orginfo items, orginfo.grp holds grpinfo
    ''' items, and grpinfo.usr and grpinfo.ven hold usrinfo and veninfo items. Every level carries
    ''' its own count, nog, ngp, nur or nvn, which is not derived from the array beside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class Community

        Private exmField As String

        ''' <summary>
        ''' hub, cmy, web and nav are plain Strings read independently, and any of them may be
        ''' Nothing.
        ''' </summary>
        Private hubField As String

        Private cmyField As String

        Private pwdField As String

        Private sysField As String

        Private webField As String

        Private navField As String

        ''' <summary>
        ''' nog is an Integer that is always written, even when 0, and a reply without it reads 0.
        ''' </summary>
        Private nogField As Integer

        ''' <summary>
        ''' Each level's array can be Nothing independently. Walking the tree means checking org,
        ''' then grp, then usr or ven before reading them.
        ''' </summary>
        Private orgField() As orginfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property hub() As String
            Get
                Return Me.hubField
            End Get
            Set(ByVal value As String)
                Me.hubField = value
            End Set
        End Property

        Public Property cmy() As String
            Get
                Return Me.cmyField
            End Get
            Set(ByVal value As String)
                Me.cmyField = value
            End Set
        End Property

        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set(ByVal value As String)
                Me.pwdField = value
            End Set
        End Property

        Public Property sys() As String
            Get
                Return Me.sysField
            End Get
            Set(ByVal value As String)
                Me.sysField = value
            End Set
        End Property

        Public Property web() As String
            Get
                Return Me.webField
            End Get
            Set(ByVal value As String)
                Me.webField = value
            End Set
        End Property

        Public Property nav() As String
            Get
                Return Me.navField
            End Get
            Set(ByVal value As String)
                Me.navField = value
            End Set
        End Property

        ''' <summary>
        ''' Worked example: with nog 2 and three org items, a loop from 0 to nog - 1 visits only the
        ''' first two organizations, while For Each over org visits all three.
        ''' </summary>
        Public Property nog() As Integer
            Get
                Return Me.nogField
            End Get
            Set(ByVal value As Integer)
                Me.nogField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter keeps the caller's array reference without copying it. Every array property
        ''' in these classes behaves the same way.
        ''' </summary>
        Public Property org() As orginfo()
            Get
                ' Because the getter returns the live array, changes made while walking the tree,
                ' such as replacing an org item, are seen by every other holder of this Community.
                Return Me.orgField
            End Get
            Set(ByVal value As orginfo())
                Me.orgField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the same venue fields as veninfo, without org, grp, pcc and ppn. It is a separate
    ''' type, so a veninfo cannot be passed where a venClassInfo is expected; values have to be
    ''' copied member by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class venClassInfo

        ''' <summary>
        ''' ven here is one String per item, while vensClass.ven is the array holding these items.
        ''' The same element name thus marks a text value inside an item and the list around it.
        ''' </summary>
        Private venField As String

        Private lidField As Long

        Private typField As String

        ''' <summary>
        ''' bal is a Double here as on veninfo, so a copy carries exactly the same value.
        ''' </summary>
        Private balField As Double

        Private cidField As Long

        Private accField As String

        Private pinField As String

        Private jobField As String

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' flg is an Integer as on veninfo, so copying it needs no conversion.
        ''' </summary>
        Private flgField As Integer

        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set(ByVal value As String)
                Me.venField = value
            End Set
        End Property

        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set(ByVal value As Long)
                Me.lidField = value
            End Set
        End Property

        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set(ByVal value As String)
                Me.typField = value
            End Set
        End Property

        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set(ByVal value As Double)
                Me.balField = value
            End Set
        End Property

        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set(ByVal value As Long)
                Me.cidField = value
            End Set
        End Property

        Public Property acc() As String
            Get
                Return Me.accField
            End Get
            Set(ByVal value As String)
                Me.accField = value
            End Set
        End Property

        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set(ByVal value As String)
                Me.pinField = value
            End Set
        End Property

        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set(ByVal value As String)
                Me.jobField = value
            End Set
        End Property

        Public Property tx1() As String
            Get
                Return Me.tx1Field
            End Get
            Set(ByVal value As String)
                Me.tx1Field = value
            End Set
        End Property

        Public Property tx2() As String
            Get
                Return Me.tx2Field
            End Get
            Set(ByVal value As String)
                Me.tx2Field = value
            End Set
        End Property

        ''' <summary>
        ''' The accessor stores any Integer as given, negatives included.
        ''' </summary>
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set(ByVal value As Integer)
                Me.flgField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a venue list. nvn is a separate count that nothing here ties to ven.Length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class vensClass

        Private exmField As String

        ''' <summary>
        ''' nvn is an Integer here as on grpinfo. It is read on its own and not derived from ven.
        ''' </summary>
        Private nvnField As Integer

        ''' <summary>
        ''' ven is Nothing when the element is absent. Each item is written as a venClassInfo
        ''' element.
        ''' </summary>
        Private venField() As venClassInfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        Public Property nvn() As Integer
            Get
                Return Me.nvnField
            End Get
            Set(ByVal value As Integer)
                Me.nvnField = value
            End Set
        End Property

        ''' <summary>
        ''' Items are matched by the element name venClassInfo. Renaming that class would rename the
        ''' item element, and items under the old name would then be skipped on read.
        ''' </summary>
        Public Property ven() As venClassInfo()
            Get
                ' The getter returns the stored array, so a caller that sorts or edits it changes
                ' this list in place.
                Return Me.venField
            End Get
            Set(ByVal value As venClassInfo())
                Me.venField = value
            End Set
        End Property
    End Class

End Namespace
