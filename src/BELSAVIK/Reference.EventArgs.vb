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
    ''' Carries the outcome of one asynchronous makeBetViewPDF call. Error, Cancelled and UserState
    ''' come from the base class, and Result is only meaningful when Error is Nothing and Cancelled
    ''' is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeBetViewPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' These are the call's return values as an untyped array. Only element 0 is ever read, so
        ''' any further elements are ignored.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend means only code in this assembly can build these arguments. The array reference
        ''' is stored as is, not copied, so a later change to that array by the creator shows up
        ''' through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Exception and cancelled must reach the base class, because RaiseExceptionIfNecessary
            ' reads them from there. Dropping them would make a failed call look successful.
            MyBase.New(exception, cancelled, userState)
            ' The parameter has the same name as the field, so Me. is what sends the value to the
            ' field. Without it the line would assign the parameter to itself, the field would
            ' stay Nothing, and a later read of Result on a successful call would throw
            ' NullReferenceException.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This throws a TargetInvocationException wrapping Error when the call failed, and
                ' an InvalidOperationException when it was cancelled. Handlers should test e.Error
                ' and e.Cancelled before reading Result to avoid the throw.
                Me.RaiseExceptionIfNecessary()
                ' A Nothing element gives Nothing. A non-string element is converted by Visual
                ' Basic rules, so an Integer 42 would read as "42". A results array that is
                ' Nothing or empty throws here instead.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeBetViewPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeBetViewPDFCompletedEventArgs)

    ''' <summary>
    ''' Same pattern for the makeCashSummaryPDF call. Result throws if the call failed or was
    ''' cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeCashSummaryPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The constructor is the only code in this class that writes this field. Its value is
        ''' therefore fixed for the object's life, even though the field is not declared ReadOnly.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend scope limits creation to this assembly. Code elsewhere can receive these
        ''' arguments through the handler delegate below, but it cannot build one, for example to
        ''' raise the completion event itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires MyBase.New to be the first statement of a constructor. The
            ' base state Error, Cancelled and UserState is therefore set before the results field
            ' is filled.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The failure and cancellation check must stay ahead of the array read. Without
                ' it, a failed call could return Nothing or throw on a missing results array.
                Me.RaiseExceptionIfNecessary()
                ' CType from Object to String follows Visual Basic conversion rules rather than
                ' acting as a plain cast. A Boolean True element reads as "True" instead of
                ' throwing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeCashSummaryPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCashSummaryPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeCashReportPDF call, with the same rule that Result is read only after
    ''' checking Error and Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeCashReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The field is typed as an array of Object so one array shape can carry any return value.
        ''' The String type only appears when Result converts element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' userState is not inspected here. It passes untouched to the base class and comes back as
        ''' e.UserState, which lets a handler tell apart two makeCashReportPDF calls that are
        ''' running at the same time.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If both an error and a cancellation were recorded, the error wins. The base
                ' check tests Error first, so the caller sees a TargetInvocationException rather
                ' than an InvalidOperationException.
                Me.RaiseExceptionIfNecessary()
                ' Result is not cached, so each read repeats the failure check and the conversion.
                ' A handler that needs the value several times can read it once into a local
                ' variable.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeCashReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCashReportPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTracksReportPDF call. Only the first returned value is exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTracksReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array's length is not checked at construction. A Nothing or zero-length array is
        ''' only noticed when Result indexes it.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The exception argument can be any exception type. The base class wraps it rather than
        ''' rethrowing it, so the stack trace of the original failure survives inside
        ''' InnerException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Without this call, a cancelled request whose results array happened to be filled
                ' would look like a normal completion to the handler.
                Me.RaiseExceptionIfNecessary()
                ' Reading element 0 of a zero-length array throws IndexOutOfRangeException, and a
                ' Nothing array throws NullReferenceException. Both cases surface here, not at
                ' construction.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTracksReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTracksReportPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTransactionsPDF call. The results array is kept by reference, not copied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTransactionsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The field is declared as an array of Object so it can carry a result of any type. This
        ''' class only ever reads it as a String.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Passing cancelled as True with exception as Nothing is the cancellation case. The base
        ''' class keeps both values and exposes them as the read-only Cancelled and Error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that catches the exception thrown here finds the service failure in
                ' the InnerException of the TargetInvocationException. That is the same object
                ' e.Error returns.
                Me.RaiseExceptionIfNecessary()
                ' An empty-string element and a Nothing element give different results, "" and
                ' Nothing. String.IsNullOrEmpty covers both when checking for missing output.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransactionsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeCIDTransactionsPDF call, following the same Result rules as the classes
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeCIDTransactionsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only Result reads this array. The base class never sees it, so Error and Cancelled say
        ''' nothing about whether it holds a value.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' All four arguments are required, because no overload omits userState. A creator with no
        ''' state passes Nothing, which reads back as e.UserState being Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check reads only base-class state, never the results array, so it runs
                ' without error even when the array is Nothing.
                Me.RaiseExceptionIfNecessary()
                ' An exception thrown here leaves the handler at the point where Result is read,
                ' unless the handler catches it. Any work after that point in the handler is then
                ' skipped.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeCIDTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeCIDTransactionsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTransactionsDatePDF call. Result throws instead of returning when Error
    ''' is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTransactionsDatePDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' No member can replace this array after construction. Each instance therefore stands for
        ''' exactly one completed call and cannot be reused for another.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor does no validation. A results array and an exception can both be
        ''' supplied, and the exception still takes effect when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A Char element converts to a one-character string, because CType with an Object
                ' source uses runtime Visual Basic conversion rather than a type check.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTransactionsDatePDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransactionsDatePDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTransactionsVenuePDF call. Result throws InvalidOperationException when
    ''' the call was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTransactionsVenuePDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The base class keeps the userState reference it is given. A mutable object passed as
        ''' state is the same instance the handler sees, so changes made to it before completion
        ''' show up in e.UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The InvalidOperationException raised for a cancelled call carries no inner
                ' exception, unlike the failure case. A handler can tell the two apart by
                ' exception type.
                Me.RaiseExceptionIfNecessary()
                ' The conversion runs after the state check. An element that cannot become a
                ' String, such as an arbitrary object, throws InvalidCastException only when the
                ' call succeeded.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTransactionsVenuePDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransactionsVenuePDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeEntriesPDF call. Only element 0 of the results is exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeEntriesPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The object built here is the e argument that a makeEntriesPDFCompletedEventHandler
        ''' receives.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Removing this line would let Result return a value for a cancelled call, so it
                ' has to stay the first statement of the getter.
                Me.RaiseExceptionIfNecessary()
                ' Element 0 is read fresh on every access. Two reads give different values only if
                ' the array's creator changed element 0 in between.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeEntriesPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeEntriesPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeOutsPDF call, with the same check-then-read order in Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeOutsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' No Result value is computed here, and all conversion waits for the property getter.
        ''' Building the object with bad data therefore never throws at this point.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Every Result getter in this namespace starts with this call. Code moved above it
                ' would run even for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary()
                ' A Long 7 element becomes "7", and a Nothing element stays Nothing rather than
                ' becoming an empty string.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeOutsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeOutsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeDayReportPDF call. Result is Nothing when the first returned value is
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeDayReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' At this point exceptions are stored, not thrown. A failure only becomes an exception
        ''' when a handler reads Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Because this line throws, the Nothing result described above can only happen for
                ' a completed call whose first value really was Nothing.
                Me.RaiseExceptionIfNecessary()
                ' To tell an empty report from a missing one, compare with Is Nothing rather than
                ' =. In Visual Basic string comparison, "" = Nothing is True.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeDayReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeDayReportPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeVenueListPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeVenueListPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The parameter order is the base constructor's order with results added in front:
        ''' exception, then cancelled, then userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary is protected, so only derived classes such as this one
                ' can call it. Handlers use e.Error and e.Cancelled instead.
                Me.RaiseExceptionIfNecessary()
                ' With Option Strict Off at the top of this file, an implicit conversion would
                ' also compile here. The explicit CType keeps the narrowing from Object visible.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeVenueListPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeVenueListPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTaxesPDF call. Read Result only after checking Error and Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTaxesPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' exception may be Nothing on success. The base class treats Nothing as no error, so
        ''' e.Error is Nothing for a successful makeTaxesPDF call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that reads e.Result inside Try with Catch ex As
                ' System.Reflection.TargetInvocationException can log ex.InnerException and carry
                ' on.
                Me.RaiseExceptionIfNecessary()
                ' A successful call can still return Nothing here. A caller that writes the text
                ' to a file or a control should check for Nothing first.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTaxesPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTaxesPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeComTotalsPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeComTotalsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' From outside, the object cannot be changed. Error, Cancelled and UserState are read-only
        ''' in the base class, Result has no setter, and this field is private.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' An Integer 0 element reads as "0", not as Nothing or an empty string. A numeric
                ' zero from the service is still a non-empty result.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeComTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeComTotalsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeOrgTotalsPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeOrgTotalsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Nothing here checks that cancelled and exception agree. A True cancelled flag with a
        ''' non-Nothing exception is stored as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A String element comes back as the same instance, because converting a String to
                ' String needs no new object.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeOrgTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeOrgTotalsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeGrpTotalsPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeGrpTotalsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState can be any object, including Nothing. This class never reads it and only
        ''' forwards it to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' If element 0 were a Boolean, this would read "False" or "True" rather than
                ' throwing. The getter does not check the element's runtime type.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeGrpTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeGrpTotalsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeVenTotalsPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeVenTotalsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Creating one of these never calls the service. It only records the outcome of a call
        ''' that has already finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' Result and e.Error exclude each other. Whenever e.Error is set, reading Result
                ' throws, so a handler never gets both a value and an error.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeVenTotalsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeVenTotalsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTransfersReportPDF call. Only the first returned value is exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTransfersReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The cancelled flag is stored as given. A True value makes every later read of Result
        ''' throw, whatever the results array holds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' If element 0 were an array of strings, the conversion to String would throw
                ' InvalidCastException rather than join the strings.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTransfersReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTransfersReportPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTillDropSweepPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTillDropSweepPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Passing the exception to the base class is what makes e.Error non-Nothing for a failed
        ''' call. The results array has no bearing on it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The getter reads the shared array on each access. A handler that stores e and
                ' reads Result later sees element 0 as it is then, not as it was at completion.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTillDropSweepPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTillDropSweepPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTellerCashReportPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTellerCashReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Any of the four arguments can be Nothing or False without an exception at this point.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A plain property read can throw here. A debugger watch that evaluates e.Result
                ' on a failed call shows the exception rather than a value.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTellerCashReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerCashReportPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTellerCashSummaryPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTellerCashSummaryPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' No trimming or other clean-up is done. Leading and trailing spaces in the
                ' returned text come through as sent.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTellerCashSummaryPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerCashSummaryPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTellerTransactionsPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTellerTransactionsPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' As a Friend member of a Public class, this constructor is hidden from other assemblies
        ''' even though the class itself is visible to them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTellerTransactionsPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerTransactionsPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTellerTransactionsVenuePDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTellerTransactionsVenuePDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This check only reads the stored flags and changes nothing. Repeated reads of
                ' Result give the same outcome for the same state.
                Me.RaiseExceptionIfNecessary()
                ' The conversion target matches the property type String. Changing one without the
                ' other would, under Option Strict Off, add a second implicit conversion on
                ' return.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTellerTransactionsVenuePDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerTransactionsVenuePDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTellerListReportPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTellerListReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A Nothing element passes through unchanged, so callers of this Result must allow
                ' for Nothing as well as text.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTellerListReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerListReportPDFCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the makeTellerVenueReportPDF call, following the same Result rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeTellerVenueReportPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' As in the other classes, the returned text is whatever element 0 converts to.
                ' The getter adds no checks of its own beyond the shared state check.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeTellerVenueReportPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeTellerVenueReportPDFCompletedEventArgs)

    ''' <summary>
    ''' This is an XML-mapped data type whose XmlType namespace must match the service's schema, or
    ''' the elements will not bind. With no XmlElement attributes, each public read/write property
    ''' maps to an element of the same name, so renaming a property changes its wire name.
    ''' Serializable also exposes the private field names to binary serialization, so renaming a
    ''' field changes that form too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.services.example/")> _
    Public Class EventReserveRaceInfo

        ''' <summary>
        ''' String fields stay Nothing when their element is absent from the message, so callers
        ''' must allow for Nothing as well as empty text.
        ''' </summary>
        Private namField As String

        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor. This class has only the implicit
        ''' one, so adding a constructor with parameters also requires declaring an empty one, or
        ''' the XML reader cannot create instances.
        ''' </summary>
        Private tagField As String

        ''' <summary>
        ''' Each private field backs exactly one public property whose name is the field name
        ''' without the Field suffix. The XML names come from the properties, and the binary form
        ''' uses these field names.
        ''' </summary>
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
        ''' age is a String, not a number. Text such as "4" needs Integer.TryParse before any
        ''' arithmetic, and Nothing or "" must be handled first.
        ''' </summary>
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
        ''' Like the other text fields, the value is taken whole. This class sets no length limit.
        ''' </summary>
        Private imgField As String

        ''' <summary>
        ''' Integer fields keep 0 when their element is absent, so a missing value cannot be told
        ''' apart from a sent zero. Text outside the 32-bit range of -2147483648 to 2147483647 makes
        ''' deserialization fail.
        ''' </summary>
        Private pscField As Integer

        ''' <summary>
        ''' The same rules as psc apply. An element with empty text, such as &lt;esc/&gt;, cannot be
        ''' parsed as an Integer and makes deserialization fail.
        ''' </summary>
        Private escField As Integer

        Private gscField As Integer

        Private sscField As Integer

        Private fscField As Integer

        ''' <summary>
        ''' Single keeps about seven significant digits, so a sent 1234.5678 reads back as 1234.568.
        ''' Use these values for display, not exact comparison.
        ''' </summary>
        Private idxField As Single

        ''' <summary>
        ''' The XML texts INF, -INF and NaN are accepted for a Single, so edx can hold infinity or
        ''' NaN. NaN = NaN is False, so test with Single.IsNaN.
        ''' </summary>
        Private edxField As Single

        Private istField As String

        Private estField As String

        Private pcmField As String

        ''' <summary>
        ''' Like psc, this Integer is always written on output, even when it is 0, because there is
        ''' no matching Specified member to suppress it.
        ''' </summary>
        Private sfgField As Integer

        Private bhzField As Integer

        Private bvtField As Integer

        Private thzField As Integer

        Private tvtField As Integer

        ''' <summary>
        ''' nln is an Integer counted on its own. lin.Length, when lin is not Nothing, is the count
        ''' that matches the array actually held.
        ''' </summary>
        Private nlnField As Integer

        ''' <summary>
        ''' This array stays Nothing when no lin element arrives, so check it before iterating.
        ''' </summary>
        Private linField() As EventReserveLineInfo

        '''<remarks/>
        Public Property nam() As String
            Get
                Return Me.namField
            End Get
            Set(ByVal value As String)
                ' Setting Nothing makes XmlSerializer leave the nam element out on output, while
                ' "" writes an empty nam element. On reading, those two forms come back as Nothing
                ' and "" again.
                Me.namField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tag() As String
            Get
                Return Me.tagField
            End Get
            Set(ByVal value As String)
                ' No validation or trimming happens on set. Text containing characters such as <
                ' and & is stored as is and escaped by the serializer on output.
                Me.tagField = value
            End Set
        End Property

        '''<remarks/>
        Public Property mln() As String
            Get
                Return Me.mlnField
            End Get
            Set(ByVal value As String)
                Me.mlnField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dlr() As String
            Get
                Return Me.dlrField
            End Get
            Set(ByVal value As String)
                Me.dlrField = value
            End Set
        End Property

        '''<remarks/>
        Public Property jky() As String
            Get
                Return Me.jkyField
            End Get
            Set(ByVal value As String)
                Me.jkyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property wgt() As String
            Get
                Return Me.wgtField
            End Get
            Set(ByVal value As String)
                Me.wgtField = value
            End Set
        End Property

        '''<remarks/>
        Public Property alw() As String
            Get
                Return Me.alwField
            End Get
            Set(ByVal value As String)
                Me.alwField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ken() As String
            Get
                Return Me.kenField
            End Get
            Set(ByVal value As String)
                Me.kenField = value
            End Set
        End Property

        '''<remarks/>
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set(ByVal value As String)
                Me.trnField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tst() As String
            Get
                Return Me.tstField
            End Get
            Set(ByVal value As String)
                Me.tstField = value
            End Set
        End Property

        '''<remarks/>
        Public Property btm() As String
            Get
                Return Me.btmField
            End Get
            Set(ByVal value As String)
                Me.btmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property hgd() As String
            Get
                Return Me.hgdField
            End Get
            Set(ByVal value As String)
                Me.hgdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property lgd() As String
            Get
                Return Me.lgdField
            End Get
            Set(ByVal value As String)
                Me.lgdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pps() As String
            Get
                Return Me.ppsField
            End Get
            Set(ByVal value As String)
                Me.ppsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pp1() As String
            Get
                Return Me.pp1Field
            End Get
            Set(ByVal value As String)
                ' pp1, pp2 and pp3 are independent properties. Nothing ties them to pps or to each
                ' other.
                Me.pp1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property pp2() As String
            Get
                Return Me.pp2Field
            End Get
            Set(ByVal value As String)
                Me.pp2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property pp3() As String
            Get
                Return Me.pp3Field
            End Get
            Set(ByVal value As String)
                Me.pp3Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property gds() As String
            Get
                Return Me.gdsField
            End Get
            Set(ByVal value As String)
                Me.gdsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property gd1() As String
            Get
                Return Me.gd1Field
            End Get
            Set(ByVal value As String)
                Me.gd1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property gd2() As String
            Get
                Return Me.gd2Field
            End Get
            Set(ByVal value As String)
                Me.gd2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property gd3() As String
            Get
                Return Me.gd3Field
            End Get
            Set(ByVal value As String)
                ' gd1, gd2 and gd3 are stored separately from gds. Setting one leaves the others
                ' unchanged.
                Me.gd3Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property ctk() As String
            Get
                Return Me.ctkField
            End Get
            Set(ByVal value As String)
                Me.ctkField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cyr() As String
            Get
                Return Me.cyrField
            End Get
            Set(ByVal value As String)
                Me.cyrField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cyw() As String
            Get
                Return Me.cywField
            End Get
            Set(ByVal value As String)
                Me.cywField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cyp() As String
            Get
                Return Me.cypField
            End Get
            Set(ByVal value As String)
                Me.cypField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cys() As String
            Get
                Return Me.cysField
            End Get
            Set(ByVal value As String)
                Me.cysField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cye() As String
            Get
                Return Me.cyeField
            End Get
            Set(ByVal value As String)
                ' The cy and py properties are plain strings with no links between them. Code that
                ' reads them as a set must handle each being Nothing on its own.
                Me.cyeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ptk() As String
            Get
                Return Me.ptkField
            End Get
            Set(ByVal value As String)
                Me.ptkField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pyr() As String
            Get
                Return Me.pyrField
            End Get
            Set(ByVal value As String)
                Me.pyrField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pyw() As String
            Get
                Return Me.pywField
            End Get
            Set(ByVal value As String)
                Me.pywField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pyp() As String
            Get
                Return Me.pypField
            End Get
            Set(ByVal value As String)
                Me.pypField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pys() As String
            Get
                Return Me.pysField
            End Get
            Set(ByVal value As String)
                Me.pysField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pye() As String
            Get
                Return Me.pyeField
            End Get
            Set(ByVal value As String)
                Me.pyeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property age() As String
            Get
                Return Me.ageField
            End Get
            Set(ByVal value As String)
                Me.ageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property col() As String
            Get
                Return Me.colField
            End Get
            Set(ByVal value As String)
                Me.colField = value
            End Set
        End Property

        '''<remarks/>
        Public Property gen() As String
            Get
                Return Me.genField
            End Get
            Set(ByVal value As String)
                ' Whatever text is assigned here is written as element content without any format
                ' check.
                Me.genField = value
            End Set
        End Property

        '''<remarks/>
        Public Property wlp() As String
            Get
                Return Me.wlpField
            End Get
            Set(ByVal value As String)
                Me.wlpField = value
            End Set
        End Property

        '''<remarks/>
        Public Property sir() As String
            Get
                Return Me.sirField
            End Get
            Set(ByVal value As String)
                Me.sirField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dam() As String
            Get
                Return Me.damField
            End Get
            Set(ByVal value As String)
                Me.damField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dby() As String
            Get
                Return Me.dbyField
            End Get
            Set(ByVal value As String)
                Me.dbyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property own() As String
            Get
                Return Me.ownField
            End Get
            Set(ByVal value As String)
                Me.ownField = value
            End Set
        End Property

        '''<remarks/>
        Public Property rco() As String
            Get
                Return Me.rcoField
            End Get
            Set(ByVal value As String)
                Me.rcoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property slk() As String
            Get
                Return Me.slkField
            End Get
            Set(ByVal value As String)
                Me.slkField = value
            End Set
        End Property

        '''<remarks/>
        Public Property img() As String
            Get
                Return Me.imgField
            End Get
            Set(ByVal value As String)
                ' XmlSerializer rejects characters that XML 1.0 forbids, such as Chr(1). Storing
                ' one here succeeds, but writing the object to XML then fails.
                Me.imgField = value
            End Set
        End Property

        '''<remarks/>
        Public Property psc() As Integer
            Get
                Return Me.pscField
            End Get
            Set(ByVal value As Integer)
                ' Any Integer is accepted, negatives included. No range is enforced here.
                Me.pscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property esc() As Integer
            Get
                Return Me.escField
            End Get
            Set(ByVal value As Integer)
                Me.escField = value
            End Set
        End Property

        '''<remarks/>
        Public Property gsc() As Integer
            Get
                Return Me.gscField
            End Get
            Set(ByVal value As Integer)
                Me.gscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ssc() As Integer
            Get
                Return Me.sscField
            End Get
            Set(ByVal value As Integer)
                Me.sscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property fsc() As Integer
            Get
                Return Me.fscField
            End Get
            Set(ByVal value As Integer)
                Me.fscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property idx() As Single
            Get
                ' Widening idx to Double is exact but keeps the Single rounding. CDbl of a Single
                ' holding 0.1 gives 0.100000001490116, not 0.1.
                Return Me.idxField
            End Get
            Set(ByVal value As Single)
                ' Assigning a Double such as 0.1 here narrows it to Single. With Option Strict
                ' Off, that narrowing compiles without a warning.
                Me.idxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property edx() As Single
            Get
                Return Me.edxField
            End Get
            Set(ByVal value As Single)
                ' On output, PositiveInfinity is written as INF and NaN as NaN, the forms XML
                ' Schema uses for float.
                Me.edxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ist() As String
            Get
                Return Me.istField
            End Get
            Set(ByVal value As String)
                Me.istField = value
            End Set
        End Property

        '''<remarks/>
        Public Property est() As String
            Get
                Return Me.estField
            End Get
            Set(ByVal value As String)
                Me.estField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pcm() As String
            Get
                Return Me.pcmField
            End Get
            Set(ByVal value As String)
                ' pcm is a String like the other text members. An absent element leaves it
                ' Nothing.
                Me.pcmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property sfg() As Integer
            Get
                Return Me.sfgField
            End Get
            Set(ByVal value As Integer)
                Me.sfgField = value
            End Set
        End Property

        '''<remarks/>
        Public Property bhz() As Integer
            Get
                Return Me.bhzField
            End Get
            Set(ByVal value As Integer)
                ' bhz, bvt, thz and tvt are separate Integers with no shared rule in this class.
                ' Each keeps 0 when its element is missing.
                Me.bhzField = value
            End Set
        End Property

        '''<remarks/>
        Public Property bvt() As Integer
            Get
                Return Me.bvtField
            End Get
            Set(ByVal value As Integer)
                Me.bvtField = value
            End Set
        End Property

        '''<remarks/>
        Public Property thz() As Integer
            Get
                Return Me.thzField
            End Get
            Set(ByVal value As Integer)
                Me.thzField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tvt() As Integer
            Get
                Return Me.tvtField
            End Get
            Set(ByVal value As Integer)
                Me.tvtField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nln() As Integer
            Get
                ' This returns the stored count, which may differ from lin.Length. For example,
                ' nln 4 with two lin items reads back as 4 and 2.
                Return Me.nlnField
            End Get
            Set(ByVal value As Integer)
                ' Nothing in this class ties nln to the length of lin. The two values are set
                ' independently.
                Me.nlnField = value
            End Set
        End Property

        '''<remarks/>
        Public Property lin() As EventReserveLineInfo()
            Get
                ' The getter returns the stored array itself, so editing its elements changes this
                ' object. Unless attributes say otherwise, XmlSerializer writes the array as one
                ' lin element wrapping one child element per item.
                Return Me.linField
            End Get
            Set(ByVal value As EventReserveLineInfo())
                ' The setter keeps the caller's array reference. Later changes the caller makes to
                ' that array are seen here.
                Me.linField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the XML-mapped container that holds a list of EventReserveRaceInfo items. Its
    ''' XmlType namespace is the same as the item type's and must stay in step with the service's
    ''' schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.services.example/")> _
    Public Class EventReserves

        ''' <summary>
        ''' Like EventReserveRaceInfo, this class relies on the implicit parameterless constructor
        ''' that XmlSerializer needs in order to create it while reading.
        ''' </summary>
        Private exmField As String

        Private tidField As String

        ''' <summary>
        ''' dat is kept as plain text with no format check. A caller that needs it as a Date must
        ''' parse it and handle Nothing, "" and text in an unexpected format.
        ''' </summary>
        Private datField As String

        Private tcdField As String

        ''' <summary>
        ''' As with every String member here, an element sent with empty text gives "" and a missing
        ''' element leaves Nothing.
        ''' </summary>
        Private trkField As String

        ''' <summary>
        ''' Nothing here checks nrr against run. Code that loops over run should use run.Length, not
        ''' nrr.
        ''' </summary>
        Private nrrField As Integer

        ''' <summary>
        ''' This array stays Nothing when the run element is missing from the message.
        ''' </summary>
        Private runField() As EventReserveRaceInfo

        '''<remarks/>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set(ByVal value As String)
                Me.exmField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tid() As String
            Get
                Return Me.tidField
            End Get
            Set(ByVal value As String)
                Me.tidField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dat() As String
            Get
                Return Me.datField
            End Get
            Set(ByVal value As String)
                Me.datField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tcd() As String
            Get
                Return Me.tcdField
            End Get
            Set(ByVal value As String)
                Me.tcdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property trk() As String
            Get
                Return Me.trkField
            End Get
            Set(ByVal value As String)
                Me.trkField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrr() As Integer
            Get
                ' For example, a message with nrr 5 but three run items reads back as nrr = 5 and
                ' run.Length = 3. Neither value is corrected.
                Return Me.nrrField
            End Get
            Set(ByVal value As Integer)
                Me.nrrField = value
            End Set
        End Property

        '''<remarks/>
        Public Property run() As EventReserveRaceInfo()
            Get
                ' The getter returns the stored array itself, not a copy.
                Return Me.runField
            End Get
            Set(ByVal value As EventReserveRaceInfo())
                ' Assigning an empty array writes an empty run wrapper element, while Nothing
                ' leaves it out. Reading those back gives a zero-length array and Nothing
                ' respectively.
                Me.runField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outcome of the makeUTAccountDetailPDF call. Result throws if the call failed or was
    ''' cancelled, and otherwise returns element 0 as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeUTAccountDetailPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The shape is the same as the other String-returning argument classes. Only the class
        ''' name and the handler delegate that carries it differ.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If the call failed, this line throws and the results(0) read below never runs. A
                ' Nothing array from a failed call is therefore never indexed.
                Me.RaiseExceptionIfNecessary()
                ' A results array that is Nothing or empty throws here instead of returning
                ' Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeUTAccountDetailPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeUTAccountDetailPDFCompletedEventArgs)

End Namespace

Namespace BELSAVIK

    ''' <summary>
    ''' This block reopens the same namespace as the one above, and Visual Basic merges them into
    ''' one. Carries the outcome of the redoUTAccountActivity call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class redoUTAccountActivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' As in the PDF argument classes, cancelled and exception are kept by the base class.
        ''' There is no separate success flag, so success means Error Is Nothing And Not Cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The result type is String, as for the PDF calls, so a redo call's reply can
                ' still be either Nothing or "".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub redoUTAccountActivityCompletedEventHandler(ByVal sender As Object, ByVal e As redoUTAccountActivityCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the redoUTAccountDetail call. Check Error and Cancelled before reading Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class redoUTAccountDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A handler that reads Result without checking e.Error and e.Cancelled must be
                ' ready for TargetInvocationException and InvalidOperationException from the state
                ' check, and for InvalidCastException from this conversion.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub redoUTAccountDetailCompletedEventHandler(ByVal sender As Object, ByVal e As redoUTAccountDetailCompletedEventArgs)

    ''' <summary>
    ''' Outcome of the parseUTAccountDetail call. Only the first returned value is exposed through
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class parseUTAccountDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' A non-String element is converted rather than rejected, so a numeric reply reads
                ' as its digits.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub parseUTAccountDetailCompletedEventHandler(ByVal sender As Object, ByVal e As parseUTAccountDetailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class parseUTAccountActivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the raw return values of a parseUTAccountActivity call. As in the other
        ''' argument classes, only element 0 is read, as a String.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' With no value-specific checks, the same state-then-read order as the other
                ' String getters decides what a handler sees.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub parseUTAccountActivityCompletedEventHandler(ByVal sender As Object, ByVal e As parseUTAccountActivityCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class makeUTAccountActivityPDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the return values of a makeUTAccountActivityPDF call. It is set once by the
        ''' constructor and read only by Result.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The returned string is element 0 converted by Visual Basic rules, so a missing
                ' value arrives as Nothing, not as an exception.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub makeUTAccountActivityPDFCompletedEventHandler(ByVal sender As Object, ByVal e As makeUTAccountActivityPDFCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetOutsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The container is the same as in the String classes, but Result below casts element 0 to
        ''' Transactions, so the array is expected to hold a Transactions value there.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Transactions
            Get
                Me.RaiseExceptionIfNecessary()
                ' An element of an unrelated type makes this cast throw InvalidCastException.
                ' There is no text-style conversion for this target as there is for String.
                Return CType(Me.results(0), Transactions)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetOutsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetIEtimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the return values of a GetIEtime call. Result reads element 0 as a String.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The value is text, not a Date. Any parsing is left to the caller, who must also
                ' handle Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetIEtimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEtimeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetIEreservesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 is expected to be an EventReserves, the XML-mapped container declared above.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As EventReserves
            Get
                ' If the call failed, no EventReserves is returned at all. The handler gets an
                ' exception rather than an object with Nothing fields.
                Me.RaiseExceptionIfNecessary()
                ' EventReserves is a class, so a Nothing element returns Nothing and the cast
                ' hands back the same instance stored in the array. Edits made through Result are
                ' seen by anyone else holding that array.
                Return CType(Me.results(0), EventReserves)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetIEreservesCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEreservesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetIEeventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Result casts element 0 to EventInfo. The same array and state rules as the other classes
        ''' apply.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As EventInfo
            Get
                Me.RaiseExceptionIfNecessary()
                ' An element that is not an EventInfo makes this read throw InvalidCastException
                ' after the state check has passed.
                Return CType(Me.results(0), EventInfo)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetIEeventCompletedEventHandler(ByVal sender As Object, ByVal e As GetIEeventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetPotsTidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The result is text. An empty reply and a missing one differ as "" and Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetPotsTidCompletedEventHandler(ByVal sender As Object, ByVal e As GetPotsTidCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetFilePathCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As FilePath
            Get
                Me.RaiseExceptionIfNecessary()
                ' The FilePath value is taken from element 0 by cast. The getter adds no checks of
                ' its own beyond the shared failure check.
                Return CType(Me.results(0), FilePath)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilePathCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' Like GetIEtime, this returns unparsed text. Turning it into another type is the
                ' caller's job.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub getTimeCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetDBTracksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As dbTracks
            Get
                Me.RaiseExceptionIfNecessary()
                ' The cast target dbTracks is written in lower camel case. Visual Basic names are
                ' case-insensitive, so DBTracks would name the same type.
                Return CType(Me.results(0), dbTracks)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetDBTracksCompletedEventHandler(ByVal sender As Object, ByVal e As GetDBTracksCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getBannerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Banner
            Get
                Me.RaiseExceptionIfNecessary()
                ' Banner is whatever object element 0 holds. A failed or cancelled call throws
                ' above instead of reaching this cast.
                Return CType(Me.results(0), Banner)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub getBannerCompletedEventHandler(ByVal sender As Object, ByVal e As getBannerCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As EventInfo
            Get
                Me.RaiseExceptionIfNecessary()
                ' The target type is the same as in GetIEevent's Result, so one handler body can
                ' process either call's value once it has been read.
                Return CType(Me.results(0), EventInfo)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetSoccerEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Soccer
            Get
                Me.RaiseExceptionIfNecessary()
                ' Element 0 must hold a Soccer value. Any other type throws InvalidCastException
                ' here.
                Return CType(Me.results(0), Soccer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetSoccerEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoccerEventCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetEntriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Entries
            Get
                Me.RaiseExceptionIfNecessary()
                ' The Entries value comes straight from element 0. The getter builds nothing new.
                Return CType(Me.results(0), Entries)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEntriesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getMapFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the return values of a getMapFlag call, read as a Boolean rather than as
        ''' text.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType from Object to Boolean follows Visual Basic rules. A Nothing element gives
                ' False, an Integer 0 gives False and an Integer 2 gives True, so False cannot be
                ' told apart from a missing value.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub getMapFlagCompletedEventHandler(ByVal sender As Object, ByVal e As getMapFlagCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getPoolsFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' A String element "True" or "False" converts by parsing. Text such as "yes"
                ' throws InvalidCastException.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub getPoolsFlagCompletedEventHandler(ByVal sender As Object, ByVal e As getPoolsFlagCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class LoadTrackMapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' A Boolean result cannot say why it is False. Failure detail only arrives through
                ' e.Error, which the check above turns into an exception.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub LoadTrackMapCompletedEventHandler(ByVal sender As Object, ByVal e As LoadTrackMapCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class LoadPoolsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' A Boolean is a value type, so the result is a copy. Unlike the object-typed
                ' results, nothing is shared with the results array once this returns.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub LoadPoolsListCompletedEventHandler(ByVal sender As Object, ByVal e As LoadPoolsListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Tid2TcdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This class and the five after it each return element 0 as a String.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The returned text is not checked against any format. Nothing, "" and unexpected
                ' text all pass through.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub Tid2TcdCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2TcdCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Tid2TrkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The conversion and the Nothing handling are the same as in Tid2Tcd's Result.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub Tid2TrkCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2TrkCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Tid2SigCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' If element 0 holds a number, it reads as its digits. No exception is raised for
                ' a non-String element that Visual Basic can convert.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub Tid2SigCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2SigCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Tid2SptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The getter reads index 0 only. A zero-length results array throws
                ' IndexOutOfRangeException here on a successful call.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub Tid2SptCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2SptCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Tid2NatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The value is returned as received. Any case or spacing differences in the text
                ' reach the caller unchanged.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub Tid2NatCompletedEventHandler(ByVal sender As Object, ByVal e As Tid2NatCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Tps2TplCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' The same state-then-convert order applies, so a cancelled Tps2Tpl call throws
                ' before element 0 is touched.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub Tps2TplCompletedEventHandler(ByVal sender As Object, ByVal e As Tps2TplCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetTellerVenuesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TellerVenuesClass
            Get
                Me.RaiseExceptionIfNecessary()
                ' TellerVenuesClass is the cast target. An element holding any other type makes
                ' this read throw InvalidCastException.
                Return CType(Me.results(0), TellerVenuesClass)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetTellerVenuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTellerVenuesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class GetVenTotalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As VenTotals
            Get
                Me.RaiseExceptionIfNecessary()
                ' This is the last Result getter in the namespace. The suspendTerminals and EnLog
                ' handlers that follow take the plain AsyncCompletedEventArgs, so those
                ' completions carry no Result to read.
                Return CType(Me.results(0), VenTotals)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub GetVenTotalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetVenTotalsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub suspendTerminalsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")> _
    Public Delegate Sub EnLogCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

End Namespace
