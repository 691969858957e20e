' Exposes remote report operations of a SOAP web service as client proxy methods, each returning
' the service's string response. The operations share a common shape: a synchronous method that
' calls Invoke and blocks, a Begin/End pair built on BeginInvoke and EndInvoke, and Async
' overloads that call InvokeAsync with a per-operation SendOrPostCallback. Each callback field
' stays Nothing until the first Async call for its operation, and is reused after that. When an
' Async call finishes, the matching On...OperationCompleted method wraps the
' InvokeCompletedEventArgs in an operation-specific event args object and raises the completed
' event. An End method must receive the IAsyncResult from the Begin call of the same operation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for makeTransactionsPDFAsync. It stays Nothing until the first Async
        ''' call binds it to OnmakeTransactionsPDFOperationCompleted, and later calls reuse that
        ''' same delegate.
        ''' </summary>
        Private makeTransactionsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily bound callback for makeCIDTransactionsPDFAsync. Each field below follows
        ''' this pattern for its own operation, and each is assigned inside the matching Async
        ''' overload.
        ''' </summary>
        Private makeCIDTransactionsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound on first use of makeTransactionsDatePDFAsync to
        ''' OnmakeTransactionsDatePDFOperationCompleted.
        ''' </summary>
        Private makeTransactionsDatePDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTransactionsVenuePDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound on first use of makeEntriesPDFAsync. It is kept per proxy instance, so separate
        ''' Service1 objects each hold their own delegate.
        ''' </summary>
        Private makeEntriesPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeOutsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeDayReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeVenueListPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound on first use of makeTaxesPDFAsync to OnmakeTaxesPDFOperationCompleted.
        ''' </summary>
        Private makeTaxesPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised by OnmakeTransactionsPDFOperationCompleted when an Async call finishes. The event
        ''' args are built from the Results, Error, Cancelled and UserState values of that call.
        ''' </summary>
        Public Event makeTransactionsPDFCompleted As makeTransactionsPDFCompletedEventHandler
        
        ''' <summary>
        ''' Raised only after makeCIDTransactionsPDFAsync. Calls through the synchronous or
        ''' Begin/End methods never fire it.
        ''' </summary>
        Public Event makeCIDTransactionsPDFCompleted As makeCIDTransactionsPDFCompletedEventHandler
        
        Public Event makeTransactionsDatePDFCompleted As makeTransactionsDatePDFCompletedEventHandler
        
        Public Event makeTransactionsVenuePDFCompleted As makeTransactionsVenuePDFCompletedEventHandler
        
        ''' <summary>
        ''' Raised after makeEntriesPDFAsync completes. The UserState in its args is whatever object
        ''' the caller passed, or Nothing from the short overload.
        ''' </summary>
        Public Event makeEntriesPDFCompleted As makeEntriesPDFCompletedEventHandler
        
        Public Event makeOutsPDFCompleted As makeOutsPDFCompletedEventHandler
        
        Public Event makeDayReportPDFCompleted As makeDayReportPDFCompletedEventHandler
        
        Public Event makeVenueListPDFCompleted As makeVenueListPDFCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnmakeTaxesPDFOperationCompleted. With no subscriber attached, a completed
        ''' makeTaxesPDFAsync result is dropped.
        ''' </summary>
        Public Event makeTaxesPDFCompleted As makeTaxesPDFCompletedEventHandler
        
        ''' <summary>
        ''' Finishes an asynchronous makeTransactionsPDF call. EndInvoke blocks if the call is still
        ''' running, and it rethrows any exception raised while the request was processed.
        ''' </summary>
        Public Function EndmakeTransactionsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' With a return value and no ByRef parameters, the output array holds the response
            ' string at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Option Strict Off lets CType convert the Object, and a Nothing element comes back as
            ' a Nothing string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload that forwards Nothing as userState. The completed event's UserState is
        ''' then Nothing, and this call cannot be told apart from others by that value.
        ''' </summary>
        Public Overloads Sub makeTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeTransactionsPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub makeTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy binding: the first call finds the field Nothing and assigns the handler, while
            ' a second call sees it already set and skips straight to InvokeAsync.
            If (Me.makeTransactionsPDFOperationCompleted Is Nothing) Then
                Me.makeTransactionsPDFOperationCompleted = AddressOf Me.OnmakeTransactionsPDFOperationCompleted
            End If
            ' The values must keep the declared parameter order (rpm, sec, cmy, lid, org, grp,
            ' sdt, edt), because they are matched to the operation's parameters by position.
            ' Swapping sdt and edt would send each value under the other's element name.
            Me.InvokeAsync("makeTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTransactionsPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler. The arg it receives is the InvokeCompletedEventArgs that InvokeAsync
        ''' posts back through the synchronization context captured when the call began.
        ''' </summary>
        Private Sub OnmakeTransactionsPDFOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing delegate. Because Not binds looser than Is, this
            ' reads as "a handler is attached", so no args object is built for an event nobody
            ' listens to.
            If (Not (Me.makeTransactionsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, so handlers must check them before
                ' reading a result from Results.
                RaiseEvent makeTransactionsPDFCompleted(Me, New makeTransactionsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and the request and response namespaces must match the service contract.
        ''' Literal use with Wrapped style sends the parameters as child elements of an element
        ''' named after the operation, so the parameter names here become the wire element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeCIDTransactionsPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCIDTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Blocks the calling thread until the response arrives, and a SOAP fault from the
            ' server surfaces as an exception thrown by Invoke.
            Dim results() As Object = Me.Invoke("makeCIDTransactionsPDF", New Object() {rpm, sec, cmy, cid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when it completes, and
        ''' asyncState comes back through the returned IAsyncResult's AsyncState.
        ''' </summary>
        Public Function BeginmakeCIDTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeCIDTransactionsPDF", New Object() {rpm, sec, cmy, cid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginmakeCIDTransactionsPDF. Passing one from another
        ''' operation's Begin call would read that operation's results instead.
        ''' </summary>
        Public Function EndmakeCIDTransactionsPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload below.
        ''' </summary>
        Public Overloads Sub makeCIDTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeCIDTransactionsPDFAsync(rpm, sec, cmy, cid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub makeCIDTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal cid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The callback is bound once per instance, so concurrent Async calls share one handler
            ' and are distinguished only by their UserState.
            If (Me.makeCIDTransactionsPDFOperationCompleted Is Nothing) Then
                Me.makeCIDTransactionsPDFOperationCompleted = AddressOf Me.OnmakeCIDTransactionsPDFOperationCompleted
            End If
            ' The array order mirrors the signature, with cid in the fourth slot where the
            ' transactions operations place lid.
            Me.InvokeAsync("makeCIDTransactionsPDF", New Object() {rpm, sec, cmy, cid, org, grp, sdt, edt}, Me.makeCIDTransactionsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeCIDTransactionsPDFOperationCompleted(ByVal arg As Object)
            ' Skips building the args object when no handler has subscribed to
            ' makeCIDTransactionsPDFCompleted.
            If (Not (Me.makeCIDTransactionsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies all four completion values into the operation-specific args, leaving the
                ' string conversion of Results to that args type.
                RaiseEvent makeCIDTransactionsPDFCompleted(Me, New makeCIDTransactionsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations, differing only in the action URI naming
        ''' makeTransactionsDatePDF.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeTransactionsDatePDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsDatePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Unlike makeTransactionsPDF, this operation takes no sec flag, so the array has seven
            ' values with cmy directly after rpm.
            Dim results() As Object = Me.Invoke("makeTransactionsDatePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of makeTransactionsDatePDF. The array must stay identical to the
        ''' synchronous one so both send the same message.
        ''' </summary>
        Public Function BeginmakeTransactionsDatePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeTransactionsDatePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the Begin call completes, and rethrows any failure from that call.
        ''' </summary>
        Public Function EndmakeTransactionsDatePDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub makeTransactionsDatePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeTransactionsDatePDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub makeTransactionsDatePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' First use binds the handler, and later calls keep the existing delegate.
            If (Me.makeTransactionsDatePDFOperationCompleted Is Nothing) Then
                Me.makeTransactionsDatePDFOperationCompleted = AddressOf Me.OnmakeTransactionsDatePDFOperationCompleted
            End If
            ' These seven values are serialized in signature order under the wrapped
            ' makeTransactionsDatePDF element.
            Me.InvokeAsync("makeTransactionsDatePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTransactionsDatePDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransactionsDatePDFOperationCompleted(ByVal arg As Object)
            ' Returns silently when no handler is attached, so the result is lost unless a
            ' subscriber exists before completion.
            If (Not (Me.makeTransactionsDatePDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTransactionsDatePDFCompleted(Me, New makeTransactionsDatePDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI selects makeTransactionsVenuePDF. Its parameter list matches
        ''' makeTransactionsDatePDF value for value, so only this URI and the method name tell the
        ''' two requests apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeTransactionsVenuePDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Seven values in signature order, with no sec flag.
            Dim results() As Object = Me.Invoke("makeTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns at once. The callback receives the IAsyncResult that must later be passed to
        ''' EndmakeTransactionsVenuePDF.
        ''' </summary>
        Public Function BeginmakeTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 of the EndInvoke output is the returned string.
        ''' </summary>
        Public Function EndmakeTransactionsVenuePDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub makeTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeTransactionsVenuePDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy-binding and positional rules of the Date variant above.
        ''' </summary>
        Public Overloads Sub makeTransactionsVenuePDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTransactionsVenuePDFOperationCompleted Is Nothing) Then
                Me.makeTransactionsVenuePDFOperationCompleted = AddressOf Me.OnmakeTransactionsVenuePDFOperationCompleted
            End If
            ' The operation name given here selects which attributed proxy method's metadata
            ' drives serialization, so it must match the method name exactly.
            Me.InvokeAsync("makeTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTransactionsVenuePDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransactionsVenuePDFOperationCompleted(ByVal arg As Object)
            ' Tests for at least one subscriber before casting arg.
            If (Not (Me.makeTransactionsVenuePDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTransactionsVenuePDFCompleted(Me, New makeTransactionsVenuePDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal request for makeEntriesPDF. The three parameters are sent as cmy, tid
        ''' and dat elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeEntriesPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeEntriesPDF(ByVal cmy As String, ByVal tid As String, ByVal dat As String) As String
            ' Only three string values are sent, and Nothing strings are passed into the request
            ' as given.
            Dim results() As Object = Me.Invoke("makeEntriesPDF", New Object() {cmy, tid, dat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking, with the same three values in the same order.
        ''' </summary>
        Public Function BeginmakeEntriesPDF(ByVal cmy As String, ByVal tid As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeEntriesPDF", New Object() {cmy, tid, dat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginmakeEntriesPDF.
        ''' </summary>
        Public Function EndmakeEntriesPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub makeEntriesPDFAsync(ByVal cmy As String, ByVal tid As String, ByVal dat As String)
            Me.makeEntriesPDFAsync(cmy, tid, dat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full overload. The userState passed here comes back unchanged in the completed event's
        ''' args.
        ''' </summary>
        Public Overloads Sub makeEntriesPDFAsync(ByVal cmy As String, ByVal tid As String, ByVal dat As String, ByVal userState As Object)
            If (Me.makeEntriesPDFOperationCompleted Is Nothing) Then
                Me.makeEntriesPDFOperationCompleted = AddressOf Me.OnmakeEntriesPDFOperationCompleted
            End If
            ' The values are matched to the signature by position, so reordering cmy, tid and dat
            ' here would send them under the wrong element names.
            Me.InvokeAsync("makeEntriesPDF", New Object() {cmy, tid, dat}, Me.makeEntriesPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeEntriesPDFOperationCompleted(ByVal arg As Object)
            ' No args object is built unless a handler is attached.
            If (Not (Me.makeEntriesPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeEntriesPDFCompleted(Me, New makeEntriesPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI for makeOutsPDF, which takes neither lid nor grp.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeOutsPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeOutsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String) As String
            ' Six values: rpm, sec, cmy, org, sdt, edt.
            Dim results() As Object = Me.Invoke("makeOutsPDF", New Object() {rpm, sec, cmy, org, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. The array must match the synchronous call exactly.
        ''' </summary>
        Public Function BeginmakeOutsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeOutsPDF", New Object() {rpm, sec, cmy, org, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure of the request, or returns its string.
        ''' </summary>
        Public Function EndmakeOutsPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub makeOutsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String)
            Me.makeOutsPDFAsync(rpm, sec, cmy, org, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub makeOutsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' First call binds OnmakeOutsPDFOperationCompleted, and later calls reuse it.
            If (Me.makeOutsPDFOperationCompleted Is Nothing) Then
                Me.makeOutsPDFOperationCompleted = AddressOf Me.OnmakeOutsPDFOperationCompleted
            End If
            ' Six values in signature order, matching the array in makeOutsPDF.
            Me.InvokeAsync("makeOutsPDF", New Object() {rpm, sec, cmy, org, sdt, edt}, Me.makeOutsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeOutsPDFOperationCompleted(ByVal arg As Object)
            ' Returns without work when nothing is subscribed.
            If (Not (Me.makeOutsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeOutsPDFCompleted(Me, New makeOutsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI for makeDayReportPDF.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeDayReportPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeDayReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Here lid precedes cmy, the reverse of makeTransactionsPDF. Copying an array from
            ' that operation would misplace both values.
            Dim results() As Object = Me.Invoke("makeDayReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The array keeps the lid-then-cmy order of the synchronous call.
        ''' </summary>
        Public Function BeginmakeDayReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeDayReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns element 0 of the EndInvoke results as a string.
        ''' </summary>
        Public Function EndmakeDayReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub makeDayReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeDayReportPDFAsync(rpm, lid, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub makeDayReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' First call binds the handler for this operation.
            If (Me.makeDayReportPDFOperationCompleted Is Nothing) Then
                Me.makeDayReportPDFOperationCompleted = AddressOf Me.OnmakeDayReportPDFOperationCompleted
            End If
            ' Seven values in this method's own order: rpm, lid, cmy, org, grp, sdt, edt.
            Me.InvokeAsync("makeDayReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, Me.makeDayReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeDayReportPDFOperationCompleted(ByVal arg As Object)
            ' Skips work when makeDayReportPDFCompleted has no handlers.
            If (Not (Me.makeDayReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeDayReportPDFCompleted(Me, New makeDayReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI for makeVenueListPDF, which takes a printAccPin flag and no sdt or edt
        ''' values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeVenueListPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeVenueListPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean) As String
            ' Six values, ending with the Boolean printAccPin, which is serialized as an XML
            ' boolean.
            Dim results() As Object = Me.Invoke("makeVenueListPDF", New Object() {rpm, lid, cmy, org, grp, printAccPin})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same six values.
        ''' </summary>
        Public Function BeginmakeVenueListPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeVenueListPDF", New Object() {rpm, lid, cmy, org, grp, printAccPin}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the Begin call finishes.
        ''' </summary>
        Public Function EndmakeVenueListPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub makeVenueListPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean)
            Me.makeVenueListPDFAsync(rpm, lid, cmy, org, grp, printAccPin, Nothing)
        End Sub
        
        Public Overloads Sub makeVenueListPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal printAccPin As Boolean, ByVal userState As Object)
            ' First use binds OnmakeVenueListPDFOperationCompleted.
            If (Me.makeVenueListPDFOperationCompleted Is Nothing) Then
                Me.makeVenueListPDFOperationCompleted = AddressOf Me.OnmakeVenueListPDFOperationCompleted
            End If
            ' The order must follow the signature, with printAccPin last.
            Me.InvokeAsync("makeVenueListPDF", New Object() {rpm, lid, cmy, org, grp, printAccPin}, Me.makeVenueListPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeVenueListPDFOperationCompleted(ByVal arg As Object)
            ' Only builds event args when a handler is attached.
            If (Not (Me.makeVenueListPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeVenueListPDFCompleted(Me, New makeVenueListPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI for makeTaxesPDF. Its parameters follow the same eight-value order as
        ''' makeTransactionsPDF.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeTaxesPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTaxesPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Same layout as makeTransactionsPDF (rpm, sec, cmy, lid, org, grp, sdt, edt), but a
            ' different action and element name.
            Dim results() As Object = Me.Invoke("makeTaxesPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of makeTaxesPDF.
        ''' </summary>
        Public Function BeginmakeTaxesPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeTaxesPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string from index 0, or rethrows the call's failure.
        ''' </summary>
        Public Function EndmakeTaxesPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub makeTaxesPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeTaxesPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub makeTaxesPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' First call binds the handler, and later calls reuse it.
            If (Me.makeTaxesPDFOperationCompleted Is Nothing) Then
                Me.makeTaxesPDFOperationCompleted = AddressOf Me.OnmakeTaxesPDFOperationCompleted
            End If
            ' Eight values in signature order.
            Me.InvokeAsync("makeTaxesPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTaxesPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTaxesPDFOperationCompleted(ByVal arg As Object)
            ' Returns silently when no handler is subscribed to makeTaxesPDFCompleted.
            If (Not (Me.makeTaxesPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTaxesPDFCompleted(Me, New makeTaxesPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action URI for makeComTotalsPDF, which takes no lid and no sec flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reportserver.example/makeComTotalsPDF", RequestNamespace:="http://www.reportserver.example/", ResponseNamespace:="http://www.reportserver.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeComTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Six values: rpm, cmy, org, grp, sdt, edt, sent in this order under the wrapped
            ' element.
            Dim results() As Object = Me.Invoke("makeComTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same six values.
        ''' </summary>
        Public Function BeginmakeComTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeComTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginmakeComTotalsPDF, and returns its string or rethrows its failure.
        ''' </summary>
        Public Function EndmakeComTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState to the overload that takes one.
        ''' </summary>
        Public Overloads Sub makeComTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.makeComTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
    End Class
    
End Namespace
