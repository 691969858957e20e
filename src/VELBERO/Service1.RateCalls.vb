' Client-side proxy calls for eleven remote SOAP operations. Each operation is offered in three
' calling styles that all go through one operation name. The synchronous method packs its
' arguments in declaration order into an object array, passes it to the inherited Invoke, and
' casts element 0 of the reply to its return type. The Begin/End pair wraps the same call in the
' IAsyncResult pattern. The Async overloads use the event-based pattern: they build a
' per-operation SendOrPostCallback field on first use and start InvokeAsync with it, and that
' callback later raises the matching Completed event with results, error, cancel flag and user
' state. The name string ties all three styles to the attributed synchronous method, so names and
' argument order must stay in step.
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
        ''' Completion delegate for GetPoolsReportAsync. It stays Nothing until the userState
        ''' overload first runs, which builds it once; every later call reuses it, so no new
        ''' delegate is allocated per request.
        ''' </summary>
        Private GetPoolsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ResetTermialKeepAliveAsync, filled on first use by the
        ''' userState overload and reused afterwards.
        ''' </summary>
        Private ResetTermialKeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for GetBetsPaidReportAsync, created lazily the same way as
        ''' the GetPoolsReport one.
        ''' </summary>
        Private GetBetsPaidReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetUKPotsRateAsync, Nothing until the first asynchronous
        ''' call of that operation.
        ''' </summary>
        Private SetUKPotsRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetORGpasswordAsync, built once on first use.
        ''' </summary>
        Private SetORGpasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetExtSymbolAsync, built once on first use.
        ''' </summary>
        Private SetExtSymbolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetExcSymbolAsync, built once on first use.
        ''' </summary>
        Private SetExcSymbolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetLocalRateAsync, built once on first use.
        ''' </summary>
        Private SetLocalRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetBaseRateAsync, built once on first use.
        ''' </summary>
        Private SetBaseRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetPotsRateAsync, built once on first use.
        ''' </summary>
        Private SetPotsRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SetIEPotsRateAsync, built once on first use.
        ''' </summary>
        Private SetIEPotsRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for the GETIneda asynchronous call. It turns the untyped state
        ''' object handed over by the base class into the typed GETInedaCompletedEventArgs and
        ''' raises GETInedaCompleted.
        ''' </summary>
        Private Sub OnGETInedaOperationCompleted(ByVal arg As Object)
            ' GETInedaCompletedEvent is the hidden backing delegate that VB creates for the event.
            ' When no handler is attached it is Nothing, and the event arguments are never built.
            If (Not (Me.GETInedaCompletedEvent) Is Nothing) Then
                ' arg is expected to be the InvokeCompletedEventArgs that the base class passes to
                ' the completion delegate; any other type would make CType throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged. A failed
                ' call therefore reaches subscribers in Error instead of being thrown on this
                ' path.
                RaiseEvent GETInedaCompleted(Me, New GETInedaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetPoolsReport", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPoolsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As PoolsReport
            ' Invoke looks up the method by this name, reads its SOAP attribute and serializes the
            ' array by position into the wrapped request. The array order must match the parameter
            ' list, lid first and InLocale last. A SOAP fault or transport failure surfaces as an
            ' exception thrown from this line.
            Dim results() As Object = Me.Invoke("GetPoolsReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' The reply array carries the return value at index 0. CType yields Nothing when the
            ' response holds no report and throws InvalidCastException when it holds some other
            ' type.
            Return CType(results(0),PoolsReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPoolsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same operation without blocking and returns at once. The caller must
            ' later pass the returned IAsyncResult to EndGetPoolsReport to obtain the report or
            ' the failure. callback runs when the reply arrives, and asyncState comes back on the
            ' IAsyncResult.
            Return Me.BeginInvoke("GetPoolsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPoolsReport(ByVal asyncResult As System.IAsyncResult) As PoolsReport
            ' EndInvoke blocks if the call is still running and rethrows any failure of the remote
            ' call here, not in BeginGetPoolsReport. The IAsyncResult must be the one returned by
            ' BeginGetPoolsReport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the synchronous path: element 0 cast to PoolsReport, Nothing when
            ' the reply is empty.
            Return CType(results(0),PoolsReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPoolsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Convenience overload that passes Nothing as userState, so the completed event's
            ' UserState is Nothing and calls made this way cannot be told apart by their state.
            Me.GetPoolsReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPoolsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' Lazy creation of the cached delegate: the first call builds it and all later calls
            ' reuse the stored instance.
            If (Me.GetPoolsReportOperationCompleted Is Nothing) Then
                Me.GetPoolsReportOperationCompleted = AddressOf Me.OnGetPoolsReportOperationCompleted
            End If
            ' Returns before the reply arrives. On completion the base class calls the cached
            ' delegate with an InvokeCompletedEventArgs, which OnGetPoolsReportOperationCompleted
            ' turns into the GetPoolsReportCompleted event. userState is handed back unchanged so
            ' a caller can match replies to several outstanding requests.
            Me.InvokeAsync("GetPoolsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetPoolsReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped completion callback to the typed
        ''' GetPoolsReportCompleted event.
        ''' </summary>
        Private Sub OnGetPoolsReportOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to GetPoolsReportCompleted; the reply is then
            ' simply dropped.
            If (Not (Me.GetPoolsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on, and the event args type is left to pick the
                ' report out of it. Error and Cancelled arrive as flags rather than exceptions.
                RaiseEvent GetPoolsReportCompleted(Me, New GetPoolsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/ResetTermialKeepAlive", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetTermialKeepAlive(ByVal lid As Long) As Object
            ' Only lid is sent. The declared return type is Object, so the next line returns the
            ' first reply element without any cast. Callers get whatever the serializer produced
            ' for the response, which may be Nothing.
            Dim results() As Object = Me.Invoke("ResetTermialKeepAlive", New Object() {lid})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Function BeginResetTermialKeepAlive(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of ResetTermialKeepAlive. Pair it with EndResetTermialKeepAlive
            ' using the returned IAsyncResult.
            Return Me.BeginInvoke("ResetTermialKeepAlive", New Object() {lid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndResetTermialKeepAlive(ByVal asyncResult As System.IAsyncResult) As Object
            ' Waits for completion if needed and rethrows a remote failure here. The result is
            ' again returned uncast as Object.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResetTermialKeepAliveAsync(ByVal lid As Long)
            ' Forwards with a Nothing userState, so the completed event reports no user state for
            ' this call.
            Me.ResetTermialKeepAliveAsync(lid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetTermialKeepAliveAsync(ByVal lid As Long, ByVal userState As Object)
            ' First call creates the completion delegate; later calls reuse it.
            If (Me.ResetTermialKeepAliveOperationCompleted Is Nothing) Then
                Me.ResetTermialKeepAliveOperationCompleted = AddressOf Me.OnResetTermialKeepAliveOperationCompleted
            End If
            ' Fires the call and returns at once. Completion flows to
            ' OnResetTermialKeepAliveOperationCompleted through the cached delegate.
            Me.InvokeAsync("ResetTermialKeepAlive", New Object() {lid}, Me.ResetTermialKeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion state into ResetTermialKeepAliveCompletedEventArgs
        ''' for subscribers.
        ''' </summary>
        Private Sub OnResetTermialKeepAliveOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are built and the outcome is discarded.
            If (Not (Me.ResetTermialKeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetTermialKeepAliveCompleted(Me, New ResetTermialKeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetBetsPaidReport", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetsPaidReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As BetsPaidReport
            ' Same six-argument shape and order as GetPoolsReport (lid, org, grp, sdt, edt,
            ' InLocale), but sent as a different operation name, and the reply is cast to
            ' BetsPaidReport instead.
            Dim results() As Object = Me.Invoke("GetBetsPaidReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            ' Nothing when the reply has no body value; InvalidCastException when it is not a
            ' BetsPaidReport.
            Return CType(results(0),BetsPaidReport)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBetsPaidReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. EndGetBetsPaidReport must receive this IAsyncResult to obtain
            ' the report.
            Return Me.BeginInvoke("GetBetsPaidReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBetsPaidReport(ByVal asyncResult As System.IAsyncResult) As BetsPaidReport
            ' Any exception raised by the remote call is rethrown from EndInvoke, not from the
            ' Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetsPaidReport)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBetsPaidReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            ' Delegates to the userState overload with Nothing, so UserState in the event is
            ' Nothing.
            Me.GetBetsPaidReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBetsPaidReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for this operation.
            If (Me.GetBetsPaidReportOperationCompleted Is Nothing) Then
                Me.GetBetsPaidReportOperationCompleted = AddressOf Me.OnGetBetsPaidReportOperationCompleted
            End If
            ' The argument array here must keep the same order as in the synchronous method,
            ' because the request is serialized from that method's parameter list.
            Me.InvokeAsync("GetBetsPaidReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetBetsPaidReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the untyped completion state onto GetBetsPaidReportCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetBetsPaidReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetsPaidReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any failure and Cancelled marks a call that was cancelled, so
                ' handlers must check both before reading the result.
                RaiseEvent GetBetsPaidReportCompleted(Me, New GetBetsPaidReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetUKPotsRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetUKPotsRate(ByVal org As String, ByVal exo As Double) As String
            ' org and exo are sent as two child elements of the wrapper. The XML serializer writes
            ' the Double in culture-independent form, so 0.5 goes on the wire as 0.5 even under a
            ' locale that uses a decimal comma.
            Dim results() As Object = Me.Invoke("SetUKPotsRate", New Object() {org, exo})
            ' The reply text is returned as it arrives, with no status check here. A Nothing reply
            ' stays Nothing after CType.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetUKPotsRate(ByVal org As String, ByVal exo As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of SetUKPotsRate. The string reply is obtained only through
            ' EndSetUKPotsRate.
            Return Me.BeginInvoke("SetUKPotsRate", New Object() {org, exo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetUKPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any remote failure, then returns element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetUKPotsRateAsync(ByVal org As String, ByVal exo As Double)
            ' Passes Nothing as userState on to the full overload.
            Me.SetUKPotsRateAsync(org, exo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetUKPotsRateAsync(ByVal org As String, ByVal exo As Double, ByVal userState As Object)
            ' Builds the completion delegate on the first asynchronous call only.
            If (Me.SetUKPotsRateOperationCompleted Is Nothing) Then
                Me.SetUKPotsRateOperationCompleted = AddressOf Me.OnSetUKPotsRateOperationCompleted
            End If
            ' Returns before the server answers. The reply is delivered through
            ' SetUKPotsRateCompleted.
            Me.InvokeAsync("SetUKPotsRate", New Object() {org, exo}, Me.SetUKPotsRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for SetUKPotsRate. It runs once per finished asynchronous call.
        ''' </summary>
        Private Sub OnSetUKPotsRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetUKPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays inside Results; the event args type extracts it.
                RaiseEvent SetUKPotsRateCompleted(Me, New SetUKPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetORGpassword", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetORGpassword(ByVal org As String, ByVal pwd As String) As String
            ' org and pwd are sent in that order as the two wrapped elements, and nothing in this
            ' method alters either value.
            Dim results() As Object = Me.Invoke("SetORGpassword", New Object() {org, pwd})
            ' Returns the server's reply string unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetORGpassword(ByVal org As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. The outcome must be collected with EndSetORGpassword.
            Return Me.BeginInvoke("SetORGpassword", New Object() {org, pwd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetORGpassword(ByVal asyncResult As System.IAsyncResult) As String
            ' A remote failure surfaces here as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetORGpasswordAsync(ByVal org As String, ByVal pwd As String)
            ' Forwards with Nothing as userState.
            Me.SetORGpasswordAsync(org, pwd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetORGpasswordAsync(ByVal org As String, ByVal pwd As String, ByVal userState As Object)
            ' One-time creation of this operation's completion delegate.
            If (Me.SetORGpasswordOperationCompleted Is Nothing) Then
                Me.SetORGpasswordOperationCompleted = AddressOf Me.OnSetORGpasswordOperationCompleted
            End If
            ' Completion arrives later through OnSetORGpasswordOperationCompleted and the
            ' SetORGpasswordCompleted event.
            Me.InvokeAsync("SetORGpassword", New Object() {org, pwd}, Me.SetORGpasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished call's state in SetORGpasswordCompletedEventArgs.
        ''' </summary>
        Private Sub OnSetORGpasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetORGpasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a failed update is only visible to
                ' handlers that inspect them.
                RaiseEvent SetORGpasswordCompleted(Me, New SetORGpasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetExtSymbol", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetExtSymbol(ByVal org As String, ByVal ext As String) As String
            ' Sends org and ext as the two wrapped parameters, in that order.
            Dim results() As Object = Me.Invoke("SetExtSymbol", New Object() {org, ext})
            ' Reply text is returned unchanged; Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetExtSymbol(ByVal org As String, ByVal ext As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with EndSetExtSymbol.
            Return Me.BeginInvoke("SetExtSymbol", New Object() {org, ext}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetExtSymbol(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows a remote failure, then returns the reply string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetExtSymbolAsync(ByVal org As String, ByVal ext As String)
            ' Forwards with Nothing as userState.
            Me.SetExtSymbolAsync(org, ext, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetExtSymbolAsync(ByVal org As String, ByVal ext As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.SetExtSymbolOperationCompleted Is Nothing) Then
                Me.SetExtSymbolOperationCompleted = AddressOf Me.OnSetExtSymbolOperationCompleted
            End If
            ' Result delivery happens through SetExtSymbolCompleted once the server replies.
            Me.InvokeAsync("SetExtSymbol", New Object() {org, ext}, Me.SetExtSymbolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for SetExtSymbol; it does nothing when the event has no handlers.
        ''' </summary>
        Private Sub OnSetExtSymbolOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetExtSymbolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies all four completion fields into the typed event args.
                RaiseEvent SetExtSymbolCompleted(Me, New SetExtSymbolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetExcSymbol", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetExcSymbol(ByVal org As String, ByVal exc As String) As String
            ' Sends org and exc in that order; the operation name differs from SetExtSymbol by one
            ' letter, so the string must match the attributed method exactly.
            Dim results() As Object = Me.Invoke("SetExcSymbol", New Object() {org, exc})
            ' Returns the reply string as it arrives.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetExcSymbol(ByVal org As String, ByVal exc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with EndSetExcSymbol.
            Return Me.BeginInvoke("SetExcSymbol", New Object() {org, exc}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetExcSymbol(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows a remote failure from the Begin/End path here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetExcSymbolAsync(ByVal org As String, ByVal exc As String)
            ' Forwards with Nothing as userState.
            Me.SetExcSymbolAsync(org, exc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetExcSymbolAsync(ByVal org As String, ByVal exc As String, ByVal userState As Object)
            ' One-time creation of the completion delegate.
            If (Me.SetExcSymbolOperationCompleted Is Nothing) Then
                Me.SetExcSymbolOperationCompleted = AddressOf Me.OnSetExcSymbolOperationCompleted
            End If
            ' Completion flows to OnSetExcSymbolOperationCompleted through the cached delegate.
            Me.InvokeAsync("SetExcSymbol", New Object() {org, exc}, Me.SetExcSymbolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion state into SetExcSymbolCompletedEventArgs.
        ''' </summary>
        Private Sub OnSetExcSymbolOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetExcSymbolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the result, error, cancellation flag and user state as
                ' delivered.
                RaiseEvent SetExcSymbolCompleted(Me, New SetExcSymbolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetLocalRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLocalRate(ByVal org As String, ByVal exz As Double) As String
            ' Sends org and the Double exz. Like the other rate setters it takes one org string
            ' and one Double, differing only in operation name.
            Dim results() As Object = Me.Invoke("SetLocalRate", New Object() {org, exz})
            ' Reply string returned unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetLocalRate(ByVal org As String, ByVal exz As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; EndSetLocalRate retrieves the reply.
            Return Me.BeginInvoke("SetLocalRate", New Object() {org, exz}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetLocalRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Any failure of the remote call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetLocalRateAsync(ByVal org As String, ByVal exz As Double)
            ' Forwards with Nothing as userState.
            Me.SetLocalRateAsync(org, exz, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetLocalRateAsync(ByVal org As String, ByVal exz As Double, ByVal userState As Object)
            ' Creates the completion delegate once.
            If (Me.SetLocalRateOperationCompleted Is Nothing) Then
                Me.SetLocalRateOperationCompleted = AddressOf Me.OnSetLocalRateOperationCompleted
            End If
            ' The reply is reported through SetLocalRateCompleted.
            Me.InvokeAsync("SetLocalRate", New Object() {org, exz}, Me.SetLocalRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for SetLocalRate.
        ''' </summary>
        Private Sub OnSetLocalRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetLocalRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array and the completion flags.
                RaiseEvent SetLocalRateCompleted(Me, New SetLocalRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetBaseRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetBaseRate(ByVal org As String, ByVal exr As Double) As String
            ' Sends org and exr; exr is serialized culture-independently like every Double in this
            ' class.
            Dim results() As Object = Me.Invoke("SetBaseRate", New Object() {org, exr})
            ' Returns the server's reply string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetBaseRate(ByVal org As String, ByVal exr As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with EndSetBaseRate.
            Return Me.BeginInvoke("SetBaseRate", New Object() {org, exr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetBaseRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows a remote failure, then returns element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetBaseRateAsync(ByVal org As String, ByVal exr As Double)
            ' Forwards with Nothing as userState.
            Me.SetBaseRateAsync(org, exr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetBaseRateAsync(ByVal org As String, ByVal exr As Double, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.SetBaseRateOperationCompleted Is Nothing) Then
                Me.SetBaseRateOperationCompleted = AddressOf Me.OnSetBaseRateOperationCompleted
            End If
            ' Result arrives through SetBaseRateCompleted.
            Me.InvokeAsync("SetBaseRate", New Object() {org, exr}, Me.SetBaseRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts completion state into SetBaseRateCompletedEventArgs.
        ''' </summary>
        Private Sub OnSetBaseRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetBaseRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked by handlers before they use the result.
                RaiseEvent SetBaseRateCompleted(Me, New SetBaseRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetPotsRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPotsRate(ByVal org As String, ByVal exo As Double) As String
            ' Sends org and exo; the arguments match SetUKPotsRate, but the operation name selects
            ' a different remote method.
            Dim results() As Object = Me.Invoke("SetPotsRate", New Object() {org, exo})
            ' Reply returned unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetPotsRate(ByVal org As String, ByVal exo As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; EndSetPotsRate retrieves the reply.
            Return Me.BeginInvoke("SetPotsRate", New Object() {org, exo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            ' A remote failure is rethrown from here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetPotsRateAsync(ByVal org As String, ByVal exo As Double)
            ' Forwards with Nothing as userState.
            Me.SetPotsRateAsync(org, exo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPotsRateAsync(ByVal org As String, ByVal exo As Double, ByVal userState As Object)
            ' One-time creation of the completion delegate.
            If (Me.SetPotsRateOperationCompleted Is Nothing) Then
                Me.SetPotsRateOperationCompleted = AddressOf Me.OnSetPotsRateOperationCompleted
            End If
            ' Completion flows to SetPotsRateCompleted.
            Me.InvokeAsync("SetPotsRate", New Object() {org, exo}, Me.SetPotsRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for SetPotsRate; it does no work when the event has no handlers.
        ''' </summary>
        Private Sub OnSetPotsRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion fields are passed on unchanged.
                RaiseEvent SetPotsRateCompleted(Me, New SetPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetIEPotsRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetIEPotsRate(ByVal org As String, ByVal exv As Double) As String
            ' Sends org and exv as the wrapped parameters of SetIEPotsRate.
            Dim results() As Object = Me.Invoke("SetIEPotsRate", New Object() {org, exv})
            ' Reply string returned as it arrives.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetIEPotsRate(ByVal org As String, ByVal exv As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start; pair it with EndSetIEPotsRate.
            Return Me.BeginInvoke("SetIEPotsRate", New Object() {org, exv}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetIEPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any remote failure, then returns element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetIEPotsRateAsync(ByVal org As String, ByVal exv As Double)
            ' Forwards with Nothing as userState.
            Me.SetIEPotsRateAsync(org, exv, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetIEPotsRateAsync(ByVal org As String, ByVal exv As Double, ByVal userState As Object)
            ' Creates the completion delegate once and reuses it afterwards.
            If (Me.SetIEPotsRateOperationCompleted Is Nothing) Then
                Me.SetIEPotsRateOperationCompleted = AddressOf Me.OnSetIEPotsRateOperationCompleted
            End If
            ' Returns immediately; the reply is delivered through SetIEPotsRateCompleted.
            Me.InvokeAsync("SetIEPotsRate", New Object() {org, exv}, Me.SetIEPotsRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the finished call's state into SetIEPotsRateCompletedEventArgs.
        ''' </summary>
        Private Sub OnSetIEPotsRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetIEPotsRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive Results, Error, Cancelled and UserState exactly as the base
                ' class reported them.
                RaiseEvent SetIEPotsRateCompleted(Me, New SetIEPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
