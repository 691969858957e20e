' Declares XML-serializable data classes that form nested record trees: EventInfo holds an array
' of EventRaceInfo, each EventRaceInfo holds an array of EventRunnerinfo, and each EventRunnerinfo
' holds an array of EventLineinfo. dbTracks, Banner and FilePath each pair a few header values
' with one array of child records, and EventReserveLineInfo stands alone. Every class is a set of
' public read/write properties over private fields, with no constructors, validation or logic, so
' data moves only when a caller or XmlSerializer sets and reads the properties. XML element names
' come from the property names, and every type shares one XML namespace, so renaming a property or
' type changes the XML the classes read and write. Nothing here keeps count fields in step with
' array lengths, and Option Strict Off lets code in this file convert implicitly between the
' Integer and String versions of like-named properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    ''' <summary>
    ''' SerializableAttribute lets runtime formatters copy the private fields. DebuggerStepThrough
    ''' makes the debugger step over the one-line accessors. DesignerCategory("code") keeps Visual
    ''' Studio from opening the class in a designer. XmlType puts the type in the shared XML
    ''' namespace. Incoming XML must use that namespace, or XmlSerializer treats the elements as
    ''' unknown and the properties keep their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class Banner
        
        ''' <summary>
        ''' A String field starts as Nothing. XmlSerializer writes no element for a property whose
        ''' value is Nothing, so an unset exm produces no exm element rather than an empty one.
        ''' Reading XML that lacks the element leaves the property Nothing.
        ''' </summary>
        Private exmField As String
        
        Private datField As String
        
        ''' <summary>
        ''' Integer fields start at 0 and, unlike the strings, are written even when never set, so a
        ''' fresh Banner serializes nts as 0. Nothing in this class ties nts to the length of trk,
        ''' and setting one leaves the other unchanged.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' By XmlSerializer default, the array serializes as a trk element whose children are named
        ''' after the item type. A Nothing array writes no trk element, while an empty array writes
        ''' an empty trk element and reads back as a zero-length array.
        ''' </summary>
        Private trkField() As BannerTrk
        
        ''' <summary>
        ''' XmlSerializer maps this public property, not the private field behind it, so the XML
        ''' element is named exm, and renaming the property renames the element.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                ' Set has no parameter list, so Visual Basic supplies the implicit value parameter
                ' of the property's type. No check runs, so Nothing or an empty string is stored
                ' exactly as given.
                Me.exmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dat is kept as raw text that nothing here parses or checks. Comparing two dat values
        ''' therefore compares strings character by character, for example "9" sorts after "10"
        ''' because '9' is greater than '1'.
        ''' </summary>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When deserializing, the text of an nts element is parsed as an integer, so "12" reads as
        ''' 12, while "12.0" or an empty element makes Deserialize throw InvalidOperationException.
        ''' </summary>
        Public Property nts() As Integer
            Get
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get returns the stored array itself, not a copy, so changing an element through the
        ''' returned reference changes this Banner. Any holder of the reference sees later changes
        ''' made through the property.
        ''' </summary>
        Public Property trk() As BannerTrk()
            Get
                Return Me.trkField
            End Get
            Set
                ' Set keeps the caller's array reference, so the caller and this object share it.
                ' Growing the list means building a new array, since ReDim Preserve on the
                ' returned value produces a copy that must be assigned back.
                Me.trkField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds every scalar property that EventInfo has, but not exm, tid or the rac array, and it
    ''' declares them in a different order: tcd, dat, sig, nat, trk and spt here, against tcd, trk,
    ''' nat, dat, sig and spt in EventInfo. Like-named values must be copied property by property,
    ''' because the two types are unrelated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class dbtracksinfo
        
        Private tcdField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private natField As String
        
        ''' <summary>
        ''' trk is a String in this record, while the trk of the enclosing dbTracks is an array of
        ''' these records, so the same element name appears at two depths with different content.
        ''' </summary>
        Private trkField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs, rcs and rce are independent Integers that default to 0. No code here relates them
        ''' to each other or to any array, so a reader cannot tell an unset value from a real 0.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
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
        
        Public Property nat() As String
            Get
                Return Me.natField
            End Get
            Set
                Me.natField = value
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
        
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns a copy of the Integer, so incrementing the result does not change the
        ''' record. The property must be assigned back, as in x.nrs = x.nrs + 1.
        ''' </summary>
        Public Property nrs() As Integer
            Get
                Return Me.nrsField
            End Get
            Set
                Me.nrsField = value
            End Set
        End Property
        
        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property
        
        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an array of dbtracksinfo in the same shape Banner uses for its array: exm and nts as
    ''' header values and trk as the list. Apart from the item type, the only difference is the
    ''' extra dat property on Banner.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class dbTracks
        
        Private exmField As String
        
        ''' <summary>
        ''' nts defaults to 0 and serializes even when unset. It is not updated when trk is
        ''' replaced, so a caller filling trk with five records must also set nts itself if
        ''' consumers read it.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' Each element can be Nothing. XmlSerializer writes a null array entry as an element with
        ''' xsi:nil, so code looping over trk after deserializing must still check entries for
        ''' Nothing.
        ''' </summary>
        Private trkField() As dbtracksinfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        ''' Here trk is an array, but inside each dbtracksinfo trk is text, so in the XML a trk
        ''' element contains dbtracksinfo elements that each hold their own trk text child. Code
        ''' that walks the document by element name must go by depth to tell the two apart.
        ''' </summary>
        Public Property trk() As dbtracksinfo()
            Get
                Return Me.trkField
            End Get
            Set
                ' Assigning Nothing removes the whole list, and the next serialization then writes
                ' no trk element at all.
                Me.trkField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Smallest record in the file: a pst Integer and a nam String. FilePath both declares this
    ''' same pair directly and holds an rn array of runInfo, so one FilePath carries the pair at two
    ''' levels that nothing keeps in agreement.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class runInfo
        
        ''' <summary>
        ''' pst is an Integer here but a String in EventLineinfo and EventReserveLineInfo. With
        ''' Option Strict Off, assigning one of those strings here compiles and converts at run
        ''' time, so "3" becomes 3, while "" or "3rd" throws InvalidCastException.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nam is plain text with no length or content check. An empty string serializes as an
        ''' empty nam element, whereas Nothing writes no element, and the two read back differently.
        ''' </summary>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the same eight string properties EventInfo has (exm, trk, nat, tid, tcd, dat, sig,
    ''' spt), plus yer, rac, pst, nam, pth and src and the rn array. It has no array of
    ''' EventRaceInfo, so building one from an EventInfo copies only the scalar values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class FilePath
        
        Private exmField As String
        
        Private trkField As String
        
        Private natField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private datField As String
        
        ''' <summary>
        ''' yer is a String, not an Integer, so setting it runs no range check or numeric parse. A
        ''' value such as "0999" keeps its leading zero through a serialize and deserialize round
        ''' trip.
        ''' </summary>
        Private yerField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' rac is an Integer here and in EventRaceInfo but a String in the line records. Copying
        ''' from a line record relies on Option Strict Off run-time conversion, which turns "7" into
        ''' 7 and throws InvalidCastException on non-numeric text.
        ''' </summary>
        Private racField As Integer
        
        ''' <summary>
        ''' This pst sits beside the rn array of runInfo records that each carry their own pst.
        ''' Setting this value does not change any element of rn, and the reverse is also true.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        Private pthField As String
        
        Private srcField As String
        
        ''' <summary>
        ''' The rn array is independent of the scalar pst and nam above, which are neither filled
        ''' from nor checked against its entries. It starts as Nothing until a caller or the
        ''' deserializer supplies an array.
        ''' </summary>
        Private rnField() As runInfo
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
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
        
        Public Property yer() As String
            Get
                Return Me.yerField
            End Get
            Set
                Me.yerField = value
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
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
            End Set
        End Property
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
        
        Public Property pth() As String
            Get
                Return Me.pthField
            End Get
            Set
                Me.pthField = value
            End Set
        End Property
        
        Public Property src() As String
            Get
                Return Me.srcField
            End Get
            Set
                Me.srcField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array reference, so setting rn(0).nam through the result changes this
        ''' FilePath directly. The entries are runInfo objects, so they are shared rather than
        ''' copied as well.
        ''' </summary>
        Public Property rn() As runInfo()
            Get
                Return Me.rnField
            End Get
            Set
                ' Replaces the whole array in one step. A caller that keeps using the old array
                ' after this call no longer affects what this FilePath serializes.
                Me.rnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A flat record of 38 String properties, used as the item type of EventRunnerinfo.lin. It
    ''' matches EventReserveLineInfo property for property and in the same order, except for the dbc
    ''' property at the front. Converting between the two means copying the 37 shared properties by
    ''' name and then dropping dbc or supplying it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class EventLineinfo
        
        ''' <summary>
        ''' dbc is the one property this class has that EventReserveLineInfo lacks. Because it is
        ''' declared first, it is the first child element written for each line.
        ''' </summary>
        Private dbcField As String
        
        Private namField As String
        
        Private tidField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' rac is text here but an Integer in EventRaceInfo. A value read from XML as "05" stays
        ''' "05" in this record, but the same text deserialized into EventRaceInfo becomes 5.
        ''' </summary>
        Private racField As String
        
        Private grdField As String
        
        Private dstField As String
        
        Private prsField As String
        
        Private clmField As String
        
        Private wtmField As String
        
        Private gngField As String
        
        Private srfField As String
        
        Private wgtField As String
        
        ''' <summary>
        ''' pst and stl are Strings in this record but Integers in EventRunnerinfo. Any numeric use
        ''' needs an explicit conversion that can fail on empty or non-numeric text.
        ''' </summary>
        Private pstField As String
        
        ''' <summary>
        ''' Because stl is a String, a missing value and an empty one differ here: Nothing writes no
        ''' element, and "" writes an empty stl element. The Integer stl in EventRunnerinfo cannot
        ''' hold either state and shows 0.
        ''' </summary>
        Private stlField As String
        
        Private brkField As String
        
        ''' <summary>
        ''' ca1/by1 and ca2/by2 form two numbered pairs followed by fin/fby. Each is its own
        ''' property, so a third pair would need a new field and property in this class and, to keep
        ''' the two records aligned, in EventReserveLineInfo too.
        ''' </summary>
        Private ca1Field As String
        
        Private by1Field As String
        
        Private ca2Field As String
        
        Private by2Field As String
        
        Private finField As String
        
        Private fbyField As String
        
        Private atmField As String
        
        Private scrField As String
        
        Private favField As String
        
        Private oddField As String
        
        Private comField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' The ar/aw properties come as four numbered pairs followed by arn. No array or index ties
        ''' them together, so code that loops over them has to name ar1 to ar4 and aw1 to aw4 one by
        ''' one.
        ''' </summary>
        Private ar1Field As String
        
        Private aw1Field As String
        
        Private ar2Field As String
        
        Private aw2Field As String
        
        Private ar3Field As String
        
        Private aw3Field As String
        
        Private ar4Field As String
        
        Private aw4Field As String
        
        ''' <summary>
        ''' arn is the last declared field, and the arn property is the last element written for
        ''' each line. Adding a field after it puts the new element after arn in the output.
        ''' </summary>
        Private arnField As String
        
        Public Property dbc() As String
            Get
                Return Me.dbcField
            End Get
            Set
                Me.dbcField = value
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
        
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set
                Me.tidField = value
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
        
        Public Property rac() As String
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
        
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set
                Me.prsField = value
            End Set
        End Property
        
        Public Property clm() As String
            Get
                Return Me.clmField
            End Get
            Set
                Me.clmField = value
            End Set
        End Property
        
        Public Property wtm() As String
            Get
                Return Me.wtmField
            End Get
            Set
                Me.wtmField = value
            End Set
        End Property
        
        Public Property gng() As String
            Get
                Return Me.gngField
            End Get
            Set
                Me.gngField = value
            End Set
        End Property
        
        Public Property srf() As String
            Get
                Return Me.srfField
            End Get
            Set
                Me.srfField = value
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
        ''' Since pst holds text, sorting lines by it uses string order, which puts "10" before "2".
        ''' Numeric ordering requires converting each value first, and that conversion throws on
        ''' values such as "" or "PU".
        ''' </summary>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        Public Property stl() As String
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        Public Property brk() As String
            Get
                Return Me.brkField
            End Get
            Set
                Me.brkField = value
            End Set
        End Property
        
        Public Property ca1() As String
            Get
                Return Me.ca1Field
            End Get
            Set
                Me.ca1Field = value
            End Set
        End Property
        
        Public Property by1() As String
            Get
                Return Me.by1Field
            End Get
            Set
                Me.by1Field = value
            End Set
        End Property
        
        Public Property ca2() As String
            Get
                Return Me.ca2Field
            End Get
            Set
                Me.ca2Field = value
            End Set
        End Property
        
        Public Property by2() As String
            Get
                Return Me.by2Field
            End Get
            Set
                Me.by2Field = value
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
        
        Public Property fby() As String
            Get
                Return Me.fbyField
            End Get
            Set
                Me.fbyField = value
            End Set
        End Property
        
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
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
        
        Public Property fav() As String
            Get
                Return Me.favField
            End Get
            Set
                Me.favField = value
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
        
        Public Property com() As String
            Get
                Return Me.comField
            End Get
            Set
                Me.comField = value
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
        
        ''' <summary>
        ''' Each ar and aw value is stored independently, so filling ar1 does not require aw1, and
        ''' either can be Nothing while the other is set.
        ''' </summary>
        Public Property ar1() As String
            Get
                Return Me.ar1Field
            End Get
            Set
                Me.ar1Field = value
            End Set
        End Property
        
        Public Property aw1() As String
            Get
                Return Me.aw1Field
            End Get
            Set
                Me.aw1Field = value
            End Set
        End Property
        
        Public Property ar2() As String
            Get
                Return Me.ar2Field
            End Get
            Set
                Me.ar2Field = value
            End Set
        End Property
        
        Public Property aw2() As String
            Get
                Return Me.aw2Field
            End Get
            Set
                Me.aw2Field = value
            End Set
        End Property
        
        Public Property ar3() As String
            Get
                Return Me.ar3Field
            End Get
            Set
                Me.ar3Field = value
            End Set
        End Property
        
        Public Property aw3() As String
            Get
                Return Me.aw3Field
            End Get
            Set
                Me.aw3Field = value
            End Set
        End Property
        
        Public Property ar4() As String
            Get
                Return Me.ar4Field
            End Get
            Set
                Me.ar4Field = value
            End Set
        End Property
        
        Public Property aw4() As String
            Get
                Return Me.aw4Field
            End Get
            Set
                Me.aw4Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset arn writes no element. A consumer reading it must therefore treat a missing arn
        ''' element and an empty one as distinct cases.
        ''' </summary>
        Public Property arn() As String
            Get
                Return Me.arnField
            End Get
            Set
                Me.arnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of EventRaceInfo.run. It mixes 47 String, 13 Integer and 2 Single properties with
    ''' the lin array of EventLineinfo. Only the Integer and Single values are parsed as numbers
    ''' during deserialization, so a malformed number in one of them fails the whole Deserialize
    ''' call, while bad text in a String property does not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class EventRunnerinfo
        
        ''' <summary>
        ''' stl and pst are Integers in this record, while the EventLineinfo entries in lin keep stl
        ''' and pst as Strings. Comparing a runner's pst with its lines' pst needs a conversion in
        ''' one direction.
        ''' </summary>
        Private stlField As Integer
        
        ''' <summary>
        ''' An unset pst serializes as 0 and cannot be told apart from an explicit 0. The line
        ''' records can leave pst out entirely because there it is a String.
        ''' </summary>
        Private pstField As Integer
        
        Private namField As String
        
        Private tagField As String
        
        Private mlnField As String
        
        Private dlrField As String
        
        Private jkyField As String
        
        Private wgtField As String
        
        Private alwField As String
        
        Private kenField As String
        
        Private trnField As String
        
        Private tstField As String
        
        Private btmField As String
        
        Private hgdField As String
        
        Private lgdField As String
        
        ''' <summary>
        ''' pps is followed by the numbered pp1 to pp3, just as gds is followed by gd1 to gd3. Each
        ''' is a separate String, so extending either group means adding fields and properties one
        ''' at a time.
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
        ''' ctk, cyr, cyw, cyp, cys and cye mirror ptk, pyr, pyw, pyp, pys and pye, two groups of
        ''' six with matching suffixes. Code that copies one group into the other has to pair them
        ''' by name, since no structure links them.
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
        
        Private ageField As String
        
        Private colField As String
        
        Private genField As String
        
        Private wlpField As String
        
        Private sirField As String
        
        Private damField As String
        
        Private dbyField As String
        
        Private ownField As String
        
        Private rcoField As String
        
        Private slkField As String
        
        ''' <summary>
        ''' img is plain text with no format check, and serializing it writes the characters as
        ''' stored.
        ''' </summary>
        Private imgField As String
        
        ''' <summary>
        ''' psc, esc, gsc, ssc and fsc are five independent Integers that default to 0. Nothing here
        ''' computes one from another, so a caller that changes one leaves the others as they were.
        ''' </summary>
        Private pscField As Integer
        
        Private escField As Integer
        
        Private gscField As Integer
        
        Private sscField As Integer
        
        Private fscField As Integer
        
        ''' <summary>
        ''' Single keeps about seven significant digits, so 123.456789 is stored as roughly
        ''' 123.45679. XmlSerializer writes and reads it in invariant form with a dot decimal
        ''' separator, so incoming text such as "1,5" makes Deserialize throw.
        ''' </summary>
        Private idxField As Single
        
        ''' <summary>
        ''' edx shares the precision limit of idx. Its default of 0.0 is written even when never
        ''' set, so a missing value reads back as 0.
        ''' </summary>
        Private edxField As Single
        
        ''' <summary>
        ''' ist and est are Strings kept beside the Single idx and edx. Nothing formats them from
        ''' those numbers or parses them back, so the two forms can disagree.
        ''' </summary>
        Private istField As String
        
        Private estField As String
        
        Private pcmField As String
        
        ''' <summary>
        ''' This sfg belongs to the runner, and EventRaceInfo has its own sfg. Setting either leaves
        ''' the other unchanged.
        ''' </summary>
        Private sfgField As Integer
        
        ''' <summary>
        ''' bhz, bvt, thz and tvt are four independent Integers, each defaulting to 0 and each
        ''' written to the XML even when unset.
        ''' </summary>
        Private bhzField As Integer
        
        Private bvtField As Integer
        
        Private thzField As Integer
        
        Private tvtField As Integer
        
        ''' <summary>
        ''' nln is not updated when lin changes. A runner whose lin array holds 6 entries still
        ''' reports nln 0 unless a caller sets it.
        ''' </summary>
        Private nlnField As Integer
        
        ''' <summary>
        ''' The lin array of EventLineinfo is the deepest level of the EventInfo tree. The entries
        ''' are references, so one EventLineinfo object placed in two runners' arrays is shared by
        ''' both in memory, but it is written out separately under each runner.
        ''' </summary>
        Private linField() As EventLineinfo
        
        Public Property stl() As Integer
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        Public Property pst() As Integer
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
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
        
        Public Property tag() As String
            Get
                Return Me.tagField
            End Get
            Set
                Me.tagField = value
            End Set
        End Property
        
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set
                Me.mlnField = value
            End Set
        End Property
        
        Public Property dlr() As String
            Get
                Return Me.dlrField
            End Get
            Set
                Me.dlrField = value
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
        
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set
                Me.wgtField = value
            End Set
        End Property
        
        Public Property alw() As String
            Get
                Return Me.alwField
            End Get
            Set
                Me.alwField = value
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
        
        Public Property tst() As String
            Get
                Return Me.tstField
            End Get
            Set
                Me.tstField = value
            End Set
        End Property
        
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
        
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set
                Me.ageField = value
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
        
        Public Property dby() As String
            Get
                Return Me.dbyField
            End Get
            Set
                Me.dbyField = value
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
        
        Public Property rco() As String
            Get
                Return Me.rcoField
            End Get
            Set
                Me.rcoField = value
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
        
        Public Property psc() As Integer
            Get
                Return Me.pscField
            End Get
            Set
                Me.pscField = value
            End Set
        End Property
        
        Public Property esc() As Integer
            Get
                Return Me.escField
            End Get
            Set
                Me.escField = value
            End Set
        End Property
        
        Public Property gsc() As Integer
            Get
                Return Me.gscField
            End Get
            Set
                Me.gscField = value
            End Set
        End Property
        
        Public Property ssc() As Integer
            Get
                Return Me.sscField
            End Get
            Set
                Me.sscField = value
            End Set
        End Property
        
        Public Property fsc() As Integer
            Get
                Return Me.fscField
            End Get
            Set
                Me.fscField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On deserialize, an idx element holding "NaN" or "INF" is accepted as a Single special
        ''' value, while an empty element throws.
        ''' </summary>
        Public Property idx() As Single
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        Public Property edx() As Single
            Get
                Return Me.edxField
            End Get
            Set
                Me.edxField = value
            End Set
        End Property
        
        Public Property ist() As String
            Get
                Return Me.istField
            End Get
            Set
                Me.istField = value
            End Set
        End Property
        
        Public Property est() As String
            Get
                Return Me.estField
            End Get
            Set
                Me.estField = value
            End Set
        End Property
        
        Public Property pcm() As String
            Get
                Return Me.pcmField
            End Get
            Set
                Me.pcmField = value
            End Set
        End Property
        
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property bhz() As Integer
            Get
                Return Me.bhzField
            End Get
            Set
                Me.bhzField = value
            End Set
        End Property
        
        Public Property bvt() As Integer
            Get
                Return Me.bvtField
            End Get
            Set
                Me.bvtField = value
            End Set
        End Property
        
        Public Property thz() As Integer
            Get
                Return Me.thzField
            End Get
            Set
                Me.thzField = value
            End Set
        End Property
        
        Public Property tvt() As Integer
            Get
                Return Me.tvtField
            End Get
            Set
                Me.tvtField = value
            End Set
        End Property
        
        Public Property nln() As Integer
            Get
                Return Me.nlnField
            End Get
            Set
                Me.nlnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array reference, so code that modifies lin(i) changes this runner's
        ''' lines in place. Replacing the array requires assigning a new one through Set.
        ''' </summary>
        Public Property lin() As EventLineinfo()
            Get
                Return Me.linField
            End Get
            Set
                Me.linField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Item type of EventInfo.rac and parent of the run array of EventRunnerinfo. It carries ten
    ''' Integer and nineteen String scalar values before the run array. Its rac is an Integer, while
    ''' the rac of EventInfo is the array that holds these objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class EventRaceInfo
        
        ''' <summary>
        ''' rac defaults to 0. Two EventRaceInfo entries with the same rac value are accepted,
        ''' because nothing checks for duplicates inside EventInfo.rac.
        ''' </summary>
        Private racField As Integer
        
        Private ptmField As String
        
        Private prsField As String
        
        Private grdField As String
        
        Private dstField As String
        
        ''' <summary>
        ''' mxr is not compared with the length of run, so a race with mxr 10 can hold any number of
        ''' runners, including none.
        ''' </summary>
        Private mxrField As Integer
        
        ''' <summary>
        ''' znh, zna, znb and znf form a group of four independent Strings that nothing here parses
        ''' or cross-checks.
        ''' </summary>
        Private znhField As String
        
        Private znaField As String
        
        Private znbField As String
        
        Private znfField As String
        
        ''' <summary>
        ''' se1 to se4 are numbered Strings stored one per property, so no indexer or loop can reach
        ''' them. sf1 to sf4 below are the Integer counterparts in naming only.
        ''' </summary>
        Private se1Field As String
        
        Private se2Field As String
        
        Private se3Field As String
        
        Private se4Field As String
        
        ''' <summary>
        ''' rdg, rtm and rdt parallel sdg, stm and sdt as two matching triples of Strings. No code
        ''' derives one triple from the other.
        ''' </summary>
        Private rdgField As String
        
        Private rtmField As String
        
        Private rdtField As String
        
        Private sdgField As String
        
        Private stmField As String
        
        Private sdtField As String
        
        ''' <summary>
        ''' sfg, cyc and sf1 to sf4 are Integers that default to 0 and are written even when unset.
        ''' </summary>
        Private sfgField As Integer
        
        Private cycField As Integer
        
        Private sf1Field As Integer
        
        Private sf2Field As Integer
        
        Private sf3Field As Integer
        
        Private sf4Field As Integer
        
        ''' <summary>
        ''' fcd and wcd are the last scalar values, written just before the run array.
        ''' </summary>
        Private fcdField As String
        
        Private wcdField As String
        
        ''' <summary>
        ''' The run array of EventRunnerinfo starts as Nothing. A race deserialized without a run
        ''' element keeps it Nothing rather than getting an empty array, so callers must check
        ''' before looping.
        ''' </summary>
        Private runField() As EventRunnerinfo
        
        Public Property rac() As Integer
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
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
        
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set
                Me.prsField = value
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
        
        ''' <summary>
        ''' Setting mxr does not resize run. Trimming or growing the runner list stays a separate
        ''' step done through the run property.
        ''' </summary>
        Public Property mxr() As Integer
            Get
                Return Me.mxrField
            End Get
            Set
                Me.mxrField = value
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
        
        Public Property se2() As String
            Get
                Return Me.se2Field
            End Get
            Set
                Me.se2Field = value
            End Set
        End Property
        
        Public Property se3() As String
            Get
                Return Me.se3Field
            End Get
            Set
                Me.se3Field = value
            End Set
        End Property
        
        Public Property se4() As String
            Get
                Return Me.se4Field
            End Get
            Set
                Me.se4Field = value
            End Set
        End Property
        
        Public Property rdg() As String
            Get
                Return Me.rdgField
            End Get
            Set
                Me.rdgField = value
            End Set
        End Property
        
        Public Property rtm() As String
            Get
                Return Me.rtmField
            End Get
            Set
                Me.rtmField = value
            End Set
        End Property
        
        Public Property rdt() As String
            Get
                Return Me.rdtField
            End Get
            Set
                Me.rdtField = value
            End Set
        End Property
        
        Public Property sdg() As String
            Get
                Return Me.sdgField
            End Get
            Set
                Me.sdgField = value
            End Set
        End Property
        
        Public Property stm() As String
            Get
                Return Me.stmField
            End Get
            Set
                Me.stmField = value
            End Set
        End Property
        
        Public Property sdt() As String
            Get
                Return Me.sdtField
            End Get
            Set
                Me.sdtField = value
            End Set
        End Property
        
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set
                Me.sfgField = value
            End Set
        End Property
        
        Public Property cyc() As Integer
            Get
                Return Me.cycField
            End Get
            Set
                Me.cycField = value
            End Set
        End Property
        
        Public Property sf1() As Integer
            Get
                Return Me.sf1Field
            End Get
            Set
                Me.sf1Field = value
            End Set
        End Property
        
        Public Property sf2() As Integer
            Get
                Return Me.sf2Field
            End Get
            Set
                Me.sf2Field = value
            End Set
        End Property
        
        Public Property sf3() As Integer
            Get
                Return Me.sf3Field
            End Get
            Set
                Me.sf3Field = value
            End Set
        End Property
        
        Public Property sf4() As Integer
            Get
                Return Me.sf4Field
            End Get
            Set
                Me.sf4Field = value
            End Set
        End Property
        
        Public Property fcd() As String
            Get
                Return Me.fcdField
            End Get
            Set
                Me.fcdField = value
            End Set
        End Property
        
        Public Property wcd() As String
            Get
                Return Me.wcdField
            End Get
            Set
                Me.wcdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get and Set pass the array reference straight through, so the tree below is shared with
        ''' whoever last set or read it.
        ''' </summary>
        Public Property run() As EventRunnerinfo()
            Get
                Return Me.runField
            End Get
            Set
                Me.runField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top of the nested tree. Serializing one EventInfo writes every EventRaceInfo,
    ''' EventRunnerinfo and EventLineinfo below it into one document, so the output grows with their
    ''' product: for example, 8 races of 12 runners with 6 lines each yields 576 EventLineinfo
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class EventInfo
        
        ''' <summary>
        ''' exm and tid appear here and in FilePath but not in dbtracksinfo, which otherwise has the
        ''' same scalar properties as this class.
        ''' </summary>
        Private exmField As String
        
        Private tidField As String
        
        Private tcdField As String
        
        Private trkField As String
        
        Private natField As String
        
        Private datField As String
        
        Private sigField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' nrs, rcs and rce default to 0 and are not derived from the rac array. Their values come
        ''' only from whatever the caller or the XML supplies.
        ''' </summary>
        Private nrsField As Integer
        
        Private rcsField As Integer
        
        Private rceField As Integer
        
        ''' <summary>
        ''' rac is an array of EventRaceInfo here, an Integer inside each EventRaceInfo, and a
        ''' String in the line records. The rac element therefore means different things at
        ''' different depths of the same document.
        ''' </summary>
        Private racField() As EventRaceInfo
        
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
        
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set
                Me.tcdField = value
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
        
        Public Property rcs() As Integer
            Get
                Return Me.rcsField
            End Get
            Set
                Me.rcsField = value
            End Set
        End Property
        
        Public Property rce() As Integer
            Get
                Return Me.rceField
            End Get
            Set
                Me.rceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the live array, so code that edits a race through rac(i) changes this EventInfo
        ''' and everything that shares the array.
        ''' </summary>
        Public Property rac() As EventRaceInfo()
            Get
                Return Me.racField
            End Get
            Set
                ' Assigning a new array detaches the previous races from this EventInfo. Assigning
                ' Nothing makes the next serialization write no rac element.
                Me.racField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the same 37 String properties as EventLineinfo, in the same order, without dbc. No
    ''' class in this file holds it as a property, so it is serialized by itself or held by some
    ''' other type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sylavik2000.com/")>  _
    Public Class EventReserveLineInfo
        
        ''' <summary>
        ''' nam comes first here, whereas in EventLineinfo dbc comes before it. Positional readers
        ''' of the two XML forms therefore see every element shifted by one.
        ''' </summary>
        Private namField As String
        
        Private tidField As String
        
        Private datField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' rac is text in this record as in EventLineinfo, so values such as "3" and "03" remain
        ''' distinct strings here.
        ''' </summary>
        Private racField As String
        
        Private grdField As String
        
        Private dstField As String
        
        Private prsField As String
        
        Private clmField As String
        
        Private wtmField As String
        
        Private gngField As String
        
        Private srfField As String
        
        Private wgtField As String
        
        ''' <summary>
        ''' pst and stl are Strings, matching EventLineinfo rather than the Integer fields of
        ''' EventRunnerinfo, so copying between a reserve line and a runner needs the same
        ''' string-to-integer conversion.
        ''' </summary>
        Private pstField As String
        
        Private stlField As String
        
        Private brkField As String
        
        ''' <summary>
        ''' The ca/by pairs and fin/fby mirror those in EventLineinfo. Adding a property to one
        ''' class without the other breaks the property-by-property correspondence between the two
        ''' records.
        ''' </summary>
        Private ca1Field As String
        
        Private by1Field As String
        
        Private ca2Field As String
        
        Private by2Field As String
        
        Private finField As String
        
        Private fbyField As String
        
        Private atmField As String
        
        Private scrField As String
        
        Private favField As String
        
        Private oddField As String
        
        Private comField As String
        
        Private jkyField As String
        
        ''' <summary>
        ''' The four ar/aw pairs and arn mirror EventLineinfo exactly, so a copy routine between the
        ''' two can use the same list of names.
        ''' </summary>
        Private ar1Field As String
        
        Private aw1Field As String
        
        Private ar2Field As String
        
        Private aw2Field As String
        
        Private ar3Field As String
        
        Private aw3Field As String
        
        Private ar4Field As String
        
        Private aw4Field As String
        
        ''' <summary>
        ''' arn is the last field here, as in EventLineinfo, so both records end their XML with the
        ''' same element.
        ''' </summary>
        Private arnField As String
        
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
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
        
        Public Property rac() As String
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
        
        Public Property prs() As String
            Get
                Return Me.prsField
            End Get
            Set
                Me.prsField = value
            End Set
        End Property
        
        Public Property clm() As String
            Get
                Return Me.clmField
            End Get
            Set
                Me.clmField = value
            End Set
        End Property
        
        Public Property wtm() As String
            Get
                Return Me.wtmField
            End Get
            Set
                Me.wtmField = value
            End Set
        End Property
        
        Public Property gng() As String
            Get
                Return Me.gngField
            End Get
            Set
                Me.gngField = value
            End Set
        End Property
        
        Public Property srf() As String
            Get
                Return Me.srfField
            End Get
            Set
                Me.srfField = value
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
        ''' pst holds text, so "" and Nothing are both possible and serialize differently: "" writes
        ''' an empty element and Nothing writes none.
        ''' </summary>
        Public Property pst() As String
            Get
                Return Me.pstField
            End Get
            Set
                Me.pstField = value
            End Set
        End Property
        
        Public Property stl() As String
            Get
                Return Me.stlField
            End Get
            Set
                Me.stlField = value
            End Set
        End Property
        
        Public Property brk() As String
            Get
                Return Me.brkField
            End Get
            Set
                Me.brkField = value
            End Set
        End Property
        
        Public Property ca1() As String
            Get
                Return Me.ca1Field
            End Get
            Set
                Me.ca1Field = value
            End Set
        End Property
        
        Public Property by1() As String
            Get
                Return Me.by1Field
            End Get
            Set
                Me.by1Field = value
            End Set
        End Property
        
        Public Property ca2() As String
            Get
                Return Me.ca2Field
            End Get
            Set
                Me.ca2Field = value
            End Set
        End Property
        
        Public Property by2() As String
            Get
                Return Me.by2Field
            End Get
            Set
                Me.by2Field = value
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
        
        Public Property fby() As String
            Get
                Return Me.fbyField
            End Get
            Set
                Me.fbyField = value
            End Set
        End Property
        
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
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
        
        Public Property fav() As String
            Get
                Return Me.favField
            End Get
            Set
                Me.favField = value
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
        
        Public Property com() As String
            Get
                Return Me.comField
            End Get
            Set
                Me.comField = value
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
        
        Public Property ar1() As String
            Get
                Return Me.ar1Field
            End Get
            Set
                Me.ar1Field = value
            End Set
        End Property
        
        Public Property aw1() As String
            Get
                Return Me.aw1Field
            End Get
            Set
                Me.aw1Field = value
            End Set
        End Property
        
        Public Property ar2() As String
            Get
                Return Me.ar2Field
            End Get
            Set
                Me.ar2Field = value
            End Set
        End Property
        
        Public Property aw2() As String
            Get
                Return Me.aw2Field
            End Get
            Set
                Me.aw2Field = value
            End Set
        End Property
        
        Public Property ar3() As String
            Get
                Return Me.ar3Field
            End Get
            Set
                Me.ar3Field = value
            End Set
        End Property
        
        Public Property aw3() As String
            Get
                Return Me.aw3Field
            End Get
            Set
                Me.aw3Field = value
            End Set
        End Property
        
        Public Property ar4() As String
            Get
                Return Me.ar4Field
            End Get
            Set
                Me.ar4Field = value
            End Set
        End Property
        
        Public Property aw4() As String
            Get
                Return Me.aw4Field
            End Get
            Set
                Me.aw4Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored string, and strings are immutable, so callers cannot
        ''' change arn through the returned value.
        ''' </summary>
        Public Property arn() As String
            Get
                Return Me.arnField
            End Get
            Set
                ' No trimming or normalization happens on set, so leading or trailing spaces are
                ' stored as given.
                Me.arnField = value
            End Set
        End Property
    End Class
End Namespace
