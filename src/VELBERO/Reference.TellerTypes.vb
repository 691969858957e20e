' Defines the data shapes exchanged as XML. Each class is a set of public read/write properties
' over private backing fields and has no logic of its own, so how it looks on the wire comes
' entirely from XmlSerializer. Element names are taken verbatim from property names. The XmlType
' namespace places accountClass, Trans, wager and ticket in the accounts namespace, and UserInfo,
' tellerTicket, TellerTotals, telr and Tellers in the tellers namespace. The only links between
' classes are ticket, which holds an array of wager, and Tellers, which holds an array of telr. No
' call order is required: callers set properties in any order before serializing, or read them
' after deserializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://accounts.wagering.example/")>  _
    Public Class accountClass
        
        ''' <summary>
        ''' exm is a String in every class of this file, so it can be copied between any two of them
        ''' without conversion. The class is marked Serializable, so runtime binary serialization
        ''' records private fields such as exmField by name. XML output uses the property name
        ''' instead, so renaming a field affects only the binary form.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' lid is a 64-bit Long here and in Trans, tellerTicket, TellerTotals and telr, so values
        ''' above Integer.MaxValue (2,147,483,647) are kept. Placing such a value in an Integer
        ''' throws OverflowException at run time wherever Option Strict Off lets the assignment
        ''' compile.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' Every member whose name ends in Id is a String, so the serializer writes its text
        ''' unchanged and does no numeric parsing on read; a value such as 007 keeps its leading
        ''' zeros.
        ''' </summary>
        Private accountGroupIdField As String
        
        Private accountIdField As String
        
        ''' <summary>
        ''' A String left as Nothing is omitted from the XML entirely. On input, an absent element
        ''' leaves the field Nothing, while an empty element gives an empty string.
        ''' </summary>
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Private areaField As String
        
        ''' <summary>
        ''' Nullable(Of Decimal) lets Nothing stand apart from a zero balance. Together with
        ''' IsNullable on the Balance property, Nothing is written as a nil element rather than
        ''' dropped.
        ''' </summary>
        Private balanceField As System.Nullable(Of Decimal)
        
        Private blockField As String
        
        ''' <summary>
        ''' Boolean members have no Specified companion, so False is always written and a document
        ''' that lacks the element also reads back as False. Callers cannot tell an explicit False
        ''' from an absent one.
        ''' </summary>
        Private checksField As Boolean
        
        Private cityField As String
        
        Private contestIdField As String
        
        Private countryField As String
        
        Private countryCodeField As String
        
        Private currencyIdField As String
        
        ''' <summary>
        ''' Date is not Nullable here, so an account read without this element holds Date.MinValue,
        ''' the type's default. Code that needs to know whether the element was sent has to compare
        ''' against that value.
        ''' </summary>
        Private dateOfBirthField As Date
        
        Private emailField As String
        
        ''' <summary>
        ''' The same default rule as dateOfBirthField applies: an absent element leaves expires at
        ''' Date.MinValue rather than Nothing. The serializer always writes a value, so a newly
        ''' constructed account sends Date.MinValue.
        ''' </summary>
        Private expiresField As Date
        
        Private extensionDataField As String
        
        Private externalAccountIdField As String
        
        ''' <summary>
        ''' Nullable like balanceField, so Fee distinguishes Nothing from 0D. Arithmetic on it
        ''' propagates Nothing: in VB, Nothing + 5D gives Nothing, not 5.
        ''' </summary>
        Private feeField As System.Nullable(Of Decimal)
        
        Private firstNameField As String
        
        Private languageField As String
        
        Private lastNameField As String
        
        Private middleInitialField As String
        
        Private noTaxField As Boolean
        
        Private notesField As String
        
        ''' <summary>
        ''' Stored and serialized like any other String member: the setter keeps the text as given,
        ''' and the serializer writes it as element text under the property name.
        ''' </summary>
        Private passwordField As String
        
        Private patronIdField As String
        
        Private phoneField As String
        
        Private pinField As String
        
        Private promotionField As Boolean
        
        Private reasonField As String
        
        Private referenceIdField As String
        
        Private secondaryIdField As String
        
        Private securityPhraseField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' taxId is a String, so formatting characters such as dashes survive a round trip exactly
        ''' as set.
        ''' </summary>
        Private taxIdField As String
        
        Private tournamentIdField As String
        
        ''' <summary>
        ''' The XML element name is user because property names are used verbatim, including their
        ''' case.
        ''' </summary>
        Private userField As String
        
        ''' <summary>
        ''' verified and vrf are independent Booleans. Setting one never changes the other, so code
        ''' that reads only one sees nothing of updates made to the other.
        ''' </summary>
        Private verifiedField As Boolean
        
        ''' <summary>
        ''' The field is vIPField but the property is VIP, and XmlSerializer names the element after
        ''' the property, so the wire name is VIP. Renaming the property to Vip would cause incoming
        ''' VIP elements to be ignored, leaving False.
        ''' </summary>
        Private vIPField As Boolean
        
        ''' <summary>
        ''' W2G here is a Boolean, while Trans declares w2g as an Integer. XML names are
        ''' case-sensitive, so the two never bind to each other's elements.
        ''' </summary>
        Private w2GField As Boolean
        
        ''' <summary>
        ''' Zip keeps its capitalized property name on the wire. An incoming lower-case zip element
        ''' counts as unknown and is skipped, leaving Nothing.
        ''' </summary>
        Private zipField As String
        
        ''' <summary>
        ''' disabled is written on every serialization and is False on a freshly constructed object.
        ''' </summary>
        Private disabledField As Boolean
        
        Private vrfField As Boolean
        
        ''' <summary>
        ''' msi and mci are plain Strings with no format checks; whatever text a caller sets is
        ''' written back unchanged.
        ''' </summary>
        Private msiField As String
        
        Private mciField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        ''' <summary>
        ''' typ is also a String in TellerTotals and telr, so values move between these types
        ''' directly.
        ''' </summary>
        Private typField As String
        
        '''<remarks/>
        Public Property exm() As String
            Get
                ' Getters return the backing field directly. XmlSerializer calls them when
                ' writing, so any logic added to a getter changes the XML that is produced.
                Return Me.exmField
            End Get
            Set
                ' Setters store the incoming value with no checks. XmlSerializer calls them while
                ' reading, so a check added to a setter also runs during reading, and any
                ' exception it throws surfaces from Deserialize wrapped in
                ' InvalidOperationException.
                Me.exmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As Long
            Get
                ' If a lid element's text is not a whole number in the Long range, the entire
                ' Deserialize call fails, not just this property.
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountGroupId() As String
            Get
                ' Strings round-trip unchanged apart from XML escaping: a value such as A&B is
                ' written as A&amp;B and read back as A&B.
                Return Me.accountGroupIdField
            End Get
            Set
                Me.accountGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountId() As String
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Balance() As System.Nullable(Of Decimal)
            Get
                ' With balanceField set to Nothing this produces a Balance element marked xsi:nil;
                ' with 0D it produces Balance text 0. A receiver can therefore tell an unknown
                ' balance from a zero one.
                Return Me.balanceField
            End Get
            Set
                ' Both a nil Balance element and a missing one leave Nothing here. Text in
                ' exponent form such as 1E3 makes Deserialize throw, because decimal parsing in
                ' XML does not accept exponents.
                Me.balanceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property block() As String
            Get
                Return Me.blockField
            End Get
            Set
                Me.blockField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property checks() As Boolean
            Get
                ' checks is always emitted, so a newly constructed accountClass sends checks as
                ' false.
                Return Me.checksField
            End Get
            Set
                Me.checksField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contestId() As String
            Get
                Return Me.contestIdField
            End Get
            Set
                Me.contestIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property countryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currencyId() As String
            Get
                Return Me.currencyIdField
            End Get
            Set
                Me.currencyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dateOfBirth() As Date
            Get
                ' A Date is serialized as xs:dateTime, so the time-of-day part travels too, even
                ' when only a calendar date was set; in that case the time part is midnight.
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expires() As Date
            Get
                ' Because this is not Nullable, the getter never returns Nothing; an unset value
                ' reads as Date.MinValue.
                Return Me.expiresField
            End Get
            Set
                Me.expiresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExtensionData() As String
            Get
                ' ExtensionData is a single String, so any markup placed in it is escaped and
                ' carried as text, not as nested XML elements.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalAccountId() As String
            Get
                Return Me.externalAccountIdField
            End Get
            Set
                Me.externalAccountIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Fee() As System.Nullable(Of Decimal)
            Get
                ' Like Balance, Nothing gives a nil Fee element and a value gives its decimal
                ' text. A negative value passes through unchecked.
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property language() As String
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property middleInitial() As String
            Get
                Return Me.middleInitialField
            End Get
            Set
                Me.middleInitialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property noTax() As Boolean
            Get
                Return Me.noTaxField
            End Get
            Set
                Me.noTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property patronId() As String
            Get
                Return Me.patronIdField
            End Get
            Set
                Me.patronIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pin() As String
            Get
                ' pin is a String, so leading zeros are preserved: 0042 stays 0042, where a
                ' numeric type would hold 42.
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotion() As Boolean
            Get
                ' promotion defaults to False and is always emitted, like the other Booleans in
                ' this class.
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property referenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property secondaryId() As String
            Get
                Return Me.secondaryIdField
            End Get
            Set
                Me.secondaryIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property securityPhrase() As String
            Get
                Return Me.securityPhraseField
            End Get
            Set
                Me.securityPhraseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set
                Me.taxIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tournamentId() As String
            Get
                Return Me.tournamentIdField
            End Get
            Set
                Me.tournamentIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property user() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property verified() As Boolean
            Get
                Return Me.verifiedField
            End Get
            Set
                Me.verifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VIP() As Boolean
            Get
                Return Me.vIPField
            End Get
            Set
                Me.vIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property W2G() As Boolean
            Get
                ' Reading W2G text 1 sets this to True, since xs:boolean accepts 1 and 0 as well
                ' as true and false. Any other text fails the whole Deserialize call.
                Return Me.w2GField
            End Get
            Set
                Me.w2GField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zip() As String
            Get
                ' Zip is a String, so a value such as 01234 keeps its leading zero.
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vrf() As Boolean
            Get
                Return Me.vrfField
            End Get
            Set
                Me.vrfField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property msi() As String
            Get
                Return Me.msiField
            End Get
            Set
                Me.msiField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mci() As String
            Get
                Return Me.mciField
            End Get
            Set
                Me.mciField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmy() As String
            Get
                ' cmy, org and grp are Strings here and in Trans, UserInfo and telr, and grp also
                ' appears in tellerTicket. These values therefore copy between those types without
                ' conversion.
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
                ' ven is a String here and in Trans, tellerTicket and telr.
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property typ() As String
            Get
                ' No property of accountClass reads or writes another property's field, so the
                ' members can be set in any order with no side effects on each other.
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://accounts.wagering.example/")>  _
    Public Class Trans
        
        ''' <summary>
        ''' Trans shares the accounts namespace with accountClass, so both serialize their elements
        ''' in the same namespace. Changing either XmlType namespace changes how its elements are
        ''' qualified on the wire.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' tlr is an Integer here and in ticket, TellerTotals and telr, so it copies among them
        ''' without conversion. Values beyond 2,147,483,647 cannot be held.
        ''' </summary>
        Private tlrField As Integer
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' lid is a Long, unlike tlr. Assigning a lid of 3,000,000,000 to an Integer member
        ''' compiles under Option Strict Off but throws OverflowException at run time.
        ''' </summary>
        Private lidField As Long
        
        Private venField As String
        
        ''' <summary>
        ''' tid and trk are Strings here and in ticket; tellerTicket has trk but no tid.
        ''' </summary>
        Private tidField As String
        
        Private trkField As String
        
        ''' <summary>
        ''' ser is a String here and in wager.
        ''' </summary>
        Private serField As String
        
        ''' <summary>
        ''' tic is a String in Trans, ticket and tellerTicket.
        ''' </summary>
        Private ticField As String
        
        ''' <summary>
        ''' dat is a String, not a Date, so the serializer neither parses nor reformats it; whatever
        ''' text is set is written back unchanged. The same holds for dat in ticket and
        ''' tellerTicket.
        ''' </summary>
        Private datField As String
        
        ''' <summary>
        ''' btm and sig are Strings; ticket carries both, while tellerTicket carries only btm.
        ''' </summary>
        Private btmField As String
        
        Private sigField As String
        
        ''' <summary>
        ''' rac is a String here, in ticket and in tellerTicket.
        ''' </summary>
        Private racField As String
        
        ''' <summary>
        ''' exr is a Single, which holds about seven significant digits: 1234567.89 is stored as
        ''' 1234567.875. In ticket the same name is a String, so copying from ticket needs a
        ''' text-to-number conversion. That conversion throws InvalidCastException on non-numeric
        ''' text wherever Option Strict Off lets it compile.
        ''' </summary>
        Private exrField As Single
        
        ''' <summary>
        ''' exz has the same Single precision limit as exr, and the same String counterpart in
        ''' ticket.
        ''' </summary>
        Private exzField As Single
        
        ''' <summary>
        ''' dol is a Double here, a Decimal in wager and a String in tellerTicket. Moving values
        ''' between the three changes precision or requires parsing.
        ''' </summary>
        Private dolField As Double
        
        ''' <summary>
        ''' won is an Integer here and in wager.
        ''' </summary>
        Private wonField As Integer
        
        ''' <summary>
        ''' tps is a String here, in wager and in tellerTicket.
        ''' </summary>
        Private tpsField As String
        
        Private boxField As String
        
        ''' <summary>
        ''' txt is a String in Trans, wager and tellerTicket.
        ''' </summary>
        Private txtField As String
        
        ''' <summary>
        ''' cur is a String here and in ticket.
        ''' </summary>
        Private curField As String
        
        ''' <summary>
        ''' amt is a Double, so decimal fractions are approximate: adding 0.1 ten times gives
        ''' 0.9999999999999999, not 1. wager.amt is a Decimal and gives exactly 1.0 for the same
        ''' sum, while tellerTicket.amt is text.
        ''' </summary>
        Private amtField As Double
        
        ''' <summary>
        ''' pay and rfd are Doubles here and in TellerTotals and telr, while tellerTicket.pay is a
        ''' String.
        ''' </summary>
        Private payField As Double
        
        Private rfdField As Double
        
        ''' <summary>
        ''' rtm is a String, and nothing in this class ties it to the cdt and ctm Strings next to
        ''' it.
        ''' </summary>
        Private rtmField As String
        
        ''' <summary>
        ''' cdt and ctm are Strings here and in tellerTicket and are written back exactly as set.
        ''' </summary>
        Private cdtField As String
        
        Private ctmField As String
        
        ''' <summary>
        ''' sts is a String here and in tellerTicket.
        ''' </summary>
        Private stsField As String
        
        ''' <summary>
        ''' flg is an Integer in Trans, tellerTicket, TellerTotals and telr. This class performs no
        ''' bit or range interpretation of it.
        ''' </summary>
        Private flgField As Integer
        
        ''' <summary>
        ''' spt is a String here and in ticket.
        ''' </summary>
        Private sptField As String
        
        ''' <summary>
        ''' ldx is a Long; a missing element reads as 0.
        ''' </summary>
        Private ldxField As Long
        
        Private vnsField As String
        
        ''' <summary>
        ''' cid is a Long here and in ticket.
        ''' </summary>
        Private cidField As Long
        
        ''' <summary>
        ''' cnt is an Integer here, in wager and in telr.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' bal is a plain Double, so a missing element reads as 0 and cannot be told apart from a
        ''' sent zero. ticket.bal is a Nullable Decimal that reads Nothing when absent or nil, so
        ''' copying from ticket means choosing a value to use for Nothing.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' w2g is an Integer, whereas accountClass has a Boolean named W2G. Their element names
        ''' differ in case and so never match.
        ''' </summary>
        Private w2gField As Integer
        
        ''' <summary>
        ''' stx and wtx are Doubles here and Decimals in wager.
        ''' </summary>
        Private stxField As Double
        
        Private wtxField As Double
        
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
        Public Property tlr() As Integer
            Get
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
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
        Public Property lid() As Long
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
        Public Property exz() As Single
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dol() As Double
            Get
                ' Double values are written through XmlConvert, so infinities and NaN appear as
                ' INF, -INF and NaN. The Decimal dol in wager has no such values.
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
                ' A Double is written in a form that reads back to the identical Double, so a
                ' serialize/deserialize round trip does not change amt.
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
        Public Property ldx() As Long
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
        Public Property cid() As Long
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
        Public Property bal() As Double
            Get
                ' Returns 0 rather than Nothing when the element was absent, since a Double has no
                ' empty state.
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property w2g() As Integer
            Get
                ' Reading text such as true into this Integer fails the Deserialize call; only
                ' whole-number text is accepted.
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
                ' No member of Trans is derived from another, so amt, pay and rfd are never
                ' computed from each other here; callers set each one.
                Return Me.wtxField
            End Get
            Set
                Me.wtxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://accounts.wagering.example/")>  _
    Public Class wager
        
        ''' <summary>
        ''' XmlSerializer creates wager items for ticket.wagers through the implicit public
        ''' parameterless constructor. Adding a constructor with parameters and no parameterless one
        ''' makes serializing ticket fail.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' dol is a Decimal here, exact for decimal fractions up to 28 to 29 significant digits.
        ''' XML text in exponent form such as 1E2 is rejected on read.
        ''' </summary>
        Private dolField As Decimal
        
        ''' <summary>
        ''' tps, tpl and prm are Strings here and in tellerTicket, while Trans has only tps.
        ''' </summary>
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        Private txtField As String
        
        ''' <summary>
        ''' cnt is independent of every other member; nothing here multiplies it by dol or amt.
        ''' </summary>
        Private cntField As Integer
        
        ''' <summary>
        ''' amt is a Decimal, so summing 0.1 ten times gives exactly 1.0, unlike the Double amt in
        ''' Trans.
        ''' </summary>
        Private amtField As Decimal
        
        Private serField As String
        
        ''' <summary>
        ''' won is an Integer; a missing element reads as 0.
        ''' </summary>
        Private wonField As Integer
        
        ''' <summary>
        ''' stx and wtx are Decimals here but Doubles in Trans, so moving a value from here to Trans
        ''' can lose exactness.
        ''' </summary>
        Private stxField As Decimal
        
        Private wtxField As Decimal
        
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
        Public Property dol() As Decimal
            Get
                ' Double to Decimal is a narrowing conversion. Under Option Strict Off, assigning
                ' Trans.dol to this property compiles without CDec; under Option Strict On it
                ' needs the explicit cast.
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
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
        Public Property cnt() As Integer
            Get
                Return Me.cntField
            End Get
            Set
                Me.cntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Decimal
            Get
                ' Decimal text keeps the value's scale, so 1.50D is written as 1.50, not 1.5.
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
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
        Public Property won() As Integer
            Get
                Return Me.wonField
            End Get
            Set
                Me.wonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stx() As Decimal
            Get
                Return Me.stxField
            End Get
            Set
                Me.stxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wtx() As Decimal
            Get
                Return Me.wtxField
            End Get
            Set
                ' A negative value is stored as given; no range check applies to any wager amount.
                Me.wtxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://accounts.wagering.example/")>  _
    Public Class ticket
        
        ''' <summary>
        ''' wct is set independently of wagers, and nothing in this class updates it from the array
        ''' length. A ticket holding three wagers still carries whatever wct the caller last set, or
        ''' 0 if none.
        ''' </summary>
        Private wctField As Integer
        
        ''' <summary>
        ''' The field keeps the array reference handed to the setter, not a copy, so later changes
        ''' the caller makes to that array's items are seen here.
        ''' </summary>
        Private wagersField() As wager
        
        ''' <summary>
        ''' In this class exm is declared after wct and wagers, whereas it comes first in every
        ''' other class.
        ''' </summary>
        Private exmField As String
        
        Private datField As String
        
        Private tidField As String
        
        Private trkField As String
        
        Private racField As String
        
        ''' <summary>
        ''' aud and exc are Strings that occur only in ticket.
        ''' </summary>
        Private audField As String
        
        Private curField As String
        
        Private excField As String
        
        Private ticField As String
        
        Private sigField As String
        
        Private btmField As String
        
        Private sptField As String
        
        ''' <summary>
        ''' bal is Nullable here, so with IsNullable on its property a ticket can send an explicit
        ''' nil. Compare Trans.bal, a Double that always sends a number.
        ''' </summary>
        Private balField As System.Nullable(Of Decimal)
        
        Private cidField As Long
        
        ''' <summary>
        ''' idx is a Long here and in TellerTotals and telr.
        ''' </summary>
        Private idxField As Long
        
        ''' <summary>
        ''' exr and exz are Strings here but Singles in Trans, so the text 1.50 is kept as 1.50
        ''' here, while Trans would hold the number 1.5.
        ''' </summary>
        Private exrField As String
        
        Private exzField As String
        
        ''' <summary>
        ''' ots is an Integer that occurs only in ticket.
        ''' </summary>
        Private otsField As Integer
        
        ''' <summary>
        ''' tam is Nullable like bal, so an absent or nil tam reads as Nothing. Nothing here relates
        ''' it to the amounts in wagers.
        ''' </summary>
        Private tamField As System.Nullable(Of Decimal)
        
        Private tlrField As Integer
        
        '''<remarks/>
        Public Property wct() As Integer
            Get
                Return Me.wctField
            End Get
            Set
                Me.wctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wagers() As wager()
            Get
                ' The array is written as a wagers wrapper element with one child per item, each
                ' named wager after the item type. A Nothing array omits the wrapper and an empty
                ' array writes an empty one. Renaming the wager class renames these child
                ' elements.
                Return Me.wagersField
            End Get
            Set
                ' Deserialization builds the whole array and passes it to this setter once. A
                ' missing wagers element leaves Nothing, so code that iterates the array must
                ' allow for that.
                Me.wagersField = value
            End Set
        End Property
        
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
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set
                Me.trkField = value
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
        Public Property aud() As String
            Get
                Return Me.audField
            End Get
            Set
                Me.audField = value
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
        Public Property exc() As String
            Get
                Return Me.excField
            End Get
            Set
                Me.excField = value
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
        Public Property sig() As String
            Get
                Return Me.sigField
            End Get
            Set
                Me.sigField = value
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
        Public Property spt() As String
            Get
                Return Me.sptField
            End Get
            Set
                Me.sptField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bal() As System.Nullable(Of Decimal)
            Get
                ' Nothing here means the bal element was absent or nil, while a sent 0 reads as
                ' 0D, so callers can branch on HasValue.
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cid() As Long
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exr() As String
            Get
                Return Me.exrField
            End Get
            Set
                Me.exrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exz() As String
            Get
                Return Me.exzField
            End Get
            Set
                Me.exzField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ots() As Integer
            Get
                Return Me.otsField
            End Get
            Set
                Me.otsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tam() As System.Nullable(Of Decimal)
            Get
                ' Arithmetic on a tam of Nothing yields Nothing rather than 0, so totals that
                ' combine it need a HasValue check first.
                Return Me.tamField
            End Get
            Set
                Me.tamField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tlr() As Integer
            Get
                ' tlr here is an Integer like Trans.tlr, so a ticket's value copies into a Trans
                ' directly.
                Return Me.tlrField
            End Get
            Set
                Me.tlrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tellers.wagering.example/")>  _
    Public Class UserInfo
        
        ''' <summary>
        ''' UserInfo lives in the tellers namespace, so its elements are qualified differently from
        ''' accountClass even where member names overlap, such as exm, cmy, org and grp.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' nam is a String here and in TellerTotals and telr.
        ''' </summary>
        Private namField As String
        
        ''' <summary>
        ''' eml is a String with no format check.
        ''' </summary>
        Private emlField As String
        
        ''' <summary>
        ''' pwd is held and serialized like the other Strings, as element text under its property
        ''' name.
        ''' </summary>
        Private pwdField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        ''' <summary>
        ''' log is an Integer; a missing element reads as 0.
        ''' </summary>
        Private logField As Integer
        
        ''' <summary>
        ''' lev is an Integer with no range check.
        ''' </summary>
        Private levField As Integer
        
        ''' <summary>
        ''' tll is a Boolean that is always emitted and is False by default.
        ''' </summary>
        Private tllField As Boolean
        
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
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set
                Me.namField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eml() As String
            Get
                Return Me.emlField
            End Get
            Set
                Me.emlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pwd() As String
            Get
                Return Me.pwdField
            End Get
            Set
                Me.pwdField = value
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
        Public Property log() As Integer
            Get
                ' Text that is not a whole number in Integer range, such as 3000000000, makes
                ' Deserialize fail.
                Return Me.logField
            End Get
            Set
                Me.logField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lev() As Integer
            Get
                Return Me.levField
            End Get
            Set
                Me.levField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tll() As Boolean
            Get
                Return Me.tllField
            End Get
            Set
                Me.tllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tellers.wagering.example/")>  _
    Public Class tellerTicket
        
        ''' <summary>
        ''' tellerTicket stores nearly everything as text: apart from lid (Long) and flg (Integer),
        ''' every member is a String. Values therefore arrive exactly as sent, and no numeric or
        ''' date validation happens during deserialization.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' lid is a Long here, as in accountClass, Trans, TellerTotals and telr.
        ''' </summary>
        Private lidField As Long
        
        ''' <summary>
        ''' grp is the only one of cmy, org and grp present in tellerTicket.
        ''' </summary>
        Private grpField As String
        
        Private datField As String
        
        Private btmField As String
        
        Private ticField As String
        
        Private venField As String
        
        Private racField As String
        
        Private trkField As String
        
        ''' <summary>
        ''' dol is text here, so 10 and 10.00 remain distinct. Turning it into a number relies on
        ''' VB's culture-aware String conversion, so the same text can convert differently on
        ''' machines that use different decimal separators.
        ''' </summary>
        Private dolField As String
        
        Private tpsField As String
        
        Private tplField As String
        
        Private prmField As String
        
        ''' <summary>
        ''' fpc and bts are Strings that occur only in tellerTicket.
        ''' </summary>
        Private fpcField As String
        
        Private txtField As String
        
        Private btsField As String
        
        Private stsField As String
        
        ''' <summary>
        ''' amt and pay are Strings here but Doubles in Trans, so copying into Trans needs parsing.
        ''' Empty text throws InvalidCastException under Option Strict Off's implicit conversion.
        ''' </summary>
        Private amtField As String
        
        Private payField As String
        
        Private cdtField As String
        
        Private ctmField As String
        
        ''' <summary>
        ''' Among tellerTicket's members, only flg and lid are not Strings.
        ''' </summary>
        Private flgField As Integer
        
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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
        Public Property tic() As String
            Get
                Return Me.ticField
            End Get
            Set
                Me.ticField = value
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
        Public Property rac() As String
            Get
                Return Me.racField
            End Get
            Set
                Me.racField = value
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
        Public Property dol() As String
            Get
                ' Returns the text unchanged, including any symbols or spaces the sender put in
                ' it.
                Return Me.dolField
            End Get
            Set
                Me.dolField = value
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
        Public Property prm() As String
            Get
                Return Me.prmField
            End Get
            Set
                Me.prmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fpc() As String
            Get
                Return Me.fpcField
            End Get
            Set
                Me.fpcField = value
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
        Public Property bts() As String
            Get
                Return Me.btsField
            End Get
            Set
                Me.btsField = value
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
        Public Property amt() As String
            Get
                ' An empty amt element reads as an empty string, while a missing one leaves
                ' Nothing.
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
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
        Public Property flg() As Integer
            Get
                ' Non-numeric flg text fails the whole Deserialize call, unlike the String members
                ' around it.
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tellers.wagering.example/")>  _
    Public Class TellerTotals
        
        ''' <summary>
        ''' Every TellerTotals member except cct and pct has a same-named member of the same type in
        ''' telr, so copying totals into a telr can match by name for all other members.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' act is an Integer here and in telr.
        ''' </summary>
        Private actField As Integer
        
        Private typField As String
        
        ''' <summary>
        ''' idx is a Long; a missing element reads as 0.
        ''' </summary>
        Private idxField As Long
        
        Private lidField As Long
        
        Private tlrField As Integer
        
        Private flgField As Integer
        
        Private namField As String
        
        ''' <summary>
        ''' atm is a String here and in telr.
        ''' </summary>
        Private atmField As String
        
        ''' <summary>
        ''' fdj is an Integer, while flt and cdb next to it are Doubles, as they are in telr.
        ''' </summary>
        Private fdjField As Integer
        
        Private fltField As Double
        
        Private cdbField As Double
        
        ''' <summary>
        ''' cct has no same-named member in telr, which declares cnt instead, so name-based mapping
        ''' between the two skips this value.
        ''' </summary>
        Private cctField As Integer
        
        ''' <summary>
        ''' cmt is a Double here and in telr.
        ''' </summary>
        Private cmtField As Double
        
        ''' <summary>
        ''' From trn onward the members alternate between Integer and Double: trn/amt, rct/rfd,
        ''' pct/pay, rtn/rmt and pnt/pmt. Nothing here keeps any pair consistent with each other.
        ''' </summary>
        Private trnField As Integer
        
        Private amtField As Double
        
        Private rctField As Integer
        
        Private rfdField As Double
        
        ''' <summary>
        ''' pct, like cct, has no counterpart in telr.
        ''' </summary>
        Private pctField As Integer
        
        Private payField As Double
        
        Private rtnField As Integer
        
        Private rmtField As Double
        
        Private pntField As Integer
        
        Private pmtField As Double
        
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
        Public Property act() As Integer
            Get
                Return Me.actField
            End Get
            Set
                Me.actField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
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
        Public Property flg() As Integer
            Get
                Return Me.flgField
            End Get
            Set
                Me.flgField = value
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
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fdj() As Integer
            Get
                Return Me.fdjField
            End Get
            Set
                Me.fdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set
                Me.fltField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cct() As Integer
            Get
                Return Me.cctField
            End Get
            Set
                Me.cctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As Integer
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amt() As Double
            Get
                ' As a Double, summed totals can drift in the last digits; for example, 0.1 + 0.2
                ' gives 0.30000000000000004.
                Return Me.amtField
            End Get
            Set
                Me.amtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rct() As Integer
            Get
                Return Me.rctField
            End Get
            Set
                Me.rctField = value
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
        Public Property pct() As Integer
            Get
                Return Me.pctField
            End Get
            Set
                Me.pctField = value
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
        Public Property rtn() As Integer
            Get
                Return Me.rtnField
            End Get
            Set
                Me.rtnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pmt() As Double
            Get
                ' Missing elements read as 0 for every numeric member, so a partially filled
                ' response reports zeros rather than Nothing.
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tellers.wagering.example/")>  _
    Public Class telr
        
        ''' <summary>
        ''' telr is the item type of Tellers.teller, so its class name becomes the element name of
        ''' each array item. Renaming the class changes that name and stops existing telr items from
        ''' binding.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' idx is a Long here, as in ticket and TellerTotals.
        ''' </summary>
        Private idxField As Long
        
        Private tlrField As Integer
        
        ''' <summary>
        ''' pas is a String serialized as plain element text, like the others.
        ''' </summary>
        Private pasField As String
        
        Private typField As String
        
        Private namField As String
        
        Private cmyField As String
        
        Private orgField As String
        
        Private grpField As String
        
        Private venField As String
        
        Private lidField As Long
        
        Private atmField As String
        
        ''' <summary>
        ''' stm and etm are Strings, so they are not parsed or checked as times.
        ''' </summary>
        Private stmField As String
        
        Private etmField As String
        
        Private fdjField As Integer
        
        Private fltField As Double
        
        Private flgField As Integer
        
        Private cdbField As Double
        
        ''' <summary>
        ''' cnt here corresponds by name to cnt in Trans and wager, not to cct in TellerTotals.
        ''' </summary>
        Private cntField As Integer
        
        Private cmtField As Double
        
        Private trnField As Integer
        
        Private amtField As Double
        
        Private rtnField As Integer
        
        Private rmtField As Double
        
        Private pntField As Integer
        
        Private pmtField As Double
        
        ''' <summary>
        ''' act and loc are Integers; loc occurs only in telr.
        ''' </summary>
        Private actField As Integer
        
        Private locField As Integer
        
        ''' <summary>
        ''' pay and rfd are Doubles and rct is an Integer, matching their types in TellerTotals.
        ''' </summary>
        Private payField As Double
        
        Private rctField As Integer
        
        Private rfdField As Double
        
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
        Public Property idx() As Long
            Get
                Return Me.idxField
            End Get
            Set
                Me.idxField = value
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
        Public Property pas() As String
            Get
                Return Me.pasField
            End Get
            Set
                Me.pasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property typ() As String
            Get
                Return Me.typField
            End Get
            Set
                Me.typField = value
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
        Public Property lid() As Long
            Get
                Return Me.lidField
            End Get
            Set
                Me.lidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property atm() As String
            Get
                Return Me.atmField
            End Get
            Set
                Me.atmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stm() As String
            Get
                Return Me.stmField
            End Get
            Set
                Me.stmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property etm() As String
            Get
                Return Me.etmField
            End Get
            Set
                Me.etmField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fdj() As Integer
            Get
                Return Me.fdjField
            End Get
            Set
                Me.fdjField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flt() As Double
            Get
                Return Me.fltField
            End Get
            Set
                Me.fltField = value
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
        Public Property cdb() As Double
            Get
                Return Me.cdbField
            End Get
            Set
                Me.cdbField = value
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
        Public Property cmt() As Double
            Get
                Return Me.cmtField
            End Get
            Set
                Me.cmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trn() As Integer
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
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
        Public Property rtn() As Integer
            Get
                Return Me.rtnField
            End Get
            Set
                Me.rtnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rmt() As Double
            Get
                Return Me.rmtField
            End Get
            Set
                Me.rmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pnt() As Integer
            Get
                Return Me.pntField
            End Get
            Set
                Me.pntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pmt() As Double
            Get
                Return Me.pmtField
            End Get
            Set
                Me.pmtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property act() As Integer
            Get
                Return Me.actField
            End Get
            Set
                Me.actField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property loc() As Integer
            Get
                Return Me.locField
            End Get
            Set
                Me.locField = value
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
        Public Property rct() As Integer
            Get
                Return Me.rctField
            End Get
            Set
                Me.rctField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                ' No member of telr is computed from others, so amt, pay and the other totals hold
                ' only what was set.
                Me.rfdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tellers.wagering.example/")>  _
    Public Class Tellers
        
        ''' <summary>
        ''' Like every class here, Tellers relies on its implicit parameterless constructor, because
        ''' XmlSerializer creates instances through it.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' nts is set separately from teller, and nothing here keeps it equal to the array length.
        ''' A Tellers holding two telr items reports whatever nts was assigned, or 0 if none.
        ''' </summary>
        Private ntsField As Integer
        
        ''' <summary>
        ''' The field holds the array reference given to the setter, so the caller and this object
        ''' share the same array afterward.
        ''' </summary>
        Private tellerField() As telr
        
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
        Public Property nts() As Integer
            Get
                ' Loop bounds taken from nts rather than teller.Length can run past the array when
                ' the two disagree.
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property teller() As telr()
            Get
                ' The array is written as a teller wrapper element whose items are each named telr
                ' after the item type. Nothing omits the wrapper, and reading a missing wrapper
                ' leaves Nothing.
                Return Me.tellerField
            End Get
            Set
                ' Deserialization assigns the finished array here once; an empty wrapper yields a
                ' zero-length array rather than Nothing.
                Me.tellerField = value
            End Set
        End Property
    End Class
    
End Namespace
