' Client-side calls to a SOAP report service. Each remote operation is reached by name through the
' SoapHttpClientProtocol base class. The base class turns an argument array into a
' document-literal, wrapped request and turns the reply into a results array whose first element
' is the return value. Most operations come in up to three forms that share one operation name and
' one argument order: a blocking call, a Begin/End pair for the IAsyncResult pattern, and an
' event-based Async overload pair that reports through a Completed event. The event-based path
' creates one SendOrPostCallback per operation on first use and caches it in a private field.
' InvokeAsync receives that callback, and the callback wraps the InvokeCompletedEventArgs it gets
' into the operation's own args type before raising the event. The only state kept here is those
' cached delegates; per-call data travels in the argument array and the userState.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Raised from OnmakeTellerTransactionsVenuePDFOperationCompleted after a
        ''' makeTellerTransactionsVenuePDFAsync call finishes, whether it succeeded, failed or was
        ''' cancelled. A handler must be attached before the call completes, because the outcome is
        ''' dropped if no handler is present at that moment.
        ''' </summary>
        Public Event makeTellerTransactionsVenuePDFCompleted As makeTellerTransactionsVenuePDFCompletedEventHandler
        
        ''' <summary>
        ''' Receives completions of makeTellerListReportPDFAsync only; the blocking and Begin/End
        ''' forms of the same operation return their string directly and never raise it.
        ''' </summary>
        Public Event makeTellerListReportPDFCompleted As makeTellerListReportPDFCompletedEventHandler
        
        ''' <summary>
        ''' Paired with makeTellerVenueReportPDFAsync; its args wrap the whole Results array from
        ''' InvokeCompletedEventArgs, so the report string sits in element 0 just as in the blocking
        ''' form.
        ''' </summary>
        Public Event makeTellerVenueReportPDFCompleted As makeTellerVenueReportPDFCompletedEventHandler
        
        ''' <summary>
        ''' Every redoUTAccountDetailAsync call on this instance raises this one event, so code that
        ''' starts several calls at once needs the UserState in the args to tell their results
        ''' apart.
        ''' </summary>
        Public Event redoUTAccountDetailCompleted As redoUTAccountDetailCompletedEventHandler
        
        ''' <summary>
        ''' VB backs this event with a hidden field named parseUTAccountDetailCompletedEvent, which
        ''' the completion handler tests for Nothing before raising.
        ''' </summary>
        Public Event parseUTAccountDetailCompleted As parseUTAccountDetailCompletedEventHandler
        
        ''' <summary>
        ''' Also raised when the remote call fails, for example on a SOAP fault or a transport
        ''' error; the Error value from the base class is then passed through to the args.
        ''' </summary>
        Public Event makeUTAccountDetailPDFCompleted As makeUTAccountDetailPDFCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for redoUTAccountActivityAsync, raised on the thread the base class
        ''' posts the completion to, not on a worker thread chosen here.
        ''' </summary>
        Public Event redoUTAccountActivityCompleted As redoUTAccountActivityCompletedEventHandler
        
        Public Event parseUTAccountActivityCompleted As parseUTAccountActivityCompletedEventHandler
        
        ''' <summary>
        ''' Cached completion delegate for makeTellerTransactionsVenuePDFAsync. It stays Nothing
        ''' until the first event-based call and is then reused, so repeated calls do not build a
        ''' new delegate each time.
        ''' </summary>
        Private makeTellerTransactionsVenuePDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerListReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerVenueReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private redoUTAccountDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private parseUTAccountDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeUTAccountDetailPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private redoUTAccountActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private parseUTAccountActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy setup as the other delegate fields; its handler raises
        ''' makeUTAccountActivityPDFCompleted with the wrapped results.
        ''' </summary>
        Private makeUTAccountActivityPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the handler that turns a finished GetOuts request into GetOutsCompleted; the value
        ''' it carries back is a Transactions object rather than a string.
        ''' </summary>
        Private GetOutsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the parameterless GetIEtime operation, created on the first
        ''' GetIEtimeAsync call.
        ''' </summary>
        Private GetIEtimeOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passes Nothing as userState, so the completed args carry Nothing in UserState and
            ' overlapping calls cannot be told apart by it.
            Me.makeTellerTransactionsVenuePDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Creates the delegate only when the field is still Nothing; once set, the field keeps
            ' it for every later call on this instance.
            If (Me.makeTellerTransactionsVenuePDFOperationCompleted Is Nothing) Then
                Me.makeTellerTransactionsVenuePDFOperationCompleted = AddressOf Me.OnmakeTellerTransactionsVenuePDFOperationCompleted
            End If
            ' The seven values must follow the service operation's parameter order, rpm at index 0
            ' through edt at index 6. InvokeAsync returns at once and later posts the outcome
            ' through the cached delegate, using the synchronization context that was current at
            ' this call, such as a forms UI thread.
            Me.InvokeAsync("makeTellerTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTellerTransactionsVenuePDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. arg is the InvokeCompletedEventArgs built by the base
        ''' class and carries the results array, any exception, the cancelled flag and the caller's
        ''' userState.
        ''' </summary>
        Private Sub OnmakeTellerTransactionsVenuePDFOperationCompleted(ByVal arg As Object)
            ' The hidden backing field is Nothing when no handler is attached; the outcome,
            ' including any error, is then discarded without notice.
            If (Not (Me.makeTellerTransactionsVenuePDFCompletedEvent) Is Nothing) Then
                ' A direct CType is enough because InvokeAsync hands this delegate exactly that
                ' argument type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four values into the operation-specific args type so handlers get a
                ' typed result. Results goes in as the whole array, and the sender is this proxy
                ' instance.
                RaiseEvent makeTellerTransactionsVenuePDFCompleted(Me, New makeTellerTransactionsVenuePDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/makeTellerListReportPDF", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerListReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String) As String
            ' Blocks until the response arrives. With rpm = 2 the array holds six elements, 2 at
            ' index 0 and dat at index 5, in the service's parameter order. A SOAP fault returned
            ' by the service surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("makeTellerListReportPDF", New Object() {rpm, cmy, org, grp, ven, dat})
            ' Element 0 of the results array holds the return value; if it is Nothing, the
            ' function returns Nothing, since CType of Nothing to String gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerListReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns the IAsyncResult that must
            ' later go to EndmakeTellerListReportPDF. callback, if given, runs when the response
            ' is ready, and asyncState comes back as that result's AsyncState.
            Return Me.BeginInvoke("makeTellerListReportPDF", New Object() {rpm, cmy, org, grp, ven, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerListReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request started by BeginmakeTellerListReportPDF if it has not yet
            ' finished, and rethrows here any failure of that request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerListReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String)
            ' Defaults userState to Nothing and forwards to the full overload, which does all the
            ' work.
            Me.makeTellerListReportPDFAsync(rpm, cmy, org, grp, ven, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerListReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal dat As String, ByVal userState As Object)
            ' One-time setup of the completion delegate shared by every
            ' makeTellerListReportPDFAsync call on this instance.
            If (Me.makeTellerListReportPDFOperationCompleted Is Nothing) Then
                Me.makeTellerListReportPDFOperationCompleted = AddressOf Me.OnmakeTellerListReportPDFOperationCompleted
            End If
            ' The argument order must match the blocking and Begin forms exactly, since all three
            ' address the same makeTellerListReportPDF operation by name.
            Me.InvokeAsync("makeTellerListReportPDF", New Object() {rpm, cmy, org, grp, ven, dat}, Me.makeTellerListReportPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only forwards the outcome; an error or cancellation set on the args is left for the
        ''' event handler to inspect.
        ''' </summary>
        Private Sub OnmakeTellerListReportPDFOperationCompleted(ByVal arg As Object)
            ' Raising only when a handler exists avoids building an args object that nobody would
            ' receive.
            If (Not (Me.makeTellerListReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerListReportPDFCompleted(Me, New makeTellerListReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/makeTellerVenueReportPDF", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerVenueReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String) As String
            ' Seven arguments, with sdt and edt at indexes 5 and 6 where the list report has its
            ' single dat value at index 5.
            Dim results() As Object = Me.Invoke("makeTellerVenueReportPDF", New Object() {rpm, cmy, org, grp, ven, sdt, edt})
            ' The string is returned exactly as deserialized from element 0; this proxy does not
            ' inspect or change it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerVenueReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately; the IAsyncResult links this request to
            ' EndmakeTellerVenueReportPDF.
            Return Me.BeginInvoke("makeTellerVenueReportPDF", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerVenueReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Called before completion, this blocks the calling thread until the response or
            ' failure arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerVenueReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String)
            ' Short form, the same as passing Nothing as the last argument of the full overload.
            Me.makeTellerVenueReportPDFAsync(rpm, cmy, org, grp, ven, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerVenueReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerVenueReportPDFOperationCompleted Is Nothing) Then
                Me.makeTellerVenueReportPDFOperationCompleted = AddressOf Me.OnmakeTellerVenueReportPDFOperationCompleted
            End If
            ' The array follows the makeTellerVenueReportPDF order. userState stays outside the
            ' array, so it is never sent to the service.
            Me.InvokeAsync("makeTellerVenueReportPDF", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, Me.makeTellerVenueReportPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base-class results in makeTellerVenueReportPDFCompletedEventArgs before
        ''' raising the event.
        ''' </summary>
        Private Sub OnmakeTellerVenueReportPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTellerVenueReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerVenueReportPDFCompleted(Me, New makeTellerVenueReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/redoUTAccountDetail", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function redoUTAccountDetail(ByVal sdt As String, ByVal edt As String) As String
            ' Sends only two values, start then end; nothing in this proxy checks or parses them,
            ' so swapping them here would swap them on the service side.
            Dim results() As Object = Me.Invoke("redoUTAccountDetail", New Object() {sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginredoUTAccountDetail(ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of redoUTAccountDetail; its IAsyncResult belongs to
            ' EndredoUTAccountDetail.
            Return Me.BeginInvoke("redoUTAccountDetail", New Object() {sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndredoUTAccountDetail(ByVal asyncResult As System.IAsyncResult) As String
            ' Collects the string result; a failure during the remote call is thrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountDetailAsync(ByVal sdt As String, ByVal edt As String)
            Me.redoUTAccountDetailAsync(sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountDetailAsync(ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy delegate creation as in the other Async overloads, keyed to this operation's
            ' own field.
            If (Me.redoUTAccountDetailOperationCompleted Is Nothing) Then
                Me.redoUTAccountDetailOperationCompleted = AddressOf Me.OnredoUTAccountDetailOperationCompleted
            End If
            ' Two-element array, sdt at 0 and edt at 1, matching the blocking form.
            Me.InvokeAsync("redoUTAccountDetail", New Object() {sdt, edt}, Me.redoUTAccountDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion of redoUTAccountDetailAsync to redoUTAccountDetailCompleted, if a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnredoUTAccountDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.redoUTAccountDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent redoUTAccountDetailCompleted(Me, New redoUTAccountDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/parseUTAccountDetail", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function parseUTAccountDetail(ByVal dat As String) As String
            ' Single-argument operation: the array has one element, dat, at index 0.
            Dim results() As Object = Me.Invoke("parseUTAccountDetail", New Object() {dat})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginparseUTAccountDetail(ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of parseUTAccountDetail with the same one-element array.
            Return Me.BeginInvoke("parseUTAccountDetail", New Object() {dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndparseUTAccountDetail(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends the request begun by BeginparseUTAccountDetail and takes its string from
            ' element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountDetailAsync(ByVal dat As String)
            Me.parseUTAccountDetailAsync(dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountDetailAsync(ByVal dat As String, ByVal userState As Object)
            If (Me.parseUTAccountDetailOperationCompleted Is Nothing) Then
                Me.parseUTAccountDetailOperationCompleted = AddressOf Me.OnparseUTAccountDetailOperationCompleted
            End If
            ' userState stays on the client and reappears as UserState in
            ' parseUTAccountDetailCompletedEventArgs.
            Me.InvokeAsync("parseUTAccountDetail", New Object() {dat}, Me.parseUTAccountDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for parseUTAccountDetailAsync; skipped silently when the event has no
        ''' handlers.
        ''' </summary>
        Private Sub OnparseUTAccountDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.parseUTAccountDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent parseUTAccountDetailCompleted(Me, New parseUTAccountDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/makeUTAccountDetailPDF", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeUTAccountDetailPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String) As String
            ' Three arguments: rpm at index 0, then sdt and edt. The dates go as plain strings,
            ' with no formatting or validation done here.
            Dim results() As Object = Me.Invoke("makeUTAccountDetailPDF", New Object() {rpm, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeUTAccountDetailPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts makeUTAccountDetailPDF in the background with the same three-element array.
            Return Me.BeginInvoke("makeUTAccountDetailPDF", New Object() {rpm, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeUTAccountDetailPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the string from element 0 and rethrows any failure of the request started by
            ' BeginmakeUTAccountDetailPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountDetailPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String)
            Me.makeUTAccountDetailPDFAsync(rpm, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountDetailPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeUTAccountDetailPDFOperationCompleted Is Nothing) Then
                Me.makeUTAccountDetailPDFOperationCompleted = AddressOf Me.OnmakeUTAccountDetailPDFOperationCompleted
            End If
            ' Same argument order as the blocking form; the completion arrives through
            ' OnmakeUTAccountDetailPDFOperationCompleted.
            Me.InvokeAsync("makeUTAccountDetailPDF", New Object() {rpm, sdt, edt}, Me.makeUTAccountDetailPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base-class completion into makeUTAccountDetailPDFCompleted with typed args.
        ''' </summary>
        Private Sub OnmakeUTAccountDetailPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeUTAccountDetailPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeUTAccountDetailPDFCompleted(Me, New makeUTAccountDetailPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/redoUTAccountActivity", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function redoUTAccountActivity(ByVal sdt As String, ByVal edt As String) As String
            ' Two-element request, start at 0 and end at 1, the same shape as redoUTAccountDetail
            ' but sent under a different operation name.
            Dim results() As Object = Me.Invoke("redoUTAccountActivity", New Object() {sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginredoUTAccountActivity(ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of redoUTAccountActivity; pair it with EndredoUTAccountActivity.
            Return Me.BeginInvoke("redoUTAccountActivity", New Object() {sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndredoUTAccountActivity(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request if needed and returns element 0 of its results.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountActivityAsync(ByVal sdt As String, ByVal edt As String)
            Me.redoUTAccountActivityAsync(sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub redoUTAccountActivityAsync(ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.redoUTAccountActivityOperationCompleted Is Nothing) Then
                Me.redoUTAccountActivityOperationCompleted = AddressOf Me.OnredoUTAccountActivityOperationCompleted
            End If
            ' The operation name string must stay identical to the one in the blocking form, or
            ' the request targets a different operation.
            Me.InvokeAsync("redoUTAccountActivity", New Object() {sdt, edt}, Me.redoUTAccountActivityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises redoUTAccountActivityCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnredoUTAccountActivityOperationCompleted(ByVal arg As Object)
            If (Not (Me.redoUTAccountActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent redoUTAccountActivityCompleted(Me, New redoUTAccountActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/parseUTAccountActivity", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function parseUTAccountActivity(ByVal dat As String) As String
            ' One argument, dat at index 0, sent under the parseUTAccountActivity operation name.
            Dim results() As Object = Me.Invoke("parseUTAccountActivity", New Object() {dat})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginparseUTAccountActivity(ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Background start of parseUTAccountActivity with the one-element array.
            Return Me.BeginInvoke("parseUTAccountActivity", New Object() {dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndparseUTAccountActivity(ByVal asyncResult As System.IAsyncResult) As String
            ' Takes the string result from element 0 of the finished request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountActivityAsync(ByVal dat As String)
            Me.parseUTAccountActivityAsync(dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub parseUTAccountActivityAsync(ByVal dat As String, ByVal userState As Object)
            If (Me.parseUTAccountActivityOperationCompleted Is Nothing) Then
                Me.parseUTAccountActivityOperationCompleted = AddressOf Me.OnparseUTAccountActivityOperationCompleted
            End If
            ' userState is returned unchanged in the completed args and is not part of the
            ' request.
            Me.InvokeAsync("parseUTAccountActivity", New Object() {dat}, Me.parseUTAccountActivityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the parse-activity completion to its event with the four values from the base
        ''' class.
        ''' </summary>
        Private Sub OnparseUTAccountActivityOperationCompleted(ByVal arg As Object)
            If (Not (Me.parseUTAccountActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent parseUTAccountActivityCompleted(Me, New parseUTAccountActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/makeUTAccountActivityPDF", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeUTAccountActivityPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String) As String
            ' rpm at index 0, then sdt and edt, as in makeUTAccountDetailPDF but for the activity
            ' operation.
            Dim results() As Object = Me.Invoke("makeUTAccountActivityPDF", New Object() {rpm, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeUTAccountActivityPDF(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form; the IAsyncResult belongs to EndmakeUTAccountActivityPDF.
            Return Me.BeginInvoke("makeUTAccountActivityPDF", New Object() {rpm, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeUTAccountActivityPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks if the request is still running, then returns element 0 of its results.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountActivityPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String)
            Me.makeUTAccountActivityPDFAsync(rpm, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeUTAccountActivityPDFAsync(ByVal rpm As Integer, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeUTAccountActivityPDFOperationCompleted Is Nothing) Then
                Me.makeUTAccountActivityPDFOperationCompleted = AddressOf Me.OnmakeUTAccountActivityPDFOperationCompleted
            End If
            ' Three-element array in the blocking form's order, reported through the cached
            ' delegate.
            Me.InvokeAsync("makeUTAccountActivityPDF", New Object() {rpm, sdt, edt}, Me.makeUTAccountActivityPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in makeUTAccountActivityPDFCompletedEventArgs before raising.
        ''' </summary>
        Private Sub OnmakeUTAccountActivityPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeUTAccountActivityPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeUTAccountActivityPDFCompleted(Me, New makeUTAccountActivityPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/GetOuts", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOuts(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' Four string arguments: cmy, org, sdt, edt, at indexes 0 to 3.
            Dim results() As Object = Me.Invoke("GetOuts", New Object() {cmy, org, sdt, edt})
            ' The base class deserializes element 0 into a Transactions object; the cast yields
            ' Nothing when the element is Nothing.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetOuts(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetOuts without blocking, using the same four-element array.
            Return Me.BeginInvoke("GetOuts", New Object() {cmy, org, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetOuts(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' Ends GetOuts and returns the deserialized Transactions object from element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String)
            Me.GetOutsAsync(cmy, org, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetOutsOperationCompleted Is Nothing) Then
                Me.GetOutsOperationCompleted = AddressOf Me.OnGetOutsOperationCompleted
            End If
            ' The completion reaches OnGetOutsOperationCompleted, which raises GetOutsCompleted.
            Me.InvokeAsync("GetOuts", New Object() {cmy, org, sdt, edt}, Me.GetOutsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOutsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOutsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetOutsCompletedEventArgs receives the raw results array, so the Transactions
                ' object sits in element 0 just as in the blocking form.
                RaiseEvent GetOutsCompleted(Me, New GetOutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reports.example/GetIEtime", RequestNamespace:="http://reports.example/", ResponseNamespace:="http://reports.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIEtime() As String
            ' New Object(-1) {} is an empty array, since an upper bound of -1 gives zero elements;
            ' the operation takes no parameters, so the wrapped request body is just the empty
            ' operation element.
            Dim results() As Object = Me.Invoke("GetIEtime", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetIEtime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form also passes an empty array, never Nothing, as the argument list.
            Return Me.BeginInvoke("GetIEtime", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetIEtime(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the string from element 0 of the parameterless call's results.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIEtimeAsync()
            ' Forwards with a Nothing userState.
            Me.GetIEtimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIEtimeAsync(ByVal userState As Object)
            If (Me.GetIEtimeOperationCompleted Is Nothing) Then
                Me.GetIEtimeOperationCompleted = AddressOf Me.OnGetIEtimeOperationCompleted
            End If
            ' Passes the empty argument array together with the cached delegate; the outcome is
            ' raised later as GetIEtimeCompleted.
            Me.InvokeAsync("GetIEtime", New Object(-1) {}, Me.GetIEtimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetIEtimeAsync, with the same null check and wrapping as the
        ''' other operations.
        ''' </summary>
        Private Sub OnGetIEtimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetIEtimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIEtimeCompleted(Me, New GetIEtimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
