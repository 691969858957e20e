Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    ''' <summary>
    ''' Every class in this file follows one pattern. The proxy finishes a call, packs the server's
    ''' return values into an object array, and raises a completed event that carries one of these
    ''' wrappers. The attributes make the debugger step over this code and open the file as code
    ''' rather than in a designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBetsPaidReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the web method's return value, and nothing else in the array is read here.
        ''' The field keeps the very array passed in, so a later change to that array shows through
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This constructor is Friend, so only code in this assembly can build one. On a failed
        ''' call the array may be Nothing, which does no harm as long as every read goes through
        ''' Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState live on the base class. UserState is the token passed
            ' when the call was started, and a handler uses it to tell overlapping calls of the
            ' same method apart.
            MyBase.New(exception, cancelled, userState)
            ' Me selects the field. Without it, the parameter of the same name would be assigned
            ' to itself, the field would stay Nothing, and Result would fail even on a successful
            ' call.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BetsPaidReport
            Get
                ' This check must stay before the array is indexed. If the call failed, it throws
                ' a TargetInvocationException whose InnerException is the original error. If the
                ' call was cancelled, it throws InvalidOperationException. Handlers that must not
                ' throw should test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' This is a plain cast of slot 0. When that slot is Nothing the result is Nothing,
                ' so check for it before reading report fields.
                Return CType(Me.results(0),BetsPaidReport)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetBetsPaidReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetsPaidReportCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetUKPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once by the constructor and read only through Result. The array is not copied, so
        ''' its owner and this object see the same slots.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base constructor call to be the first statement in a constructor.
            ' The base class keeps the three values, and Error, Cancelled and UserState return
            ' them unchanged.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When an error and the cancel flag are both set, the error wins. A
                ' TargetInvocationException is thrown and the cancel is not reported.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string, so compare with care.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetUKPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetUKPotsRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetORGpasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds whatever array was passed in. If that array is empty, Result throws
        ''' IndexOutOfRangeException once the error check has passed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' On success the exception argument is Nothing. A non-Nothing exception here makes
            ' every later read of Result throw.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that tests e.Error IsNot Nothing and e.Cancelled first can read Result
                ' without a Try block, because neither exception can then come from this line.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetORGpasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetORGpasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetExtSymbolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Typed as Object because answers of any type arrive in the same shape. The conversion to
        ''' String happens only when Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The userState given here comes back as UserState on the event, so two calls started
            ' with different tokens can be told apart.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If the call succeeded but the array itself is Nothing, this check passes and the
                ' next line throws NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetExtSymbolCompletedEventHandler(ByVal sender As Object, ByVal e As SetExtSymbolCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetExcSymbolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' No member reads or replaces this field after construction, so Result reads the same slot
        ''' every time.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The cancel flag is stored as given. With cancelled True and no exception, Result
            ' raises InvalidOperationException and never reads the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Worked example: a slot holding the Integer 7 gives the text "7", because the
                ' String conversion accepts simple values. A class instance in the slot raises
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetExcSymbolCompletedEventHandler(ByVal sender As Object, ByVal e As SetExcSymbolCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetLocalRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array length is never checked. Result reads index 0 and assumes there is at least
        ''' one slot.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Nothing is validated here. A Nothing exception and a False cancelled flag are what
            ' mark the call as successful for RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The thrown TargetInvocationException hides the original error type. Catch it and
                ' look at InnerException, or read e.Error directly, to see what failed.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetLocalRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetLocalRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetBaseRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The field is private and has no setter, so only this class's constructor puts data into
        ''' it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' AsyncCompletedEventArgs exposes these values read-only, and nothing in this class
            ' changes them later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check repeats on every read of Result, so reading it twice in a failed
                ' handler throws twice. No result is cached in between.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetBaseRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetBaseRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Any entries after index 0 are kept but never read by this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Because the constructor is Friend, a handler gets a ready-made instance and code in
            ' another assembly cannot build one for a test.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The order matters. Indexing before this check would turn a failed call into an
                ' unrelated NullReferenceException or IndexOutOfRangeException, and the real error
                ' would be lost.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetPotsRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetIEPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Laid out like the other rate-setting classes: one object array whose first slot holds
        ''' the text answer.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the exception as Error without wrapping it. Wrapping
            ' happens only when Result is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Error does not throw, so a handler can log it first and then skip Result
                ' entirely.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetIEPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetIEPotsRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSEPotsRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' If the array's owner later replaces slot 0, Result returns the new value, because a
        ''' reference is stored rather than a copy.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState may be Nothing. The base class accepts it, and UserState then returns
            ' Nothing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Example: cancelled True with exception Nothing raises InvalidOperationException
                ' here. Cancelled False with exception Nothing lets the text in slot 0 through.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetSEPotsRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetSEPotsRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetOrgRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the constructor assigns the field itself. The elements can still change through any
        ''' other reference to the same array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' All three base values are fixed at construction, so they describe this one call and
            ' no other.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Nothing is retried and no default is used on failure. The exception goes to
                ' whoever reads Result.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as the server's text. A Nothing slot returns Nothing, not
                ' an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetOrgRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetOrgRateCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for the asynchronous SetTaxRate call. DebuggerStepThrough makes the debugger
    ''' step over these members. DesignerCategory "code" keeps Visual Studio from opening the class
    ''' in the component designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetTaxRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 of this array is ever read, as the typed Result below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can create these arguments. The
        ''' array is kept by reference, not copied, so later changes to it show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancel flag and the caller's state token.
            ' RaiseExceptionIfNecessary reads the first two, and UserState reads the last.
            MyBase.New(exception, cancelled, userState)
            ' A Nothing array is accepted here without complaint. It fails only if Result later
            ' indexes it on a call that had neither an error nor a cancel.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This check must run before results is touched. A failed call raises its error
                ' here, wrapped in a TargetInvocationException, and a cancelled call raises
                ' InvalidOperationException. The caller therefore never indexes into an array that
                ' may be empty or Nothing. The check runs again on every read of Result, and
                ' nothing is cached.
                Me.RaiseExceptionIfNecessary
                ' Only the first entry is read, and any others are ignored. An empty array raises
                ' IndexOutOfRangeException. A Nothing entry comes back as Nothing, not as an empty
                ' string. A value of another simple type is converted to text rather than failing
                ' the cast.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetTaxRateCompletedEventHandler(ByVal sender As Object, ByVal e As SetTaxRateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSyncFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One slot is enough for this call's String answer, and any further slots are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' No argument is checked. A call that both failed and was cancelled is stored with
            ' both values, and Result reports the error.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that needs the answer more than once can keep Result in a local, since
                ' each read repeats the check and the conversion.
                Me.RaiseExceptionIfNecessary
                ' As with every String result here, a failure or cancel raises first, and a
                ' Nothing answer passes through as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetSyncFileCompletedEventHandler(ByVal sender As Object, ByVal e As SetSyncFileCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read by Result alone. This class never resizes or clears the array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception is kept as given, stack trace included. It is later reachable both as
            ' Error and as the InnerException of the thrown wrapper.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' After this line the call is known to have neither failed nor been cancelled. The
                ' only remaining failures come from the array itself.
                Me.RaiseExceptionIfNecessary
                ' A Nothing answer comes back as Nothing, so test for it before using the text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DeleteVenueCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteVenueCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared as an array of Object so the same storage works for whatever type the answer
        ''' has. Result supplies the typed view.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' From here on the base-class state cannot change, since this class adds no way to
            ' alter Error or Cancelled.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Test the returned text for Nothing before calling methods on it, or a
                ' NullReferenceException follows in the handler.
                Me.RaiseExceptionIfNecessary
                ' Raises on error or cancel before any read. A Nothing entry stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DeleteGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NewTerminalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a Venue or Nothing. Anything else shows up as an exception
        ''' when Result is read, not here.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Storing the values raises nothing. Errors surface only through Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Venue
            Get
                ' The cast returns the object reference held in slot 0, so changes made to the
                ' returned Venue are seen by anything else holding that reference.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. An object of any other type raises
                ' InvalidCastException, because no conversion is attempted for class types.
                Return CType(Me.results(0),Venue)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub NewTerminalCompletedEventHandler(ByVal sender As Object, ByVal e As NewTerminalCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw answer. Its type is not checked until Result converts slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The cancel flag is recorded, but nothing here stops a call. It only changes what
            ' Result does.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that reads Result inside Try should catch TargetInvocationException
                ' and InvalidOperationException, the two types this line can throw.
                Me.RaiseExceptionIfNecessary
                ' Raises first on failure. Otherwise the first entry is returned as text, and
                ' Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub AddGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceBetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read, as a ticket. The array is left unchanged for the life of this
        ''' object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The userState token lets a handler match this completion to the call that started it
            ' when several are pending.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ticket
            Get
                ' When this throws, no ticket is produced. A handler that skips Result when Error
                ' is set never sees a partly read ticket from this class.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing, so no ticket is returned and no error is raised.
                ' An object of the wrong type raises InvalidCastException.
                Return CType(Me.results(0),ticket)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub PlaceBetCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceBetCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class lstBetStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private storage for the answer. Result is the only way out of this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Friend access plus MyBase.New means instances come only from this assembly, with
            ' their error state already set.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException here, before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Failure or cancel raises before this cast. A Nothing entry is returned as
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub lstBetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As lstBetStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBetStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' After a successful call, slot 0 holds a Trans object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception, cancel flag and token go to the base class, so the standard
            ' AsyncCompletedEventArgs members report them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Trans
            Get
                ' Worked case: exception set and cancelled False gives a TargetInvocationException
                ' with that exception inside, and Trans is never cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. A value of another type raises
                ' InvalidCastException rather than converting.
                Return CType(Me.results(0),Trans)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetBetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCashReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three classes in this file return Transactions: this one, GetEditTransactions and
        ''' GetOuts. Each keeps its own array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState become available as soon as this returns, before any
            ' handler runs.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Transactions
            Get
                ' A failed call raises here, before the Transactions cast is tried.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. A mismatched type raises InvalidCastException.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetCashReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetCashReportCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVoucherReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stored untouched. The conversion to Vouchers waits until Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception is not thrown here. The constructor only records it for later reads.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Vouchers
            Get
                ' Where Error is set, reading Result in the handler throws from this line. Test
                ' Error first when the report is optional.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the entry is Nothing. Any other type raises
                ' InvalidCastException.
                Return CType(Me.results(0),Vouchers)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetVoucherReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetVoucherReportCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTaxesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the Taxes object in slot 0 matters to this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' If both exception and cancelled are given, Error and Cancelled each report their
            ' value, but Result reports only the error.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Taxes
            Get
                ' No part of the array is touched until this check has passed.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. A wrong type raises InvalidCastException instead
                ' of converting.
                Return CType(Me.results(0),Taxes)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetTaxesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTaxesCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ticketPayedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The answer is kept in raw form. Result converts it to text on each read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token passed here is the same object handed back as UserState, not a copy.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A Nothing exception and a False cancel flag let execution reach the text
                ' conversion below.
                Me.RaiseExceptionIfNecessary
                ' Raises on failure or cancel first. A Nothing answer stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ticketPayedCompletedEventHandler(ByVal sender As Object, ByVal e As ticketPayedCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVensCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a vensClass instance.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' All bookkeeping for the call's outcome lives in the base class. This class adds only
            ' the answer array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As vensClass
            Get
                ' On a failed call this throws first, so the vensClass cast runs only for a
                ' successful one.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. Another type raises InvalidCastException.
                Return CType(Me.results(0),vensClass)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetVensCompletedEventHandler(ByVal sender As Object, ByVal e As GetVensCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One Community object, or Nothing, is read from slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the three arguments as given and changes none of them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Community
            Get
                ' Reading Result in a loop repeats this check each time, which costs little
                ' because the stored flags never change.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing entry. A mismatched type raises
                ' InvalidCastException.
                Return CType(Me.results(0),Community)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetCommunityCompletedEventHandler(ByVal sender As Object, ByVal e As GetCommunityCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SingleRaceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A Race object or Nothing is read from slot 0 by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' When cancelled is True, no result should be read, and Result enforces this by
            ' throwing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Race
            Get
                ' Wrapping the error means Result throws TargetInvocationException even when the
                ' original was, for example, a WebException. Unwrap it through InnerException.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing, so no race is returned and no error is raised.
                Return CType(Me.results(0),Race)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SingleRaceCompletedEventHandler(ByVal sender As Object, ByVal e As SingleRaceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class notifyRaceOfficialCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Text answer storage. Index 0 is the only one read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Friend construction keeps the outcome fixed from the moment the event is raised.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Both failure modes are dealt with before the text is touched.
                Me.RaiseExceptionIfNecessary
                ' A failed or cancelled call raises before this line. A Nothing answer is returned
                ' as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub notifyRaceOfficialCompletedEventHandler(ByVal sender As Object, ByVal e As notifyRaceOfficialCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AccountInfoROSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an accountClass instance or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception, if any, is later rethrown wrapped rather than as itself.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As accountClass
            Get
                ' A handler that catches InvalidOperationException here knows the call was
                ' cancelled and did not fail.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. An object of another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),accountClass)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub AccountInfoROSCompletedEventHandler(ByVal sender As Object, ByVal e As AccountInfoROSCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getJackpotCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet reference in slot 0. The DataSet is not cloned.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The stored values stay as passed. Nothing about the DataSet is checked at
            ' construction.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failure raises here, so the DataSet cast runs only after a call that completed
                ' normally.
                Me.RaiseExceptionIfNecessary
                ' The DataSet is handed back exactly as received. A Nothing entry gives Nothing,
                ' so check for it before reading Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub getJackpotCompletedEventHandler(ByVal sender As Object, ByVal e As getJackpotCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBetsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A BetsReport object or Nothing is expected in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The cancel flag stored here is what makes Result raise InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BetsReport
            Get
                ' Error is checked before Cancelled, so a failed call that was also cancelled
                ' reports the failure.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing entry. Any other type raises InvalidCastException.
                Return CType(Me.results(0),BetsReport)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetBetsReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetBetsReportCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEditTransactionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Separate storage from the other Transactions results. Nothing is shared between
        ''' instances.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three base values are the only state besides the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Transactions
            Get
                ' Only a call with no error and no cancel gets past this line.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the cash report. A Nothing entry gives Nothing, and a wrong type
                ' raises InvalidCastException.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetEditTransactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEditTransactionsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class transferLogWriteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw answer storage for this call, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A successful call passes Nothing and False for the first two, which is what lets
            ' Result read the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' TargetInvocationException from this line carries the real error in
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' Raises on error or cancel first. A Nothing entry stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub transferLogWriteCompletedEventHandler(ByVal sender As Object, ByVal e As transferLogWriteCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class transferFundsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold an Ibalance object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token passed here lets a handler tell which request this balance answers when
            ' several are pending.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Ibalance
            Get
                ' The Ibalance is read only after this check, so a failed call never produces a
                ' balance object.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. An object that is not an Ibalance raises
                ' InvalidCastException.
                Return CType(Me.results(0),Ibalance)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub transferFundsCompletedEventHandler(ByVal sender As Object, ByVal e As transferFundsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerLogCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw answer holder, converted to String by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Construction never throws for a failed call. The failure waits inside the base
            ' class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call stops here with InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' A failure raises before this line. Otherwise the text is returned, with Nothing
                ' kept as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerLockCompletedEventHandler(ByVal sender As Object, ByVal e As tellerLockCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerTillSweepCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Storage for the String answer in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' All three base values can be read at once. Only Result enforces success.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Worked example: exception Nothing and cancelled True give
                ' InvalidOperationException, and exception set with cancelled False gives
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Raises first on error or cancel. A Nothing answer is returned as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerTillSweepCompletedEventHandler(ByVal sender As Object, ByVal e As tellerTillSweepCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerTillDropCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is read, so any other entries make no difference to the answer.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The same outcome values reach the handler through Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' After this line the answer is converted with VB's String rules, so a number in
                ' the slot becomes its text.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry is returned as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerTillDropCompletedEventHandler(ByVal sender As Object, ByVal e As tellerTillDropCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the answer for the add call as an untyped array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A Nothing userState is allowed, and UserState then returns Nothing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call never reaches the array, so an empty array in that case causes no
                ' second exception.
                Me.RaiseExceptionIfNecessary
                ' A failure or cancel raises before this cast. Nothing passes through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerAddCompletedEventHandler(ByVal sender As Object, ByVal e As tellerAddCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerDeleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private array read only by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The constructor records the outcome. It performs no work of its own.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Error directly avoids this throw when a handler only needs to know
                ' whether the call worked.
                Me.RaiseExceptionIfNecessary
                ' Raises on error first. A Nothing answer stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As tellerDeleteCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerEndShiftCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the answer text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The stored exception stays reachable through Error for the life of this object.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' On success nothing is thrown here, and the cost of a read is the conversion
                ' below.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry is returned as Nothing. Check for it before comparing the text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerEndShiftCompletedEventHandler(ByVal sender As Object, ByVal e As tellerEndShiftCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a boxed Boolean or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The cancel flag and exception decide whether the Boolean is ever read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A cancelled call throws here rather than answering False.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing in results(0) into False, so a missing answer reads the
                ' same as an answer of False. Callers cannot tell "no such teller" from "no value
                ' came back."
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerExistsCompletedEventHandler(ByVal sender As Object, ByVal e As tellerExistsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellersAvailableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Tellers object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome. This class keeps only the answer.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tellers
            Get
                ' A handler that ignores Error will see the failure as an exception here.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. Another type raises InvalidCastException.
                Return CType(Me.results(0),Tellers)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellersAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As tellersAvailableCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerStartCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Terminal object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A Terminal in the array is kept by reference, and nothing is cloned.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Terminal
            Get
                ' The Terminal cast below runs only when this check has passed.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing entry. A mismatched type raises
                ' InvalidCastException.
                Return CType(Me.results(0),Terminal)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerStartCompletedEventHandler(ByVal sender As Object, ByVal e As tellerStartCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerSetupVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Recording an exception here has no effect until Result is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error takes precedence over Cancelled when both are set.
                Me.RaiseExceptionIfNecessary
                ' Raises on failure or cancel first. A Nothing answer stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerSetupVenueCompletedEventHandler(ByVal sender As Object, ByVal e As tellerSetupVenueCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerResetFloatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call. Index 0 is the one read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three outcome values are stored once and never changed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler can test e.Cancelled to predict whether this line will throw
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry is returned as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerResetFloatCompletedEventHandler(ByVal sender As Object, ByVal e As tellerResetFloatCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerResetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private answer storage, read only by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' No exception is raised during construction, whatever arguments are given.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When both flags are clear this line does nothing and the text is returned.
                Me.RaiseExceptionIfNecessary
                ' Failure raises before this cast. Nothing passes through as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerResetCompletedEventHandler(ByVal sender As Object, ByVal e As tellerResetCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerSyncTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a TellerTotals object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The call's outcome is fixed here for the base-class members.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TellerTotals
            Get
                ' A TellerTotals is never cast when the call failed.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. A wrong type raises InvalidCastException.
                Return CType(Me.results(0),TellerTotals)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerSyncTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As tellerSyncTotalsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerGetTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the same kind of TellerTotals answer as the sync class, in its own array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Both TellerTotals classes keep their outcome the same way, through the base
            ' constructor.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TellerTotals
            Get
                ' Failure or cancel raises here before the TellerTotals slot is read.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the sync call. A Nothing entry gives Nothing, and another type
                ' raises InvalidCastException.
                Return CType(Me.results(0),TellerTotals)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerGetTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As tellerGetTotalsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class tellerChangePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The error stored here is shown to the handler only through Error or the wrapped
            ' exception.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' TargetInvocationException and InvalidOperationException are the only exceptions
                ' this line itself throws.
                Me.RaiseExceptionIfNecessary
                ' Raises on error or cancel first. A Nothing answer stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub tellerChangePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As tellerChangePasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class newLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the answer text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A successful call stores Nothing as the exception, which is what Result checks for.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading e.Error first avoids the wrapped exception entirely.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry is returned as Nothing. Check for it before use.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub newLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As newLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ticketDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a tellerTicket object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Friend construction means the tellerTicket answer arrives only through an event
            ' raised in this assembly.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As tellerTicket
            Get
                ' Only a successful call gets past this line to the tellerTicket cast.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry gives Nothing. An object of another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),tellerTicket)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ticketDetailCompletedEventHandler(ByVal sender As Object, ByVal e As ticketDetailCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLidVenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class returns the same tellerTicket type as the ticket detail class, from its own
        ''' array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome of this call is kept apart from any other call in progress.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As tellerTicket
            Get
                ' Cancelled calls stop here with InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the ticket detail. Nothing gives Nothing, and a mismatched type
                ' raises InvalidCastException.
                Return CType(Me.results(0),tellerTicket)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetLidVenCompletedEventHandler(ByVal sender As Object, ByVal e As GetLidVenCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTicketsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an array of Object, not the elements themselves.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token lets a handler match this list of tickets to the request it started.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object()
            Get
                ' Array covariance means a String array in slot 0 also passes the cast below, and
                ' writing a non-String element into the returned array then raises
                ' ArrayTypeMismatchException.
                Me.RaiseExceptionIfNecessary
                ' The elements come back typed only as Object, so each one must be cast by the
                ' caller. A Nothing entry returns Nothing rather than an empty array.
                Return CType(Me.results(0),Object())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetTicketsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTicketsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome for the base-class members and nothing more.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call raises here, so no text is produced.
                Me.RaiseExceptionIfNecessary
                ' Raises on failure or cancel first. A Nothing answer is returned as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DeleteUserCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a UserInfo object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception and cancel flag stored here decide whether Result can be read at all.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UserInfo
            Get
                ' A cancelled or failed call throws here, before the UserInfo slot is touched.
                Me.RaiseExceptionIfNecessary
                ' This is a direct reference cast. Nothing gives Nothing, a UserInfo comes back as
                ' the same instance, and any other object raises InvalidCastException.
                Return CType(Me.results(0),UserInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetUserStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Separate storage from the other UserInfo class. The two never share an array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three outcome values are kept unchanged for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UserInfo
            Get
                ' When an error is stored, this raises TargetInvocationException with that error
                ' as InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns the UserInfo in slot 0 by reference. Check it for Nothing before reading
                ' its members, since a Nothing slot raises no error.
                Return CType(Me.results(0),UserInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As GetLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call, read only by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Construction records the outcome and never throws, even when an exception is passed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Failure and cancel are both dealt with here, so the conversion below runs only
                ' after success.
                Me.RaiseExceptionIfNecessary
                ' Conversion follows VB's String rules: Nothing stays Nothing, True becomes
                ' "True", the Integer 42 becomes "42", and an object with no String conversion
                ' raises InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub AddLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As AddLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetLoginPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw answer until Result converts slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token passed in is returned unchanged as UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check runs again on each read, so Result can be read more than once with the
                ' same outcome.
                Me.RaiseExceptionIfNecessary
                ' The text in slot 0 is returned as is. A Nothing slot returns Nothing, so test
                ' with Is Nothing before calling string methods.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetLoginPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetLoginPasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MultiLegCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the numeric answer, boxed as an Object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome values stored here gate the numeric conversion in Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed call raises here, so the number below is never read after a failure.
                Me.RaiseExceptionIfNecessary
                ' This uses VB's numeric conversion, not a plain cast. Nothing becomes 0, the text
                ' "12" becomes 12, a Double 2.5 becomes 2 and 3.5 becomes 4 (rounding to even),
                ' True becomes -1, and a Long above 2147483647 raises OverflowException. A result
                ' of 0 therefore cannot be told apart from a missing answer.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub MultiLegCompletedEventHandler(ByVal sender As Object, ByVal e As MultiLegCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBelsavikDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage. Index 0 holds the text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The constructor only records the outcome and the token.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancelled calls raise InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' The value comes back exactly as text. This class does no date parsing or
                ' checking, so the handler must parse it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub getBelsavikDateCompletedEventHandler(ByVal sender As Object, ByVal e As getBelsavikDateCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class enLogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private answer storage, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception, if any, stays inside the base class until Result or Error is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Both failure modes raise before the conversion below.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and a simple value such as the Integer 3 comes back as
                ' the text "3".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub enLogCompletedEventHandler(ByVal sender As Object, ByVal e As enLogCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVenueSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a VenueSummary object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Three outcome values, one answer array. There is no other state.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VenueSummary
            Get
                ' The VenueSummary slot is read only after this check passes.
                Me.RaiseExceptionIfNecessary
                ' A reference cast. A VenueSummary comes back as the same instance, Nothing gives
                ' Nothing, and another type raises InvalidCastException.
                Return CType(Me.results(0),VenueSummary)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetVenueSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetVenueSummaryCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDayReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a DayReport object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base-class storage of the outcome, the same as in every other class here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DayReport
            Get
                ' A failure raises here before the DayReport cast.
                Me.RaiseExceptionIfNecessary
                ' Returns the DayReport reference from slot 0. A Nothing slot passes through
                ' without error, so check it before reading report fields.
                Return CType(Me.results(0),DayReport)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetDayReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetDayReportCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOutsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Third holder of a Transactions answer, with its own separate array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome values kept for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Transactions
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to Transactions. Nothing gives Nothing, and any other type
                ' raises InvalidCastException.
                Return CType(Me.results(0),Transactions)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetOutsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDateSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a DateSummary object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The stored cancel flag is what later makes Result throw InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DateSummary
            Get
                ' A failed call raises TargetInvocationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns the DateSummary in slot 0 by reference. Another type raises
                ' InvalidCastException, and Nothing gives Nothing.
                Return CType(Me.results(0),DateSummary)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetDateSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetDateSummaryCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTerminalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Terminals object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the outcome. Nothing is checked or thrown at this point.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Terminals
            Get
                ' Only a call with no error and no cancel continues past this line.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to Terminals. A Nothing slot returns Nothing without error, so
                ' test it before use.
                Return CType(Me.results(0),Terminals)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetTerminalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTerminalsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPinMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read only by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three outcome values are kept as given.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Failure or cancel raises here, before the text is read.
                Me.RaiseExceptionIfNecessary
                ' The slot is converted with VB's String rules. Nothing stays Nothing and a number
                ' becomes its text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub AddPinMapCompletedEventHandler(ByVal sender As Object, ByVal e As AddPinMapCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSoccerResultsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a SoccerResults object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token comes back unchanged as UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SoccerResults
            Get
                ' A failed call never reaches the SoccerResults cast.
                Me.RaiseExceptionIfNecessary
                ' A reference cast. SoccerResults comes back as the same instance, Nothing as
                ' Nothing, and another type raises InvalidCastException.
                Return CType(Me.results(0),SoccerResults)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetSoccerResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoccerResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DORLERIAAccountSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome values are fixed here for the rest of this object's life.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as text. Nothing stays Nothing, and a simple value is converted
                ' rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DORLERIAAccountSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As DORLERIAAccountSummaryCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateAccountROSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private answer storage. Index 0 is the only one read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Construction never fails for a failed call. The error is kept for Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error wins over Cancelled when both are set.
                Me.RaiseExceptionIfNecessary
                ' The text answer is returned as it is, with Nothing passed through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateAccountROSCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAccountROSCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateVenueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the exception, cancel flag and token for the base-class members.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call raises TargetInvocationException here, with the real error inside.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing. Test for it before calling methods on the returned text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateVenueCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateVenueCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call, not shared with any other instance.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome recorded here cannot be changed later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Both failure modes raise here before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' The slot is converted to text with VB's String rules, so Boolean True becomes
                ' "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTransactionCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRaceResultEXZCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a RaceResult object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three outcome values are passed straight to the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RaceResult
            Get
                ' The RaceResult slot is read only after this check passes.
                Me.RaiseExceptionIfNecessary
                ' A reference cast. Nothing gives Nothing, and another type raises
                ' InvalidCastException rather than being converted.
                Return CType(Me.results(0),RaceResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetRaceResultEXZCompletedEventHandler(ByVal sender As Object, ByVal e As GetRaceResultEXZCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetToteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Tote object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Keeps the outcome and the token for the handler.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tote
            Get
                ' A cancelled call raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns the Tote instance in slot 0 by reference. Changes made to it are seen by
                ' anything else holding the same object.
                Return CType(Me.results(0),Tote)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetToteCompletedEventHandler(ByVal sender As Object, ByVal e As GetToteCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTrackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a Tracks object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Nothing is validated at construction. The stored outcome is checked only by Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Tracks
            Get
                ' A failed call raises here, and the Tracks cast never runs.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to Tracks. Nothing gives Nothing, and a mismatched type raises
                ' InvalidCastException.
                Return CType(Me.results(0),Tracks)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetTrackCompletedEventHandler(ByVal sender As Object, ByVal e As GetTrackCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetWinTaxFactorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome values stored here decide whether the answer can be read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled, so a failure is always the one reported.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as text, and no number is parsed. A Nothing slot returns
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetWinTaxFactorCompletedEventHandler(ByVal sender As Object, ByVal e As SetWinTaxFactorCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetSaleTaxFactorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token comes back unchanged as UserState for matching calls.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed or cancelled call raises here.
                Me.RaiseExceptionIfNecessary
                ' The answer is returned as text only. A handler that needs a number must parse
                ' it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetSaleTaxFactorCompletedEventHandler(ByVal sender As Object, ByVal e As SetSaleTaxFactorCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetTerminalFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private answer storage. Index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three base values are fixed at construction.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Neither the flag nor the text is read when the call failed.
                Me.RaiseExceptionIfNecessary
                ' The slot is converted to text with VB's String rules. A Boolean True in the slot
                ' becomes "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetTerminalFlagCompletedEventHandler(ByVal sender As Object, ByVal e As SetTerminalFlagCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setJobBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage, read only by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Keeps the outcome for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failure raises TargetInvocationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns the text in slot 0. Nothing is returned as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub setJobBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As setJobBalanceCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetGRPpasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Construction records the outcome and raises nothing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' The text answer is returned without any change beyond the String conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetGRPpasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetGRPpasswordCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private answer storage, read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The stored token lets a handler match replies to the calls that produced them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Both failure modes raise here before the answer is read.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing. A simple value becomes its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SendMessageCompletedEventHandler(ByVal sender As Object, ByVal e As SendMessageCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage. Index 0 holds the text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome values kept as given for the base-class members.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When an error is stored, this raises TargetInvocationException with that error
                ' inside.
                Me.RaiseExceptionIfNecessary
                ' The text is returned as is, and Nothing is passed through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ResetProgramCompletedEventHandler(ByVal sender As Object, ByVal e As ResetProgramCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetCommunityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call, read only by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The constructor records the outcome and never throws.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Converted with VB's String rules. An object with no String conversion raises
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ResetCommunityCompletedEventHandler(ByVal sender As Object, ByVal e As ResetCommunityCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetupGWSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private answer storage. Index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Keeps the three outcome values for the handler.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call raises here, before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                ' The text answer comes back with Nothing kept as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetupGWSCompletedEventHandler(ByVal sender As Object, ByVal e As SetupGWSCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GETInedaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Answer storage for this call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome values fixed at construction.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as text. Simple values are converted rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GETInedaCompletedEventHandler(ByVal sender As Object, ByVal e As GETInedaCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPoolsReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a PoolsReport object or Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The token and outcome are kept for the standard base-class members.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PoolsReport
            Get
                ' A failed call raises here, before the PoolsReport cast.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to PoolsReport. Nothing gives Nothing, and another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),PoolsReport)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub GetPoolsReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetPoolsReportCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetTermialKeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an answer of any type, since Result does no typing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome values are stored for the base class, the same as in the typed classes.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' Even with an untyped answer, failure and cancel still raise here first.
                Me.RaiseExceptionIfNecessary
                ' Converting to Object changes nothing. The slot comes back as is, a boxed number
                ' stays boxed, and Nothing stays Nothing, so the caller must check its type before
                ' use.
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ResetTermialKeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As ResetTermialKeepAliveCompletedEventArgs)
    
End Namespace
