' Client-side proxy calls for a set of SOAP web service operations, added to the Service1 partial
' class that derives from SoapHttpClientProtocol. Most operations come in three calling styles: a
' blocking method built on Invoke, a Begin/End pair built on BeginInvoke and EndInvoke for
' IAsyncResult callers, and an event-based Async overload pair built on InvokeAsync that later
' raises a Completed event. Every style packs the arguments into an Object array in the exact
' order the service method declares, and reads the return value from element 0 of the result
' array. The event-based path uses one cached SendOrPostCallback field per operation, created on
' first use and pointing at a private handler that turns the base class's InvokeCompletedEventArgs
' into that operation's own event arguments. With the Begin/End style, the IAsyncResult returned
' by Begin must be passed to the matching End method to get the result or the exception.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate handed to InvokeAsync by GetVenueSummaryAsync; it stays Nothing
        ''' until the first such call creates it, and every later call on this proxy instance reuses
        ''' the same delegate.
        ''' </summary>
        Private GetVenueSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the GetDayReportAsync path; the base class calls it when the
        ''' request finishes, and it routes to OnGetDayReportOperationCompleted.
        ''' </summary>
        Private GetDayReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetOuts, filled in lazily by the four-argument GetOutsAsync
        ''' overload.
        ''' </summary>
        Private GetOutsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetDateSummary calls made through GetDateSummaryAsync.
        ''' </summary>
        Private GetDateSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetTerminals, pointing at the handler that raises
        ''' GetTerminalsCompleted.
        ''' </summary>
        Private GetTerminalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for AddPinMap, created on the first AddPinMapAsync call.
        ''' </summary>
        Private AddPinMapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetSoccerResults, shared by every GetSoccerResultsAsync call on
        ''' this instance.
        ''' </summary>
        Private GetSoccerResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for DORLERIAAccountSummary event-based calls.
        ''' </summary>
        Private DORLERIAAccountSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for UpdateAccountROS event-based calls.
        ''' </summary>
        Private UpdateAccountROSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for UpdateVenue event-based calls.
        ''' </summary>
        Private UpdateVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for UpdateTransaction event-based calls.
        ''' </summary>
        Private UpdateTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event GetVenueSummaryCompleted As GetVenueSummaryCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDayReportCompleted As GetDayReportCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOutsCompleted As GetOutsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDateSummaryCompleted As GetDateSummaryCompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub GetVenueSummaryAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' The delegate is created only once per proxy instance. Overlapping calls all complete
            ' through the same handler, and only their userState tells them apart.
            If (Me.GetVenueSummaryOperationCompleted Is Nothing) Then
                Me.GetVenueSummaryOperationCompleted = AddressOf Me.OnGetVenueSummaryOperationCompleted
            End If
            ' Array positions must follow the service method's parameter order (lid, org, grp,
            ' sdt, edt, InLocale), because the base class matches them to parameters by position.
            ' InvokeAsync returns at once and later posts the completion delegate through the
            ' synchronization context that was current when this call was made.
            Me.InvokeAsync("GetVenueSummary", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetVenueSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class posts completion of a GetVenueSummary request. arg is the
        ''' InvokeCompletedEventArgs it built, carrying the raw result array, any error, the
        ''' cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnGetVenueSummaryOperationCompleted(ByVal arg As Object)
            ' GetVenueSummaryCompletedEvent is the backing field Visual Basic generates for the
            ' event. It is Nothing when no handler is attached, and then the completion is dropped
            ' without building event arguments.
            If (Not (Me.GetVenueSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged, so a failed or cancelled request
                ' still raises the event instead of throwing here. The raw Results array is handed
                ' over as is.
                RaiseEvent GetVenueSummaryCompleted(Me, New GetVenueSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetDayReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DayReport
            ' Blocking call: Invoke serializes the six values in this order, sends the request,
            ' waits for the response and returns an Object array. A SOAP fault from the server
            ' comes out as an exception from Invoke, not as a return value.
            Dim results() As Object = Me.Invoke("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' Only element 0 is read, because the operation has a single return value and every
            ' parameter is ByVal. For example, a call with lid 5 sends {5, org, grp, sdt, edt,
            ' InLocale} and gets back a one-element array holding the DayReport.
            Return CType(results(0),DayReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDayReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without waiting. callback, if not Nothing, runs when the
            ' response arrives. The IAsyncResult must then be given to EndGetDayReport to collect
            ' the result.
            Return Me.BeginInvoke("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDayReport(ByVal asyncResult As System.IAsyncResult) As DayReport
            ' EndInvoke waits until the request started by BeginGetDayReport finishes and rethrows
            ' any failure from it, so the cast below only runs when a response was received.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DayReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDayReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Convenience overload that passes Nothing as userState, so the GetDayReportCompleted
            ' handler cannot tell several such calls apart.
            Me.GetDayReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDayReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' Same lazy creation as for the other operations; the check keeps one delegate per
            ' proxy instance.
            If (Me.GetDayReportOperationCompleted Is Nothing) Then
                Me.GetDayReportOperationCompleted = AddressOf Me.OnGetDayReportOperationCompleted
            End If
            ' The values and order are identical to the blocking GetDayReport, so the request on
            ' the wire is the same; only the way the result comes back differs.
            Me.InvokeAsync("GetDayReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetDayReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetDayReportAsync. The base class passes an
        ''' InvokeCompletedEventArgs boxed as Object, which is why the cast below is needed.
        ''' </summary>
        Private Sub OnGetDayReportOperationCompleted(ByVal arg As Object)
            ' Skips all work when no one has subscribed to GetDayReportCompleted.
            If (Not (Me.GetDayReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the generic completion data in GetDayReportCompletedEventArgs, so
                ' subscribers receive a type specific to this operation.
                RaiseEvent GetDayReportCompleted(Me, New GetDayReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetOuts", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOuts(ByVal org As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' GetOuts takes only org and the two date strings, so the request array has three
            ' elements, in that order, with no lid, grp or InLocale.
            Dim results() As Object = Me.Invoke("GetOuts", New Object() {org, sdt, edt})
            ' Element 0 of the response is cast to Transactions, the declared return type of the
            ' operation.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetOuts(ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of GetOuts with the same three-element array; pair it with
            ' EndGetOuts.
            Return Me.BeginInvoke("GetOuts", New Object() {org, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetOuts(ByVal asyncResult As System.IAsyncResult) As Transactions
            ' Waits for the GetOuts request, rethrows its failure if any, then reads element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal org As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards with a Nothing userState to the four-argument overload.
            Me.GetOutsAsync(org, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOutsAsync(ByVal org As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' The first GetOutsAsync call on this instance creates the delegate; later calls find
            ' it set and skip this step.
            If (Me.GetOutsOperationCompleted Is Nothing) Then
                Me.GetOutsOperationCompleted = AddressOf Me.OnGetOutsOperationCompleted
            End If
            ' Returns immediately; the result arrives through GetOutsCompleted, and the userState
            ' given here is handed back in the event arguments.
            Me.InvokeAsync("GetOuts", New Object() {org, sdt, edt}, Me.GetOutsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetOutsAsync, called by the base class rather than by user code.
        ''' </summary>
        Private Sub OnGetOutsOperationCompleted(ByVal arg As Object)
            ' Checks the event's generated backing field; without subscribers nothing is raised.
            If (Not (Me.GetOutsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, so subscribers must check them
                ' before using the result.
                RaiseEvent GetOutsCompleted(Me, New GetOutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetDateSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDateSummary(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As DateSummary
            ' Same six arguments in the same order as GetDayReport, but the response is
            ' deserialized as a DateSummary.
            Dim results() As Object = Me.Invoke("GetDateSummary", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' Element 0 holds the single return value of the operation.
            Return CType(results(0),DateSummary)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDateSummary(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetDateSummary without waiting; the IAsyncResult must go to
            ' EndGetDateSummary.
            Return Me.BeginInvoke("GetDateSummary", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDateSummary(ByVal asyncResult As System.IAsyncResult) As DateSummary
            ' Waits for completion and rethrows a failed request before the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DateSummary)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDateSummaryAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Passes Nothing as userState, so concurrent calls made through this overload cannot
            ' be told apart in the handler.
            Me.GetDateSummaryAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDateSummaryAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' One-time creation of the GetDateSummary completion delegate.
            If (Me.GetDateSummaryOperationCompleted Is Nothing) Then
                Me.GetDateSummaryOperationCompleted = AddressOf Me.OnGetDateSummaryOperationCompleted
            End If
            ' Argument order must stay in step with the blocking GetDateSummary; changing one
            ' without the other would send values to the wrong parameters.
            Me.InvokeAsync("GetDateSummary", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetDateSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetDateSummaryAsync.
        ''' </summary>
        Private Sub OnGetDateSummaryOperationCompleted(ByVal arg As Object)
            ' No subscribers means the result is discarded.
            If (Not (Me.GetDateSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps results, error, cancelled flag and userState into
                ' GetDateSummaryCompletedEventArgs and raises the event.
                RaiseEvent GetDateSummaryCompleted(Me, New GetDateSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTerminals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTerminals(ByVal lid As Long, ByVal org As String, ByVal grp As String) As Terminals
            ' Three values are sent, in the order lid, org, grp; there are no date parameters for
            ' this operation.
            Dim results() As Object = Me.Invoke("GetTerminals", New Object() {lid, org, grp})
            ' Casts the single returned value to Terminals.
            Return CType(results(0),Terminals)
        End Function
        
        '''<remarks/>
        Public Function BeginGetTerminals(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of GetTerminals; callback and asyncState are passed through to
            ' the base class untouched.
            Return Me.BeginInvoke("GetTerminals", New Object() {lid, org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetTerminals(ByVal asyncResult As System.IAsyncResult) As Terminals
            ' Waits for the GetTerminals request started by BeginGetTerminals and rethrows any
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Terminals)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTerminalsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String)
            ' Forwards with a Nothing userState.
            Me.GetTerminalsAsync(lid, org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTerminalsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' Creates the completion delegate only on first use.
            If (Me.GetTerminalsOperationCompleted Is Nothing) Then
                Me.GetTerminalsOperationCompleted = AddressOf Me.OnGetTerminalsOperationCompleted
            End If
            ' Result delivery happens through GetTerminalsCompleted, not through a return value.
            Me.InvokeAsync("GetTerminals", New Object() {lid, org, grp}, Me.GetTerminalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetTerminalsAsync.
        ''' </summary>
        Private Sub OnGetTerminalsOperationCompleted(ByVal arg As Object)
            ' Raises nothing when the event has no handlers.
            If (Not (Me.GetTerminalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so a failed GetTerminals call still
                ' reaches subscribers.
                RaiseEvent GetTerminalsCompleted(Me, New GetTerminalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddPinMap", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String) As String
            ' Sends lid, acc and pin as three elements, in that order.
            Dim results() As Object = Me.Invoke("AddPinMap", New Object() {lid, acc, pin})
            ' The service answers with a plain string, taken from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddPinMap(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts AddPinMap without waiting; finish with EndAddPinMap.
            Return Me.BeginInvoke("AddPinMap", New Object() {lid, acc, pin}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddPinMap(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request and rethrows any failure from it before reading the string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String)
            ' Forwards with a Nothing userState.
            Me.AddPinMapAsync(lid, acc, pin, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPinMapAsync(ByVal lid As Long, ByVal acc As String, ByVal pin As String, ByVal userState As Object)
            ' Lazy, one-time creation of the AddPinMap completion delegate.
            If (Me.AddPinMapOperationCompleted Is Nothing) Then
                Me.AddPinMapOperationCompleted = AddressOf Me.OnAddPinMapOperationCompleted
            End If
            ' Same three-element array as the blocking AddPinMap.
            Me.InvokeAsync("AddPinMap", New Object() {lid, acc, pin}, Me.AddPinMapOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AddPinMapAsync.
        ''' </summary>
        Private Sub OnAddPinMapOperationCompleted(ByVal arg As Object)
            ' Skips raising when AddPinMapCompleted has no subscribers.
            If (Not (Me.AddPinMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds AddPinMapCompletedEventArgs from the generic completion data and raises
                ' the event.
                RaiseEvent AddPinMapCompleted(Me, New AddPinMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetSoccerResults", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSoccerResults(ByVal tcd As String) As SoccerResults
            ' The only argument is tcd, sent as a one-element array.
            Dim results() As Object = Me.Invoke("GetSoccerResults", New Object() {tcd})
            ' Casts element 0 to SoccerResults.
            Return CType(results(0),SoccerResults)
        End Function
        
        '''<remarks/>
        Public Function BeginGetSoccerResults(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the single tcd argument.
            Return Me.BeginInvoke("GetSoccerResults", New Object() {tcd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetSoccerResults(ByVal asyncResult As System.IAsyncResult) As SoccerResults
            ' Waits for completion and rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SoccerResults)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSoccerResultsAsync(ByVal tcd As String)
            ' Forwards with a Nothing userState.
            Me.GetSoccerResultsAsync(tcd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSoccerResultsAsync(ByVal tcd As String, ByVal userState As Object)
            ' Creates the GetSoccerResults completion delegate once.
            If (Me.GetSoccerResultsOperationCompleted Is Nothing) Then
                Me.GetSoccerResultsOperationCompleted = AddressOf Me.OnGetSoccerResultsOperationCompleted
            End If
            ' Returns at once; the outcome is delivered through GetSoccerResultsCompleted.
            Me.InvokeAsync("GetSoccerResults", New Object() {tcd}, Me.GetSoccerResultsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetSoccerResultsAsync.
        ''' </summary>
        Private Sub OnGetSoccerResultsOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.GetSoccerResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes error, cancelled flag and userState through unchanged.
                RaiseEvent GetSoccerResultsCompleted(Me, New GetSoccerResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DORLERIAAccountSummary", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DORLERIAAccountSummary(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Seven values go out, in the order rpm, cmy, lid, org, grp, sdt, edt: rpm at index 0
            ' and edt at index 6. This differs from the other operations, where lid comes first.
            Dim results() As Object = Me.Invoke("DORLERIAAccountSummary", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            ' The service returns a single string, read from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginDORLERIAAccountSummary(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same seven-element array; pair it with
            ' EndDORLERIAAccountSummary.
            Return Me.BeginInvoke("DORLERIAAccountSummary", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDORLERIAAccountSummary(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the request, rethrows any failure, then returns the string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DORLERIAAccountSummaryAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards all seven values plus a Nothing userState.
            Me.DORLERIAAccountSummaryAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DORLERIAAccountSummaryAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' One-time creation of the completion delegate for this operation.
            If (Me.DORLERIAAccountSummaryOperationCompleted Is Nothing) Then
                Me.DORLERIAAccountSummaryOperationCompleted = AddressOf Me.OnDORLERIAAccountSummaryOperationCompleted
            End If
            ' The array order must match the blocking method exactly, because the base class binds
            ' values by position.
            Me.InvokeAsync("DORLERIAAccountSummary", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.DORLERIAAccountSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DORLERIAAccountSummaryAsync.
        ''' </summary>
        Private Sub OnDORLERIAAccountSummaryOperationCompleted(ByVal arg As Object)
            ' Checks the generated backing field of the event before doing any work.
            If (Not (Me.DORLERIAAccountSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DORLERIAAccountSummaryCompleted with the forwarded completion data.
                RaiseEvent DORLERIAAccountSummaryCompleted(Me, New DORLERIAAccountSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateAccountROS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAccountROS(ByVal lid As Long, ByVal a As String, ByVal b As String) As String
            ' Sends lid followed by a and b, as three positional elements.
            Dim results() As Object = Me.Invoke("UpdateAccountROS", New Object() {lid, a, b})
            ' Element 0 is the string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateAccountROS(ByVal lid As Long, ByVal a As String, ByVal b As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; finish with EndUpdateAccountROS.
            Return Me.BeginInvoke("UpdateAccountROS", New Object() {lid, a, b}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateAccountROS(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request started by BeginUpdateAccountROS.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAccountROSAsync(ByVal lid As Long, ByVal a As String, ByVal b As String)
            ' Forwards with a Nothing userState.
            Me.UpdateAccountROSAsync(lid, a, b, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAccountROSAsync(ByVal lid As Long, ByVal a As String, ByVal b As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.UpdateAccountROSOperationCompleted Is Nothing) Then
                Me.UpdateAccountROSOperationCompleted = AddressOf Me.OnUpdateAccountROSOperationCompleted
            End If
            ' Same three values in the same order as the blocking form.
            Me.InvokeAsync("UpdateAccountROS", New Object() {lid, a, b}, Me.UpdateAccountROSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateAccountROSAsync.
        ''' </summary>
        Private Sub OnUpdateAccountROSOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.UpdateAccountROSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateAccountROSCompleted, with error and cancellation passed through.
                RaiseEvent UpdateAccountROSCompleted(Me, New UpdateAccountROSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateVenue(ByVal vn As Venue) As String
            ' The whole Venue object is sent as the single argument, and the base class
            ' XML-serializes its public members into the request body.
            Dim results() As Object = Me.Invoke("UpdateVenue", New Object() {vn})
            ' The reply is a string in element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateVenue(ByVal vn As Venue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start carrying the single Venue argument.
            Return Me.BeginInvoke("UpdateVenue", New Object() {vn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateVenue(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the UpdateVenue request and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateVenueAsync(ByVal vn As Venue)
            ' Forwards with a Nothing userState.
            Me.UpdateVenueAsync(vn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateVenueAsync(ByVal vn As Venue, ByVal userState As Object)
            ' One-time creation of the UpdateVenue completion delegate.
            If (Me.UpdateVenueOperationCompleted Is Nothing) Then
                Me.UpdateVenueOperationCompleted = AddressOf Me.OnUpdateVenueOperationCompleted
            End If
            ' The Venue is read for serialization when the request is built; once the call is
            ' started, later changes to it are not guaranteed to be included.
            Me.InvokeAsync("UpdateVenue", New Object() {vn}, Me.UpdateVenueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateVenueAsync.
        ''' </summary>
        Private Sub OnUpdateVenueOperationCompleted(ByVal arg As Object)
            ' Skips work when UpdateVenueCompleted has no handlers.
            If (Not (Me.UpdateVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateVenueCompleted with the forwarded results, error, cancelled flag
                ' and userState.
                RaiseEvent UpdateVenueCompleted(Me, New UpdateVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/UpdateTransaction", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTransaction(ByVal t As transactioninfo) As String
            ' Sends the transactioninfo object as the only argument, serialized as XML.
            Dim results() As Object = Me.Invoke("UpdateTransaction", New Object() {t})
            ' Reads the string reply from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUpdateTransaction(ByVal t As transactioninfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts UpdateTransaction without waiting; pair it with EndUpdateTransaction.
            Return Me.BeginInvoke("UpdateTransaction", New Object() {t}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpdateTransaction(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any failure from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateTransactionAsync(ByVal t As transactioninfo)
            ' Forwards with a Nothing userState.
            Me.UpdateTransactionAsync(t, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTransactionAsync(ByVal t As transactioninfo, ByVal userState As Object)
            ' Creates the UpdateTransaction completion delegate once per instance.
            If (Me.UpdateTransactionOperationCompleted Is Nothing) Then
                Me.UpdateTransactionOperationCompleted = AddressOf Me.OnUpdateTransactionOperationCompleted
            End If
            ' Returns immediately; the string reply arrives through UpdateTransactionCompleted.
            Me.InvokeAsync("UpdateTransaction", New Object() {t}, Me.UpdateTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateTransactionAsync.
        ''' </summary>
        Private Sub OnUpdateTransactionOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached.
            If (Not (Me.UpdateTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateTransactionCompleted, forwarding error and cancellation rather than
                ' throwing.
                RaiseEvent UpdateTransactionCompleted(Me, New UpdateTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetRaceResultEXZ", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRaceResultEXZ(ByVal exz As Double, ByVal tid As String, ByVal dat As String, ByVal rac As Integer) As RaceResult
            ' Four values are sent in the order exz (Double), tid, dat, rac (Integer). Their types
            ' must match the service's, because each is serialized according to the declared
            ' parameter type.
            Dim results() As Object = Me.Invoke("GetRaceResultEXZ", New Object() {exz, tid, dat, rac})
            ' Casts element 0 to RaceResult.
            Return CType(results(0),RaceResult)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRaceResultEXZ(ByVal exz As Double, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same four-element array; finish with
            ' EndGetRaceResultEXZ.
            Return Me.BeginInvoke("GetRaceResultEXZ", New Object() {exz, tid, dat, rac}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRaceResultEXZ(ByVal asyncResult As System.IAsyncResult) As RaceResult
            ' Waits for the GetRaceResultEXZ request and rethrows any failure before reading the
            ' result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),RaceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRaceResultEXZAsync(ByVal exz As Double, ByVal tid As String, ByVal dat As String, ByVal rac As Integer)
            ' Forwards the four values with a Nothing userState, following the same overload
            ' pattern as the other operations.
            Me.GetRaceResultEXZAsync(exz, tid, dat, rac, Nothing)
        End Sub
        
    End Class
    
End Namespace
