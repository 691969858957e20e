' Data types for a web service's transfer list and for the event raised when an asynchronous call
' for that list completes. transferinfo holds one transfer record. TransfersClass carries an array
' of those records plus two other values. When the call completes, GetTransfersCompletedEventArgs
' receives the raw results array and exposes its first element as a TransfersClass to handlers
' declared with GetTransfersCompletedEventHandler. XmlSerializer reads and writes the public
' properties. Since no element attributes are given, each XML element name equals its property
' name.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.galnorex.com/")>  _
    Partial Public Class transferinfo
        Inherits Object
        
        ''' <summary>
        ''' The private fields only back the public properties. Renaming a property changes its XML
        ''' element name, and messages written with the old name would no longer bind.
        ''' </summary>
        Private exmField As String
        
        ''' <summary>
        ''' Date, Long and Double are value types with no companion specified flag. A missing
        ''' element therefore deserializes as DateTime.MinValue or 0, the same as an explicit zero.
        ''' </summary>
        Private datField As Date
        
        Private srcField As Long
        
        Private svnField As String
        
        Private pbsField As Double
        
        Private debField As Double
        
        Private dstField As Long
        
        Private crdField As Double
        
        Private dvnField As String
        
        Private pbdField As Double
        
        Private resField As String
        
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
        Public Property dat() As Date
            Get
                Return Me.datField
            End Get
            Set
                Me.datField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property src() As Long
            Get
                Return Me.srcField
            End Get
            Set
                Me.srcField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property svn() As String
            Get
                Return Me.svnField
            End Get
            Set
                Me.svnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pbs() As Double
            Get
                Return Me.pbsField
            End Get
            Set
                Me.pbsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deb() As Double
            Get
                Return Me.debField
            End Get
            Set
                Me.debField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dst() As Long
            Get
                Return Me.dstField
            End Get
            Set
                Me.dstField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property crd() As Double
            Get
                Return Me.crdField
            End Get
            Set
                Me.crdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dvn() As String
            Get
                Return Me.dvnField
            End Get
            Set
                Me.dvnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pbd() As Double
            Get
                Return Me.pbdField
            End Get
            Set
                Me.pbdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property res() As String
            Get
                Return Me.resField
            End Get
            Set
                Me.resField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.galnorex.com/")>  _
    Partial Public Class TransfersClass
        Inherits Object
        
        Private exmField As String
        
        Private ntsField As Integer
        
        ''' <summary>
        ''' trx stays Nothing when the message holds no records. Nothing here keeps nts equal to
        ''' trx.Length, so callers should check both.
        ''' </summary>
        Private trxField() As transferinfo
        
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
                Return Me.ntsField
            End Get
            Set
                Me.ntsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trx() As transferinfo()
            Get
                Return Me.trxField
            End Get
            Set
                Me.trxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTransfersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array of values passed in by the asynchronous call. Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly creates these arguments. The
        ''' exception, cancel flag and caller state go to AsyncCompletedEventArgs, which exposes
        ''' them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TransfersClass
            Get
                ' The base method throws if the call failed or was cancelled, so reading Result in
                ' those cases raises an exception instead of returning Nothing. Check Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing. An element of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),TransfersClass)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
    Public Delegate Sub GetTransfersCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransfersCompletedEventArgs)
    
End Namespace
