' Calls a remote SOAP reporting service and returns each generated report as a String, with no
' local processing beyond packing arguments and unpacking the first result. Each operation can be
' called in up to three ways. The synchronous function blocks until the reply arrives. The
' Begin/End pair splits one call around an IAsyncResult. The Async overloads return at once and
' raise a Completed event through a per-operation SendOrPostCallback field, which is created on
' first use and shared by later calls on the same instance. In every form the arguments go in an
' Object array whose order must match the named web method's parameter list. The reply's element 0
' is cast to String.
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
        ''' InvokeAsync calls the delegate in this field when a company totals request finishes. It
        ''' stays Nothing until the first makeComTotalsPDFAsync call sets it, and every later call
        ''' on this instance reuses it. The fields below follow the same rule, one per operation.
        ''' </summary>
        Private makeComTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeOrgTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeGrpTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeVenTotalsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTransfersReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTillDropSweepPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerCashReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerCashSummaryPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private makeTellerTransactionsPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event makeComTotalsPDFCompleted As makeComTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeOrgTotalsPDFCompleted As makeOrgTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeGrpTotalsPDFCompleted As makeGrpTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeVenTotalsPDFCompleted As makeVenTotalsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTransfersReportPDFCompleted As makeTransfersReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTillDropSweepPDFCompleted As makeTillDropSweepPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerCashReportPDFCompleted As makeTellerCashReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerCashSummaryPDFCompleted As makeTellerCashSummaryPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeTellerTransactionsPDFCompleted As makeTellerTransactionsPDFCompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub makeComTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The event is raised only from OnmakeComTotalsPDFOperationCompleted, so this delegate
            ' must be in place before InvokeAsync. Otherwise the completion has no route back to
            ' makeComTotalsPDFCompleted subscribers.
            If (Me.makeComTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeComTotalsPDFOperationCompleted = AddressOf Me.OnmakeComTotalsPDFOperationCompleted
            End If
            ' InvokeAsync looks up the web method by this name and serializes the array against
            ' its parameters by position, so the six values must keep the order rpm, cmy, org,
            ' grp, sdt, edt. The call returns immediately. userState travels with the request,
            ' comes back in the completion args, and is the object CancelAsync expects for this
            ' call.
            Me.InvokeAsync("makeComTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeComTotalsPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request ends, whether it succeeded, failed or was cancelled. It is posted
        ''' through the SynchronizationContext that was current at the InvokeAsync call, so a UI
        ''' caller gets it back on its own thread.
        ''' </summary>
        Private Sub OnmakeComTotalsPDFOperationCompleted(ByVal arg As Object)
            ' makeComTotalsPDFCompletedEvent is the backing delegate Visual Basic creates for the
            ' event. With no subscribers, the finished result, including any error, is dropped
            ' without being examined.
            If (Not (Me.makeComTotalsPDFCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs to this callback, so this
                ' narrowing cast depends on that contract, not on Option Strict.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A server fault
                ' reaches handlers through Error instead of being thrown on this path.
                RaiseEvent makeComTotalsPDFCompleted(Me, New makeComTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeOrgTotalsPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeOrgTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Invoke blocks the caller until the reply arrives or the client Timeout elapses. A
            ' SOAP fault is thrown as SoapException. The action URI, namespaces and
            ' Literal/Wrapped style in the attribute above fix the envelope's shape, and the array
            ' order must match this method's parameters.
            Dim results() As Object = Me.Invoke("makeOrgTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' Wrapped style with no ByRef parameters leaves only the return element in results, at
            ' index 0. If that slot is Nothing, the function returns Nothing instead of failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeOrgTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without waiting. callback, if given, is called when the reply
            ' is ready, and asyncState becomes the returned IAsyncResult's AsyncState.
            Return Me.BeginInvoke("makeOrgTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeOrgTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Must be given the IAsyncResult from BeginmakeOrgTotalsPDF. It waits if the call is
            ' still running, and faults or transport errors are thrown here, not from the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply exactly as the synchronous form does, so both paths yield the same
            ' String for the same response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeOrgTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passing Nothing as userState leaves the completion args with no state, so handlers
            ' cannot tell concurrent org totals calls apart by that object.
            Me.makeOrgTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeOrgTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Each operation has its own field, so this delegate only ever routes org totals
            ' completions to makeOrgTotalsPDFCompleted.
            If (Me.makeOrgTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeOrgTotalsPDFOperationCompleted = AddressOf Me.OnmakeOrgTotalsPDFOperationCompleted
            End If
            ' Same six-value order as the synchronous call. A reordering here would send values
            ' under the wrong parameter names while still compiling.
            Me.InvokeAsync("makeOrgTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeOrgTotalsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeOrgTotalsPDFOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result of the asynchronous org totals call is lost.
            If (Not (Me.makeOrgTotalsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeOrgTotalsPDFCompleted(Me, New makeOrgTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeGrpTotalsPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeGrpTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' The totals operations in this class share one signature: only rpm is an Integer and
            ' the other five are Strings. An org code passed in the grp slot still type-checks and
            ' is silently sent as the group value.
            Dim results() As Object = Me.Invoke("makeGrpTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeGrpTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeGrpTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeGrpTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Pair only with the IAsyncResult from BeginmakeGrpTotalsPDF. The result is cast like
            ' the synchronous call's.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeGrpTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Convenience overload that forwards with a Nothing userState.
            Me.makeGrpTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeGrpTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeGrpTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeGrpTotalsPDFOperationCompleted = AddressOf Me.OnmakeGrpTotalsPDFOperationCompleted
            End If
            Me.InvokeAsync("makeGrpTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeGrpTotalsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeGrpTotalsPDFOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call was started still receive the event, because the
            ' subscriber check happens at completion time, not at InvokeAsync.
            If (Not (Me.makeGrpTotalsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeGrpTotalsPDFCompleted(Me, New makeGrpTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeVenTotalsPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeVenTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Same six-parameter layout as the org and group totals; only the web method name
            ' differs.
            Dim results() As Object = Me.Invoke("makeVenTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeVenTotalsPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeVenTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeVenTotalsPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeVenTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards to the full overload with userState Nothing.
            Me.makeVenTotalsPDFAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeVenTotalsPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeVenTotalsPDFOperationCompleted Is Nothing) Then
                Me.makeVenTotalsPDFOperationCompleted = AddressOf Me.OnmakeVenTotalsPDFOperationCompleted
            End If
            ' The method name string must match the synchronous function's name exactly, because
            ' that is how InvokeAsync finds the parameter metadata.
            Me.InvokeAsync("makeVenTotalsPDF", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.makeVenTotalsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeVenTotalsPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeVenTotalsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array unchanged.
                RaiseEvent makeVenTotalsPDFCompleted(Me, New makeVenTotalsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeTransfersReportPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransfersReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Transfers insert lid as a Long in the second slot, giving seven values: rpm, lid,
            ' cmy, org, grp, sdt, edt. The array must mirror that order, because a Long in a
            ' String slot cannot map to the right element.
            Dim results() As Object = Me.Invoke("makeTransfersReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTransfersReportPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven-value array as the synchronous call; callback and asyncState are not sent
            ' to the server.
            Return Me.BeginInvoke("makeTransfersReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTransfersReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Throws any fault from the call started by BeginmakeTransfersReportPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTransfersReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with userState Nothing, keeping lid in second position.
            Me.makeTransfersReportPDFAsync(rpm, lid, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTransfersReportPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTransfersReportPDFOperationCompleted Is Nothing) Then
                Me.makeTransfersReportPDFOperationCompleted = AddressOf Me.OnmakeTransfersReportPDFOperationCompleted
            End If
            ' The seven-value order here must stay in step with makeTransfersReportPDF's parameter
            ' list.
            Me.InvokeAsync("makeTransfersReportPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, Me.makeTransfersReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTransfersReportPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTransfersReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set for failed requests and Cancelled for ones stopped with
                ' CancelAsync. Handlers should check both before using Results.
                RaiseEvent makeTransfersReportPDFCompleted(Me, New makeTransfersReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeTillDropSweepPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTillDropSweepPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Till drop sweep uses exactly the transfers layout: rpm, lid, then the five strings.
            Dim results() As Object = Me.Invoke("makeTillDropSweepPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTillDropSweepPDF(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("makeTillDropSweepPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTillDropSweepPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTillDropSweepPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState.
            Me.makeTillDropSweepPDFAsync(rpm, lid, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTillDropSweepPDFAsync(ByVal rpm As Integer, ByVal lid As Long, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTillDropSweepPDFOperationCompleted Is Nothing) Then
                Me.makeTillDropSweepPDFOperationCompleted = AddressOf Me.OnmakeTillDropSweepPDFOperationCompleted
            End If
            ' Order rpm, lid, cmy, org, grp, sdt, edt, matching makeTillDropSweepPDF.
            Me.InvokeAsync("makeTillDropSweepPDF", New Object() {rpm, lid, cmy, org, grp, sdt, edt}, Me.makeTillDropSweepPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTillDropSweepPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTillDropSweepPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTillDropSweepPDFCompleted(Me, New makeTillDropSweepPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeTellerCashReportPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Teller cash report adds a Boolean sec second and moves lid after cmy, giving {rpm,
            ' sec, cmy, lid, org, grp, sdt, edt}. An array copied from the transfers call, {rpm,
            ' lid, cmy, …}, would shift every value after rpm by one position.
            Dim results() As Object = Me.Invoke("makeTellerCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eight values in the same order as the synchronous call.
            Return Me.BeginInvoke("makeTellerCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerCashReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards all eight values plus a Nothing userState; sec stays second and lid fourth.
            Me.makeTellerCashReportPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerCashReportPDFOperationCompleted Is Nothing) Then
                Me.makeTellerCashReportPDFOperationCompleted = AddressOf Me.OnmakeTellerCashReportPDFOperationCompleted
            End If
            ' Keeping this array aligned with the eight-parameter signature is what makes sec and
            ' lid land in the right elements.
            Me.InvokeAsync("makeTellerCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTellerCashReportPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerCashReportPDFOperationCompleted(ByVal arg As Object)
            ' Only subscribers of makeTellerCashReportPDFCompleted are notified; other operations'
            ' events are unaffected.
            If (Not (Me.makeTellerCashReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerCashReportPDFCompleted(Me, New makeTellerCashReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeTellerCashSummaryPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Summary drops sec but keeps lid after cmy, giving seven values {rpm, cmy, lid, org,
            ' grp, sdt, edt}. This differs from the transfers order, where lid comes before cmy.
            Dim results() As Object = Me.Invoke("makeTellerCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same cmy-then-lid order as the synchronous summary call.
            Return Me.BeginInvoke("makeTellerCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerCashSummaryPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with userState Nothing.
            Me.makeTellerCashSummaryPDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerCashSummaryPDFOperationCompleted Is Nothing) Then
                Me.makeTellerCashSummaryPDFOperationCompleted = AddressOf Me.OnmakeTellerCashSummaryPDFOperationCompleted
            End If
            ' The summary's seven-value order, with lid third, must be preserved here.
            Me.InvokeAsync("makeTellerCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTellerCashSummaryPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerCashSummaryPDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.makeTellerCashSummaryPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerCashSummaryPDFCompleted(Me, New makeTellerCashSummaryPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeTellerTransactionsPDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Same eight-value layout as the teller cash report, with sec second and lid fourth.
            Dim results() As Object = Me.Invoke("makeTellerTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the synchronous array exactly.
            Return Me.BeginInvoke("makeTellerTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerTransactionsPDF(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState; argument positions are unchanged.
            Me.makeTellerTransactionsPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTellerTransactionsPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.makeTellerTransactionsPDFOperationCompleted Is Nothing) Then
                Me.makeTellerTransactionsPDFOperationCompleted = AddressOf Me.OnmakeTellerTransactionsPDFOperationCompleted
            End If
            ' Order rpm, sec, cmy, lid, org, grp, sdt, edt, matching makeTellerTransactionsPDF.
            Me.InvokeAsync("makeTellerTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeTellerTransactionsPDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnmakeTellerTransactionsPDFOperationCompleted(ByVal arg As Object)
            ' Handlers for this event receive the Results array wrapped by
            ' makeTellerTransactionsPDFCompletedEventArgs.
            If (Not (Me.makeTellerTransactionsPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent makeTellerTransactionsPDFCompleted(Me, New makeTellerTransactionsPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.reports-service.example/makeTellerTransactionsVenuePDF", RequestNamespace:="http://www.reports-service.example/", ResponseNamespace:="http://www.reports-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTellerTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Venue variant uses the summary's seven-value layout, without sec: rpm, cmy, lid,
            ' then the four remaining strings.
            Dim results() As Object = Me.Invoke("makeTellerTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTellerTransactionsVenuePDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState stay on the client; only the seven report arguments are
            ' sent.
            Return Me.BeginInvoke("makeTellerTransactionsVenuePDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTellerTransactionsVenuePDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Must be given the IAsyncResult from BeginmakeTellerTransactionsVenuePDF, and any
            ' fault from that call is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
