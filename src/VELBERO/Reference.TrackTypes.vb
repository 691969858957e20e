' Holds the data classes that carry XML exchanged with a web service, and the event-argument
' classes that deliver results of asynchronous calls to it. The data classes nest. Races holds
' raceinfo entries, each raceinfo holds runnersinfo entries, and each runnersinfo holds
' runsExtended entries. Tracks holds tracksinfo entries, which hold poolinfo entries, and
' poolTotals holds pTotals entries. Each data class is only private fields behind public
' read/write properties, so XmlSerializer maps each property to an XML element of the same name in
' the namespace given by the class's XmlTypeAttribute. Each CompletedEventArgs class keeps the raw
' result array of a finished call and casts its first element to a typed result when Result is
' read.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO

    ''' <summary>
    ''' Innermost entry of a race's entry list, reached through raceinfo.ent. It holds mostly String
    ''' values, two Integer values and a nested array of runsExtended. XmlSerializer needs the
    ''' public parameterless constructor that Visual Basic supplies here, because no constructor is
    ''' declared. It also needs a public getter and setter on each property, so removing a setter
    ''' drops that element from serialization without any compile error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class runnersinfo

        ''' <summary>
        ''' exm is declared first in most of these classes. Because XmlSerializer writes elements in
        ''' member order, it comes out as the first child element wherever it is declared first.
        ''' </summary>
        Private exmField As String

        Private pstField As String

        ''' <summary>
        ''' Unlike the String fields around it, stl is a value type: when its element is absent from
        ''' incoming XML it stays 0, and on output it is always written, even when it was never set.
        ''' </summary>
        Private stlField As Integer

        ''' <summary>
        ''' The String fields start as Nothing, and XmlSerializer leaves out the element for any
        ''' String property that is Nothing. An empty string, by contrast, is written as an empty
        ''' element, so Nothing and "" round-trip differently.
        ''' </summary>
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

        Private pyeField As String

        ''' <summary>
        ''' nex is an Integer kept separately from the run array below. Nothing in this class keeps
        ''' the two in step, so code reading one can't infer the other.
        ''' </summary>
        Private nexField As Integer

        ''' <summary>
        ''' The run array stays Nothing until a value is assigned or XML supplies it. Callers that
        ''' loop over it must allow for Nothing as well as for an empty array.
        ''' </summary>
        Private runField() As runsExtended

        ''' <summary>
        ''' Renaming any property changes the XML element name XmlSerializer expects, because no
        ''' XmlElementAttribute pins the name. Existing messages would then stop filling that
        ''' property and leave it at its default.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        ''' <summary>
        ''' Each String property hands back the stored reference as is: no trimming, defaulting or
        ''' validation happens on get or set.
        ''' </summary>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter takes any Integer, negative values included. Any range the service applies is
        ''' not enforced here.
        ''' </summary>
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property

        ''' <summary>
        ''' Properties in this class follow the same order as their backing fields, which keeps the
        ''' serialized element order predictable for anyone comparing against captured XML.
        ''' </summary>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property

        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set
                Me.jkyField = value
            End Set
        End Property

        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set
                Me.slkField = value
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
        ''' mln is a String like its neighbours. A value that looks numeric is kept as text and is
        ''' not converted here.
        ''' </summary>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property

        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set
                Me.kenField = value
            End Set
        End Property

        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property

        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property

        ''' <summary>
        ''' btm, hgd, lgd and col are plain String values; any encoding inside them is left to the
        ''' code that reads them.
        ''' </summary>
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set
                Me.btmField = value
            End Set
        End Property

        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set
                Me.hgdField = value
            End Set
        End Property

        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set
                Me.lgdField = value
            End Set
        End Property

        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set
                Me.colField = value
            End Set
        End Property

        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set
                Me.genField = value
            End Set
        End Property

        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set
                Me.wlpField = value
            End Set
        End Property

        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set
                Me.sirField = value
            End Set
        End Property

        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set
                Me.damField = value
            End Set
        End Property

        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set
                Me.ownField = value
            End Set
        End Property

        ''' <summary>
        ''' pps and pp1 to pp3 are independent String properties. Setting one does not clear or
        ''' change the others.
        ''' </summary>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set
                Me.ppsField = value
            End Set
        End Property

        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set
                Me.pp1Field = value
            End Set
        End Property

        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set
                Me.pp2Field = value
            End Set
        End Property

        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set
                Me.pp3Field = value
            End Set
        End Property

        ''' <summary>
        ''' gds and gd1 to gd3 follow the same pattern as pps and pp1 to pp3, each stored and
        ''' serialized on its own.
        ''' </summary>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set
                Me.gdsField = value
            End Set
        End Property

        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set
                Me.gd1Field = value
            End Set
        End Property

        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set
                Me.gd2Field = value
            End Set
        End Property

        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set
                Me.gd3Field = value
            End Set
        End Property

        ''' <summary>
        ''' ctk and cyr to cye form one group of String values; ptk and pyr to pye below form a
        ''' second group with matching suffixes. Each value is stored separately.
        ''' </summary>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set
                Me.ctkField = value
            End Set
        End Property

        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set
                Me.cyrField = value
            End Set
        End Property

        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set
                Me.cywField = value
            End Set
        End Property

        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set
                Me.cypField = value
            End Set
        End Property

        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set
                Me.cysField = value
            End Set
        End Property

        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set
                Me.cyeField = value
            End Set
        End Property

        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set
                Me.ptkField = value
            End Set
        End Property

        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set
                Me.pyrField = value
            End Set
        End Property

        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set
                Me.pywField = value
            End Set
        End Property

        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set
                Me.pypField = value
            End Set
        End Property

        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set
                Me.pysField = value
            End Set
        End Property

        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set
                Me.pyeField = value
            End Set
        End Property

        ''' <summary>
        ''' As an Integer, nex is written as plain digits, for example 3 becomes
        ''' &lt;nex&gt;3&lt;/nex&gt;, and a non-numeric value in incoming XML makes deserialization
        ''' throw rather than leaving 0.
        ''' </summary>
        Public Property nex() As Integer
            Get
                Return Me.nexField
            End Get
            Set
                Me.nexField = value
            End Set
        End Property

        ''' <summary>
        ''' With no XmlArrayItemAttribute, XmlSerializer wraps the array in a &lt;run&gt; element
        ''' and names each child after the element type, so two entries appear as
        ''' &lt;run&gt;&lt;runsExtended/&gt;&lt;runsExtended/&gt;&lt;/run&gt;. The getter returns
        ''' the live array, so changes made through it affect this object directly.
        ''' </summary>
        Public Property run() As runsExtended()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One race within Races.rac. It carries String and Integer scalar values plus the ent array of
    ''' runnersinfo, so one raceinfo roots a whole race subtree when it is serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class raceinfo

        ''' <summary>
        ''' As in runnersinfo, exm is the first declared field and therefore the first element
        ''' written.
        ''' </summary>
        Private exmField As String

        Private tidField As String

        Private trkField As String

        Private ridField As String

        Private datField As String

        Private sigField As String

        ''' <summary>
        ''' rac is an Integer here, while poolinfo.rac and poolTotals.rac are Strings. Code copying
        ''' between them must convert, for example the Integer 7 to the text "7".
        ''' </summary>
        Private racField As Integer

        Private grdField As String

        Private dstField As String

        Private ptmField As String

        ''' <summary>
        ''' mxr is an Integer and defaults to 0 when the element is missing, so a real 0 and an
        ''' absent value look the same after reading.
        ''' </summary>
        Private mxrField As Integer

        ''' <summary>
        ''' In this class run is a plain String. It shares its name, but not its type, with
        ''' runnersinfo.run, which is an array of runsExtended.
        ''' </summary>
        Private runField As String

        Private scrField As String

        Private znhField As String

        Private znaField As String

        Private znbField As String

        Private znfField As String

        Private se1Field As String

        Private plsField As String

        Private pllField As String

        Private pmuField As String

        Private pmbField As String

        Private lgsField As String

        ''' <summary>
        ''' ptd is a String here, while tracksinfo.ptd is an array of poolinfo. The same element
        ''' name carries different shapes depending on the enclosing type.
        ''' </summary>
        Private ptdField As String

        ''' <summary>
        ''' rof and res are Integer values. Like every value-type field here, they read as 0 when
        ''' their elements are absent.
        ''' </summary>
        Private rofField As Integer

        Private resField As Integer

        Private oddField As String

        ''' <summary>
        ''' nrn is an Integer that is separate from the ent array. It is not recomputed when ent
        ''' changes, so the two can disagree.
        ''' </summary>
        Private nrnField As Integer

        ''' <summary>
        ''' Holds the race's runnersinfo entries. When it is Nothing, XmlSerializer writes no
        ''' &lt;ent&gt; element at all; an empty array yields an empty &lt;ent/&gt;.
        ''' </summary>
        Private entField() As runnersinfo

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

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property

        Public Property rid() As String
            Get
                Return Me.ridField
            End Get
            Set
                Me.ridField = value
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

        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning rac accepts any Integer. The same 0 default applies when it is absent on
        ''' input.
        ''' </summary>
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property grd() As String
            Get
                Return Me.grdField
            End Get
            Set
                Me.grdField = value
            End Set
        End Property

        Public Property dst() As String
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property

        Public Property ptm() As String
            Get
                Return Me.ptmField
            End Get
            Set
                Me.ptmField = value
            End Set
        End Property

        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
            End Set
        End Property

        ''' <summary>
        ''' run is stored as text; any list or count encoded in it is left to the caller to parse.
        ''' </summary>
        Public Property run() As String
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property

        Public Property scr() As String
            Get
                Return Me.scrField
            End Get
            Set
                Me.scrField = value
            End Set
        End Property

        Public Property znh() As String
            Get
                Return Me.znhField
            End Get
            Set
                Me.znhField = value
            End Set
        End Property

        Public Property zna() As String
            Get
                Return Me.znaField
            End Get
            Set
                Me.znaField = value
            End Set
        End Property

        Public Property znb() As String
            Get
                Return Me.znbField
            End Get
            Set
                Me.znbField = value
            End Set
        End Property

        Public Property znf() As String
            Get
                Return Me.znfField
            End Get
            Set
                Me.znfField = value
            End Set
        End Property

        Public Property se1() As String
            Get
                Return Me.se1Field
            End Get
            Set
                Me.se1Field = value
            End Set
        End Property

        Public Property pls() As String
            Get
                Return Me.plsField
            End Get
            Set
                Me.plsField = value
            End Set
        End Property

        Public Property pll() As String
            Get
                Return Me.pllField
            End Get
            Set
                Me.pllField = value
            End Set
        End Property

        Public Property pmu() As String
            Get
                Return Me.pmuField
            End Get
            Set
                Me.pmuField = value
            End Set
        End Property

        Public Property pmb() As String
            Get
                Return Me.pmbField
            End Get
            Set
                Me.pmbField = value
            End Set
        End Property

        Public Property lgs() As String
            Get
                Return Me.lgsField
            End Get
            Set
                Me.lgsField = value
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

        ''' <summary>
        ''' rof and res are exposed as Integer, so they serialize as whole numbers such as
        ''' &lt;res&gt;2&lt;/res&gt;; fractional input fails to deserialize.
        ''' </summary>
        Public Property rof() As Integer
            Get
                Return Me.rofField
            End Get
            Set
                Me.rofField = value
            End Set
        End Property

        Public Property res() As Integer
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property

        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
            End Set
        End Property

        Public Property nrn() As Integer
            Get
                Return Me.nrnField
            End Get
            Set
                Me.nrnField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is written as &lt;runnersinfo&gt; inside &lt;ent&gt;, following the type-name
        ''' rule described for runnersinfo.run. Replacing the array swaps the whole entry list at
        ''' once.
        ''' </summary>
        Public Property ent() As runnersinfo()
            Get
                Return Me.entField
            End Get
            Set
                Me.entField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Top-level container for a set of races. It pairs exm and an Integer nrs with the rac array
    ''' of raceinfo, which is the root of the Races → raceinfo → runnersinfo → runsExtended tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Races

        Private exmField As String

        ''' <summary>
        ''' nrs and rac are set independently, and this class does not tie nrs to rac.Length.
        ''' </summary>
        Private nrsField As Integer

        ''' <summary>
        ''' rac stays Nothing until assigned or read from XML; iterating it without a Nothing check
        ''' throws NullReferenceException.
        ''' </summary>
        Private racField() As raceinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as &lt;rac&gt; wrapping one &lt;raceinfo&gt; child per entry; a Nothing array
        ''' omits &lt;rac&gt; entirely.
        ''' </summary>
        Public Property rac() As raceinfo()
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Smallest data class here: two String values, rac and txt, carried inside tracksinfo.ptd.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class poolinfo

        Private racField As String

        Private txtField As String

        ''' <summary>
        ''' rac is a String in this class; it holds text, not the Integer used by raceinfo.rac.
        ''' </summary>
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        ''' <summary>
        ''' txt is stored and serialized verbatim; XmlSerializer escapes characters such as &lt; and
        ''' &amp; when writing.
        ''' </summary>
        Public Property txt() As String
            Get
                Return Me.txtField
            End Get
            Set
                Me.txtField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of Tracks.trk, mixing Integer and String values with a nested poolinfo array. tid,
    ''' trk, dat and sig match names in raceinfo and poolTotals, and nrs matches a name in Races,
    ''' though each class stores its own copy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class tracksinfo

        ''' <summary>
        ''' tdx and lnk are Integer values that both default to 0; a missing element and an explicit
        ''' 0 are indistinguishable after reading.
        ''' </summary>
        Private tdxField As Integer

        Private lnkField As Integer

        Private tidField As String

        Private tcdField As String

        Private datField As String

        Private sigField As String

        Private trkField As String

        Private natField As String

        Private sptField As String

        ''' <summary>
        ''' nrs is an Integer here as in Races. No code ties it to a count of anything in this
        ''' class.
        ''' </summary>
        Private nrsField As Integer

        Private rcsField As String

        Private rceField As String

        Private crcField As String

        ''' <summary>
        ''' res is a String here, unlike raceinfo.res, which is an Integer.
        ''' </summary>
        Private resField As String

        Private mtpField As String

        ''' <summary>
        ''' stp and dun are Integer values; as value types they are always written, even when never
        ''' set.
        ''' </summary>
        Private stpField As Integer

        Private dunField As Integer

        Private oddField As String

        Private stsField As String

        ''' <summary>
        ''' ptd holds poolinfo entries and serializes as
        ''' &lt;ptd&gt;&lt;poolinfo&gt;…&lt;/poolinfo&gt;&lt;/ptd&gt;.
        ''' </summary>
        Private ptdField() As poolinfo

        ''' <summary>
        ''' The property order here mirrors the field order and fixes the element order on output.
        ''' </summary>
        Public Property tdx() As Integer
            Get
                Return Me.tdxField
            End Get
            Set
                Me.tdxField = value
            End Set
        End Property

        Public Property lnk() As Integer
            Get
                Return Me.lnkField
            End Get
            Set
                Me.lnkField = value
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

        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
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

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property

        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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

        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property

        Public Property rcs() As String
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property

        Public Property rce() As String
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property

        Public Property crc() As String
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property

        Public Property res() As String
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property

        Public Property mtp() As String
            Get
                Return Me.mtpField
            End Get
            Set
                Me.mtpField = value
            End Set
        End Property

        Public Property stp() As Integer
            Get
                Return Me.stpField
            End Get
            Set
                Me.stpField = value
            End Set
        End Property

        Public Property dun() As Integer
            Get
                Return Me.dunField
            End Get
            Set
                Me.dunField = value
            End Set
        End Property

        Public Property odd() As String
            Get
                Return Me.oddField
            End Get
            Set
                Me.oddField = value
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

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy; callers that edit elements
        ''' change this tracksinfo.
        ''' </summary>
        Public Property ptd() As poolinfo()
            Get
                Return Me.ptdField
            End Get
            Set
                Me.ptdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Top-level result of a track listing, holding account-related Strings, an exc flag, an
    ''' Integer nts and the trk array of tracksinfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Tracks

        Private exmField As String

        ''' <summary>
        ''' bal is a String in this class, while Terminal.bal is a Double. Moving a value between
        ''' them needs an explicit parse or format.
        ''' </summary>
        Private balField As String

        Private jobField As String

        Private tx1Field As String

        Private tx2Field As String

        ''' <summary>
        ''' exc is a Boolean here but a String in Terminal. XmlSerializer writes it as "true" or
        ''' "false" and accepts "1" or "0" on input; it defaults to False when absent.
        ''' </summary>
        Private excField As Boolean

        ''' <summary>
        ''' nts is an Integer kept apart from trk, so its value is not derived from trk.Length.
        ''' </summary>
        Private ntsField As Integer

        ''' <summary>
        ''' trk holds tracksinfo entries; the same name is a String in raceinfo, tracksinfo and
        ''' poolTotals.
        ''' </summary>
        Private trkField() As tracksinfo

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property bal() As String
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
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

        ''' <summary>
        ''' Reading exc from XML with any text other than true, false, 1 or 0 makes deserialization
        ''' throw.
        ''' </summary>
        Public Property exc() As Boolean
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
            End Set
        End Property

        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as &lt;trk&gt; containing one &lt;tracksinfo&gt; per entry. Assigning Nothing
        ''' removes the element from output.
        ''' </summary>
        Public Property trk() As tracksinfo()
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Largest flat class here: mostly String values, plus Long, Double, Integer and a Single
    ''' array, with no nested class types. It is the result type of both the
    ''' GetTerminalAccountStatus and GetTerminalLid completions below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class Terminal

        Private exmField As String

        ''' <summary>
        ''' tlr is an Integer; it defaults to 0 when absent from the XML.
        ''' </summary>
        Private tlrField As Integer

        ''' <summary>
        ''' idx, lid and cid are Long rather than Integer, so they carry 64-bit values. They
        ''' serialize as whole numbers and default to 0.
        ''' </summary>
        Private idxField As Long

        Private datField As String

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

        ''' <summary>
        ''' exc is a String in this class but a Boolean in Tracks, so XML valid for one may fail for
        ''' the other.
        ''' </summary>
        Private excField As String

        ''' <summary>
        ''' exr and the ex-prefixed Double fields that follow are written by XmlSerializer with
        ''' invariant culture, for example 2.5 as &lt;exr&gt;2.5&lt;/exr&gt; whatever the machine's
        ''' locale.
        ''' </summary>
        Private exrField As Double

        Private extField As String

        Private exoField As Double

        Private exyField As Double

        Private exzField As Double

        Private exxField As Double

        Private exwField As Double

        Private exvField As Double

        Private exuField As Double

        ''' <summary>
        ''' sxx is a Double like the ex-prefixed group above it and defaults to 0 when absent.
        ''' </summary>
        Private sxxField As Double

        ''' <summary>
        ''' uv is the only Single array in these classes; it stays Nothing unless assigned or read.
        ''' </summary>
        Private uvField() As Single

        Private lidField As Long

        Private orgField As String

        Private grpField As String

        Private venField As String

        Private typField As String

        ''' <summary>
        ''' bal is a Double here, so it is parsed as a number on input, unlike the String bal in
        ''' Tracks.
        ''' </summary>
        Private balField As Double

        Private cidField As Long

        Private accField As String

        Private pinField As String

        Private jobField As String

        Private tx1Field As String

        Private tx2Field As String

        Private kalField As String

        ''' <summary>
        ''' flg is an Integer that defaults to 0 when absent. This class reads no individual bits
        ''' from it.
        ''' </summary>
        Private flgField As Integer

        Private lgoField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        ''' <summary>
        ''' All properties are plain pass-throughs, so a Terminal can be filled field by field
        ''' before serialization with no ordering constraint between setters.
        ''' </summary>
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property

        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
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

        ''' <summary>
        ''' Double properties accept NaN and infinities. XmlSerializer writes these as NaN, INF and
        ''' -INF.
        ''' </summary>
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
        ''' With no item attribute, each element is named after the XSD type, so uv = {1.5, 2}
        ''' serializes as
        ''' &lt;uv&gt;&lt;float&gt;1.5&lt;/float&gt;&lt;float&gt;2&lt;/float&gt;&lt;/uv&gt;.
        ''' </summary>
        Public Property uv() As Single()
            Get
                Return Me.uvField
            End Get
            Set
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

        ''' <summary>
        ''' Because bal is a Double, amounts are binary floating point; 0.1 + 0.2 does not equal 0.3
        ''' exactly when summed.
        ''' </summary>
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property

        ''' <summary>
        ''' cid shares the Long type with idx and lid, and each has its own backing field.
        ''' </summary>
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

        ''' <summary>
        ''' flg serializes as a decimal number such as &lt;flg&gt;5&lt;/flg&gt;.
        ''' </summary>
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
    ''' One line in poolTotals.ptls: two String values and two Decimal amounts, tot and net.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class pTotals

        Private tpsField As String

        Private finField As String

        ''' <summary>
        ''' tot and net are Decimal, so values such as 0.1 are stored exactly, unlike the Double
        ''' amounts in Terminal. They are written as xs:decimal text and default to 0.
        ''' </summary>
        Private totField As Decimal

        Private netField As Decimal

        Public Property tps() As String
            Get
                Return Me.tpsField
            End Get
            Set
                Me.tpsField = value
            End Set
        End Property

        Public Property fin() As String
            Get
                Return Me.finField
            End Get
            Set
                Me.finField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class relates tot to net; both are stored as given.
        ''' </summary>
        Public Property tot() As Decimal
            Get
                Return Me.totField
            End Get
            Set
                Me.totField = value
            End Set
        End Property

        Public Property net() As Decimal
            Get
                Return Me.netField
            End Get
            Set
                Me.netField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Container of pool totals keyed by String values tid, trk, dat and rac, with an Integer npl
    ''' and the ptls array of pTotals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class poolTotals

        Private exmField As String

        Private tidField As String

        Private trkField As String

        Private datField As String

        ''' <summary>
        ''' rac is a String here, so text such as "7" is carried as is rather than as the Integer
        ''' that raceinfo.rac holds.
        ''' </summary>
        Private racField As String

        ''' <summary>
        ''' npl is set independently of ptls and is not recomputed from it.
        ''' </summary>
        Private nplField As Integer

        ''' <summary>
        ''' ptls serializes as &lt;ptls&gt; containing one &lt;pTotals&gt; child per entry.
        ''' </summary>
        Private ptlsField() As pTotals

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

        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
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

        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property

        Public Property npl() As Integer
            Get
                Return Me.nplField
            End Get
            Set
                Me.nplField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array reference; assigning a new array replaces every
        ''' pTotals entry at once.
        ''' </summary>
        Public Property ptls() As pTotals()
            Get
                Return Me.ptlsField
            End Get
            Set
                Me.ptlsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type of the RegisterStatus completion below. It mixes String values with a Date and a
    ''' Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class accountReg

        Private exmField As String

        Private fnmField As String

        Private lnmField As String

        Private emlField As String

        ''' <summary>
        ''' dob is a Date, which XmlSerializer writes as xs:dateTime text. When the element is
        ''' absent it keeps Date.MinValue, not Nothing.
        ''' </summary>
        Private dobField As Date

        Private accField As String

        Private pinField As String

        ''' <summary>
        ''' vrf defaults to False, so an absent element reads the same as an explicit false.
        ''' </summary>
        Private vrfField As Boolean

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property fnm() As String
            Get
                Return Me.fnmField
            End Get
            Set
                Me.fnmField = value
            End Set
        End Property

        Public Property lnm() As String
            Get
                Return Me.lnmField
            End Get
            Set
                Me.lnmField = value
            End Set
        End Property

        Public Property eml() As String
            Get
                Return Me.emlField
            End Get
            Set
                Me.emlField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning any Date is accepted; no range is checked here.
        ''' </summary>
        Public Property dob() As Date
            Get
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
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

        Public Property vrf() As Boolean
            Get
                Return Me.vrfField
            End Get
            Set
                Me.vrfField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type of the RegisterNew completion below: exm plus three String values with no
    ''' further structure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
    Public Class GIDXsession

        Private exmField As String

        Private mciField As String

        Private msiField As String

        Private scpField As String

        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property

        Public Property mci() As String
            Get
                Return Me.mciField
            End Get
            Set
                Me.mciField = value
            End Set
        End Property

        Public Property msi() As String
            Get
                Return Me.msiField
            End Get
            Set
                Me.msiField = value
            End Set
        End Property

        Public Property scp() As String
            Get
                Return Me.scpField
            End Get
            Set
                Me.scpField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an asynchronous populateUTDxmlFiles call to the event handler
    ''' declared after it. The base class holds the exception, cancelled flag and user state; this
    ''' class adds only the raw result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class populateUTDxmlFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' results is the untyped array that the asynchronous call produced. Only element 0 is
        ''' read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend limits construction to this assembly. Exception, cancellation and user state go
        ''' to AsyncCompletedEventArgs, which is what lets Error, Cancelled and UserState report
        ''' them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result is read-only and typed as a String array, so handlers need no cast of their own.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                ' If the call failed, this throws TargetInvocationException wrapping Error, and if
                ' it was cancelled it throws InvalidOperationException. Result therefore never
                ' hands back data from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary()
                ' CType on the stored Object throws InvalidCastException if element 0 is not a
                ' String array. Nothing passes through as Nothing.
                Return CType(Me.results(0), String())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub populateUTDxmlFilesCompletedEventHandler(ByVal sender As Object, ByVal e As populateUTDxmlFilesCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments for GetBalance. They follow the same pattern as above, typed to
    ''' accountStatus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the call's raw return values as passed to the constructor; the array itself is not
        ''' copied here.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result first checks for an error or cancellation, then casts element 0 to
        ''' accountStatus.
        ''' </summary>
        Public ReadOnly Property Result() As accountStatus
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), accountStatus)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As GetBalanceCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments for RegisterNew, whose typed Result is a GIDXsession.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class RegisterNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' A failed call surfaces here as TargetInvocationException when Result is read, not when
        ''' the event is raised, so handlers should check Error before touching Result.
        ''' </summary>
        Public ReadOnly Property Result() As GIDXsession
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), GIDXsession)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub RegisterNewCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterNewCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments for RegisterStatus, exposing an accountReg through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class RegisterStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The cast happens on each read; reading Result twice returns the same stored object both
        ''' times.
        ''' </summary>
        Public ReadOnly Property Result() As accountReg
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), accountReg)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub RegisterStatusCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterStatusCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments for CashierSession; unlike the others, the typed Result is a single
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CashierSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' When element 0 is Nothing, Result returns Nothing without error, so callers must handle
        ''' a null String as well as an empty one.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub CashierSessionCompletedEventHandler(ByVal sender As Object, ByVal e As CashierSessionCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments for GetPoolTotals, typed to the poolTotals container.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetPoolTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the deserialized poolTotals whose ptls array holds the individual pTotals lines.
        ''' </summary>
        Public ReadOnly Property Result() As poolTotals
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), poolTotals)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for GetTerminalAccountStatus; its Result is a Terminal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetTerminalAccountStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result on a cancelled call throws InvalidOperationException rather than
        ''' returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Terminal
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Terminal)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for GetTerminalLid. Its result type is Terminal, the same as
    ''' GetTerminalAccountStatus, though each has its own class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetTerminalLidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Cast and error checks match GetTerminalAccountStatusCompletedEventArgs.Result exactly.
        ''' </summary>
        Public ReadOnly Property Result() As Terminal
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Terminal)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for GetTracks; its Result is the Tracks container holding tracksinfo
    ''' entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The returned Tracks is the object held in results(0). The getter makes no copy.
        ''' </summary>
        Public ReadOnly Property Result() As Tracks
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Tracks)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for GetRaces, delivering the Races tree of raceinfo, runnersinfo and
    ''' runsExtended entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetRacesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result returns the Races object after the error and cancellation checks. A result of the
        ''' wrong type fails here with InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Races
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Races)
            End Get
        End Property
    End Class
End Namespace
