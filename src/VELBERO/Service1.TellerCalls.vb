' Client-side calls for teller, till and fund-transfer operations on a SOAP web service. Each
' operation comes in three shapes over one request: a blocking call through Invoke, a Begin/End
' pair over BeginInvoke and EndInvoke, and event-based Async overloads over InvokeAsync. Every
' variant of an operation sends the same values in the same order under the same operation name,
' and SoapHttpClientProtocol matches that name to the attributed synchronous method to build the
' wrapped, literal request. Event-based calls share one lazily created SendOrPostCallback per
' operation, which unpacks InvokeCompletedEventArgs and raises that operation's Completed event.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for transferLogWriteAsync. It stays Nothing until the first
        ''' event-based call creates it, and that one instance then serves every later
        ''' transferLogWrite call on this proxy.
        ''' </summary>
        Private transferLogWriteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for transferFundsAsync, created on first use. Its target wraps the
        ''' raw results into transferFundsCompletedEventArgs, which carries the Ibalance reply.
        ''' </summary>
        Private transferFundsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerLogAsync. Its target raises an event with no result value,
        ''' because tellerLog returns nothing.
        ''' </summary>
        Private tellerLogOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerLockAsync, built once and then shared by all pending
        ''' tellerLock calls on this instance.
        ''' </summary>
        Private tellerLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerTillSweepAsync, built on the first event-based sweep call.
        ''' </summary>
        Private tellerTillSweepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerTillDropAsync, built on the first event-based drop call.
        ''' </summary>
        Private tellerTillDropOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerAddAsync. It is assigned only inside tellerAddAsync.
        ''' </summary>
        Private tellerAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerDeleteAsync. It is assigned only inside tellerDeleteAsync.
        ''' </summary>
        Private tellerDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerEndShiftAsync. It is assigned only inside
        ''' tellerEndShiftAsync.
        ''' </summary>
        Private tellerEndShiftOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/transferLogWrite", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function transferLogWrite(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Decimal, ByVal svn As String, ByVal pbs As Decimal _
                    , ByVal dst As Long, ByVal crd As Decimal, ByVal dvn As String, ByVal pbd As Decimal, ByVal res As String) As String
            ' Invoke finds the method named "transferLogWrite" on this class and maps the array by
            ' position onto its parameters, so the thirteen values must stay in declaration order
            ' (cmy through res). A SOAP fault or transport error is thrown from here, and then
            ' nothing is returned.
            Dim results() As Object = Me.Invoke("transferLogWrite", New Object() {cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res})
            ' results(0) holds the single return element of the wrapped response. CType only
            ' converts, so a missing element arrives as Nothing and the caller receives a null
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintransferLogWrite(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Decimal, ByVal svn As String, ByVal pbs As Decimal, ByVal dst As Long, ByVal crd As Decimal, ByVal dvn As String, ByVal pbd As Decimal, ByVal res As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same thirteen values without blocking and returns at once. The callback
            ' fires when the reply arrives, and the returned IAsyncResult must then go to
            ' EndtransferLogWrite to read the result or the fault.
            Return Me.BeginInvoke("transferLogWrite", New Object() {cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtransferLogWrite(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call begun by BegintransferLogWrite is still running. Any
            ' fault is rethrown here, not inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same unwrapping as the blocking call: the first element, cast to String, with
            ' Nothing passed through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub transferLogWriteAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Decimal, ByVal svn As String, ByVal pbs As Decimal, ByVal dst As Long, ByVal crd As Decimal, ByVal dvn As String, ByVal pbd As Decimal, ByVal res As String)
            ' Passes Nothing as userState, so handlers of transferLogWriteCompleted cannot tell
            ' this call apart from others started the same way.
            Me.transferLogWriteAsync(cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub transferLogWriteAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dat As String, ByVal src As Long, ByVal deb As Decimal, ByVal svn As String, ByVal pbs As Decimal, ByVal dst As Long, ByVal crd As Decimal, ByVal dvn As String, ByVal pbd As Decimal, ByVal res As String, ByVal userState As Object)
            ' Lazy creation avoids building a delegate for operations that are never called
            ' asynchronously. After the first call this test is false and the cached instance is
            ' reused.
            If (Me.transferLogWriteOperationCompleted Is Nothing) Then
                Me.transferLogWriteOperationCompleted = AddressOf Me.OntransferLogWriteOperationCompleted
            End If
            ' InvokeAsync returns immediately. A userState other than Nothing must differ from
            ' that of every call still pending on this proxy. The cached delegate is handed an
            ' InvokeCompletedEventArgs when the call ends.
            Me.InvokeAsync("transferLogWrite", New Object() {cmy, org, grp, dat, src, deb, svn, pbs, dst, crd, dvn, pbd, res}, Me.transferLogWriteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Target of the cached delegate. It turns the untyped completion object into the typed
        ''' transferLogWriteCompleted event.
        ''' </summary>
        Private Sub OntransferLogWriteOperationCompleted(ByVal arg As Object)
            ' transferLogWriteCompletedEvent is the event's backing delegate. It is Nothing when
            ' no handler is attached, and then the completion is dropped without building
            ' arguments, so subscribe before starting the call.
            If (Not (Me.transferLogWriteCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this delegate an InvokeCompletedEventArgs, so the cast matches
                ' what arrives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, Error, Cancelled and UserState into the typed
                ' args, which pick the String reply out of Results.
                RaiseEvent transferLogWriteCompleted(Me, New transferLogWriteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/transferFunds", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function transferFunds(ByVal sid As Long, ByVal did As Long, ByVal amt As Decimal, ByVal transType As String, ByVal reason As String) As Ibalance
            ' Five values in the order sid, did, amt, transType, reason. amt is Decimal, so it is
            ' sent as xs:decimal with no binary rounding; for example, 10.10 stays exactly 10.10.
            Dim results() As Object = Me.Invoke("transferFunds", New Object() {sid, did, amt, transType, reason})
            ' The first response element is deserialized into an Ibalance object. A reply without
            ' that element yields Nothing, not an empty balance.
            Return CType(results(0),Ibalance)
        End Function
        
        '''<remarks/>
        Public Function BegintransferFunds(ByVal sid As Long, ByVal did As Long, ByVal amt As Decimal, ByVal transType As String, ByVal reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of transferFunds. The IAsyncResult it returns is the only handle
            ' for EndtransferFunds.
            Return Me.BeginInvoke("transferFunds", New Object() {sid, did, amt, transType, reason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtransferFunds(ByVal asyncResult As System.IAsyncResult) As Ibalance
            ' Blocks until the transfer started by BegintransferFunds completes, and rethrows its
            ' fault if there was one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unwraps the Ibalance reply exactly as the synchronous transferFunds does.
            Return CType(results(0),Ibalance)
        End Function
        
        '''<remarks/>
        Public Overloads Sub transferFundsAsync(ByVal sid As Long, ByVal did As Long, ByVal amt As Decimal, ByVal transType As String, ByVal reason As String)
            ' Convenience overload that supplies Nothing as userState.
            Me.transferFundsAsync(sid, did, amt, transType, reason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub transferFundsAsync(ByVal sid As Long, ByVal did As Long, ByVal amt As Decimal, ByVal transType As String, ByVal reason As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused by later transfers.
            If (Me.transferFundsOperationCompleted Is Nothing) Then
                Me.transferFundsOperationCompleted = AddressOf Me.OntransferFundsOperationCompleted
            End If
            ' Same argument order as transferFunds. Completion is reported through
            ' OntransferFundsOperationCompleted, not through a return value.
            Me.InvokeAsync("transferFunds", New Object() {sid, did, amt, transType, reason}, Me.transferFundsOperationCompleted, userState)
        End Sub
        
        Private Sub OntransferFundsOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing listens to transferFundsCompleted, so an unobserved
            ' transfer result is discarded.
            If (Not (Me.transferFundsCompletedEvent) Is Nothing) Then
                ' Casts the completion state that InvokeAsync passes to this delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Ibalance reply stays inside Results until the typed args extract it.
                RaiseEvent transferFundsCompleted(Me, New transferFundsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerLog", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub tellerLog(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String)
            ' tellerLog is a Sub, so the results array from Invoke is ignored. The call still
            ' blocks and still throws on a fault, which is the only failure signal a caller gets.
            Me.Invoke("tellerLog", New Object() {tlr, idx, dat, mid, man, a, log})
        End Sub
        
        '''<remarks/>
        Public Function BegintellerLog(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts tellerLog asynchronously with the same seven values (tlr, idx, dat, mid, man,
            ' a, log) in declaration order.
            Return Me.BeginInvoke("tellerLog", New Object() {tlr, idx, dat, mid, man, a, log}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndtellerLog(ByVal asyncResult As System.IAsyncResult)
            ' Called only to wait for the call and surface its fault, since there is no reply
            ' value to return.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerLogAsync(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String)
            ' Forwards with userState Nothing to the overload below.
            Me.tellerLogAsync(tlr, idx, dat, mid, man, a, log, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerLogAsync(ByVal tlr As Integer, ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal a As String, ByVal log As String, ByVal userState As Object)
            ' On the first asynchronous tellerLog call, binds the cached delegate to
            ' OntellerLogOperationCompleted.
            If (Me.tellerLogOperationCompleted Is Nothing) Then
                Me.tellerLogOperationCompleted = AddressOf Me.OntellerLogOperationCompleted
            End If
            ' The same seven values, sent without blocking. The outcome reaches callers only
            ' through tellerLogCompleted.
            Me.InvokeAsync("tellerLog", New Object() {tlr, idx, dat, mid, man, a, log}, Me.tellerLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for tellerLog. It differs from the other handlers because there is no
        ''' result to pass on.
        ''' </summary>
        Private Sub OntellerLogOperationCompleted(ByVal arg As Object)
            ' Returns quietly when tellerLogCompleted has no subscribers.
            If (Not (Me.tellerLogCompletedEvent) Is Nothing) Then
                ' Unpacks the error, cancellation flag and user state from the completion object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because a void operation has no Results.
                ' Handlers can inspect only Error, Cancelled and UserState.
                RaiseEvent tellerLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerLock", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerLock(ByVal lid As String, ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String) As String
            ' Nine values: lid, idx, tlr, dat, nam, mid, man, org, grp. idx is a Long (xs:long),
            ' while tlr and mid are Integers (xs:int), so their order in the array cannot be
            ' swapped without sending values under the wrong element.
            Dim results() As Object = Me.Invoke("tellerLock", New Object() {lid, idx, tlr, dat, nam, mid, man, org, grp})
            ' Returns the String reply. Nothing means the response had no return element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerLock(ByVal lid As String, ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of tellerLock. Pair it with EndtellerLock on the returned handle.
            Return Me.BeginInvoke("tellerLock", New Object() {lid, idx, tlr, dat, nam, mid, man, org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerLock(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the tellerLock call and rethrows a SOAP fault as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First and only result element, cast to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerLockAsync(ByVal lid As String, ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String)
            ' Supplies Nothing as userState, so concurrent lock calls started this way share the
            ' same (empty) identity in the completed event.
            Me.tellerLockAsync(lid, idx, tlr, dat, nam, mid, man, org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerLockAsync(ByVal lid As String, ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal nam As String, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' Creates the tellerLock completion delegate on demand.
            If (Me.tellerLockOperationCompleted Is Nothing) Then
                Me.tellerLockOperationCompleted = AddressOf Me.OntellerLockOperationCompleted
            End If
            ' Fires the request and returns. tellerLockCompleted reports the String reply later.
            Me.InvokeAsync("tellerLock", New Object() {lid, idx, tlr, dat, nam, mid, man, org, grp}, Me.tellerLockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target that raises tellerLockCompleted with typed args.
        ''' </summary>
        Private Sub OntellerLockOperationCompleted(ByVal arg As Object)
            ' The backing-field test prevents a call on a Nothing delegate and avoids allocating
            ' args nobody reads.
            If (Not (Me.tellerLockCompletedEvent) Is Nothing) Then
                ' Converts the untyped completion payload to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands over the raw Results array; tellerLockCompletedEventArgs reads the reply
                ' from it.
                RaiseEvent tellerLockCompleted(Me, New tellerLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerTillSweep", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerTillSweep(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String) As String
            ' sam is a Double, unlike the Decimal amounts of transferFunds and transferLogWrite,
            ' so it travels as xs:double. A value such as 0.1 is carried in binary floating point,
            ' not exactly. stm and rsn are plain strings.
            Dim results() As Object = Me.Invoke("tellerTillSweep", New Object() {idx, mid, man, cmy, org, grp, stm, sam, rsn})
            ' Returns the service's String answer for the sweep, or Nothing when the element is
            ' absent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerTillSweep(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking sweep with the same nine values and the same positional order.
            Return Me.BeginInvoke("tellerTillSweep", New Object() {idx, mid, man, cmy, org, grp, stm, sam, rsn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerTillSweep(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes a sweep begun by BegintellerTillSweep. Faults surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Identical unwrapping to the blocking tellerTillSweep.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerTillSweepAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String)
            ' Forwards with a Nothing userState.
            Me.tellerTillSweepAsync(idx, mid, man, cmy, org, grp, stm, sam, rsn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerTillSweepAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal stm As String, ByVal sam As Double, ByVal rsn As String, ByVal userState As Object)
            ' The sweep delegate is created on first need and kept for later sweeps.
            If (Me.tellerTillSweepOperationCompleted Is Nothing) Then
                Me.tellerTillSweepOperationCompleted = AddressOf Me.OntellerTillSweepOperationCompleted
            End If
            ' Posts the sweep request asynchronously. The reply arrives through
            ' tellerTillSweepCompleted.
            Me.InvokeAsync("tellerTillSweep", New Object() {idx, mid, man, cmy, org, grp, stm, sam, rsn}, Me.tellerTillSweepOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for sweeps.
        ''' </summary>
        Private Sub OntellerTillSweepOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the sweep's reply and any error are silently dropped.
            If (Not (Me.tellerTillSweepCompletedEvent) Is Nothing) Then
                ' Casts the completion state from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState into
                ' tellerTillSweepCompletedEventArgs.
                RaiseEvent tellerTillSweepCompleted(Me, New tellerTillSweepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerTillDrop", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerTillDrop(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String) As String
            ' Same layout as tellerTillSweep, with dtm and dam in place of stm and sam. dam is
            ' also a Double, so amounts pass through binary floating point on the way out.
            Dim results() As Object = Me.Invoke("tellerTillDrop", New Object() {idx, mid, man, cmy, org, grp, dtm, dam, rsn})
            ' String reply of the drop operation. A missing element becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerTillDrop(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of a till drop. Keep the IAsyncResult for EndtellerTillDrop.
            Return Me.BeginInvoke("tellerTillDrop", New Object() {idx, mid, man, cmy, org, grp, dtm, dam, rsn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerTillDrop(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the drop to finish and rethrows its fault if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first result element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerTillDropAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String)
            ' Convenience overload passing Nothing as userState.
            Me.tellerTillDropAsync(idx, mid, man, cmy, org, grp, dtm, dam, rsn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerTillDropAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal dtm As String, ByVal dam As Double, ByVal rsn As String, ByVal userState As Object)
            ' Binds the drop completion delegate once per proxy.
            If (Me.tellerTillDropOperationCompleted Is Nothing) Then
                Me.tellerTillDropOperationCompleted = AddressOf Me.OntellerTillDropOperationCompleted
            End If
            ' Sends the drop without blocking. The nine values keep the order of tellerTillDrop's
            ' parameters.
            Me.InvokeAsync("tellerTillDrop", New Object() {idx, mid, man, cmy, org, grp, dtm, dam, rsn}, Me.tellerTillDropOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for drops.
        ''' </summary>
        Private Sub OntellerTillDropOperationCompleted(ByVal arg As Object)
            ' Does nothing when tellerTillDropCompleted has no handlers.
            If (Not (Me.tellerTillDropCompletedEvent) Is Nothing) Then
                ' Unpacks the InvokeCompletedEventArgs supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed drop args receive the whole Results array, not only the reply string.
                RaiseEvent tellerTillDropCompleted(Me, New tellerTillDropCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerAdd", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerAdd(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String) As String
            ' Eight values in the order nam, pwd, atm, cmy, org, grp, mid, man. Only mid is
            ' numeric; all the others travel as string elements inside the SOAP body.
            Dim results() As Object = Me.Invoke("tellerAdd", New Object() {nam, pwd, atm, cmy, org, grp, mid, man})
            ' The reply to tellerAdd is a String. Its meaning is defined by the service, and
            ' Nothing means no element came back.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerAdd(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of tellerAdd with the same eight values.
            Return Me.BeginInvoke("tellerAdd", New Object() {nam, pwd, atm, cmy, org, grp, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerAdd(ByVal asyncResult As System.IAsyncResult) As String
            ' Finishes a tellerAdd call and surfaces any fault from the service.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result element to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerAddAsync(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String)
            ' Forwards to the userState overload with Nothing.
            Me.tellerAddAsync(nam, pwd, atm, cmy, org, grp, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerAddAsync(ByVal nam As String, ByVal pwd As String, ByVal atm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Lazy creation of the tellerAdd completion delegate.
            If (Me.tellerAddOperationCompleted Is Nothing) Then
                Me.tellerAddOperationCompleted = AddressOf Me.OntellerAddOperationCompleted
            End If
            ' Returns at once. The String reply is delivered through tellerAddCompleted.
            Me.InvokeAsync("tellerAdd", New Object() {nam, pwd, atm, cmy, org, grp, mid, man}, Me.tellerAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for tellerAdd.
        ''' </summary>
        Private Sub OntellerAddOperationCompleted(ByVal arg As Object)
            ' Exits early when no handler is listening for tellerAddCompleted.
            If (Not (Me.tellerAddCompletedEvent) Is Nothing) Then
                ' Casts the payload from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into tellerAddCompletedEventArgs.
                RaiseEvent tellerAddCompleted(Me, New tellerAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerDelete", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerDelete(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String) As String
            ' Seven values: nam, dtm, cmy, org, grp, mid, man. Like the other calls, position in
            ' this array decides which request element each value fills.
            Dim results() As Object = Me.Invoke("tellerDelete", New Object() {nam, dtm, cmy, org, grp, mid, man})
            ' String reply of tellerDelete, or Nothing when the response carries none.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerDelete(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking tellerDelete. The returned handle must be passed to EndtellerDelete.
            Return Me.BeginInvoke("tellerDelete", New Object() {nam, dtm, cmy, org, grp, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerDelete(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the delete completes. A fault is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first result element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerDeleteAsync(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String)
            ' Supplies Nothing as userState.
            Me.tellerDeleteAsync(nam, dtm, cmy, org, grp, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerDeleteAsync(ByVal nam As String, ByVal dtm As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Creates the delete completion delegate on its first use.
            If (Me.tellerDeleteOperationCompleted Is Nothing) Then
                Me.tellerDeleteOperationCompleted = AddressOf Me.OntellerDeleteOperationCompleted
            End If
            ' Sends the delete request and returns. Completion arrives through the cached
            ' delegate.
            Me.InvokeAsync("tellerDelete", New Object() {nam, dtm, cmy, org, grp, mid, man}, Me.tellerDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for tellerDelete.
        ''' </summary>
        Private Sub OntellerDeleteOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate before doing any work.
            If (Not (Me.tellerDeleteCompletedEvent) Is Nothing) Then
                ' Converts the completion object to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises tellerDeleteCompleted with the Results array and status copied over.
                RaiseEvent tellerDeleteCompleted(Me, New tellerDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerEndShift", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerEndShift(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String) As String
            ' Four values: idx as Long, mid as Integer, then the strings man and etm.
            Dim results() As Object = Me.Invoke("tellerEndShift", New Object() {idx, mid, man, etm})
            ' Returns the service's String reply for the end of shift.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerEndShift(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of tellerEndShift with the same four values.
            Return Me.BeginInvoke("tellerEndShift", New Object() {idx, mid, man, etm}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerEndShift(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the end-of-shift call and rethrows its fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts the first result element to String. Nothing passes through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerEndShiftAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String)
            ' Forwards with userState Nothing.
            Me.tellerEndShiftAsync(idx, mid, man, etm, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerEndShiftAsync(ByVal idx As Long, ByVal mid As Integer, ByVal man As String, ByVal etm As String, ByVal userState As Object)
            ' Builds the end-of-shift completion delegate once.
            If (Me.tellerEndShiftOperationCompleted Is Nothing) Then
                Me.tellerEndShiftOperationCompleted = AddressOf Me.OntellerEndShiftOperationCompleted
            End If
            ' Posts the request. tellerEndShiftCompleted carries the reply.
            Me.InvokeAsync("tellerEndShift", New Object() {idx, mid, man, etm}, Me.tellerEndShiftOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for tellerEndShift.
        ''' </summary>
        Private Sub OntellerEndShiftOperationCompleted(ByVal arg As Object)
            ' A completion with no subscribers is discarded here.
            If (Not (Me.tellerEndShiftCompletedEvent) Is Nothing) Then
                ' Casts the payload handed over by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data into tellerEndShiftCompletedEventArgs.
                RaiseEvent tellerEndShiftCompleted(Me, New tellerEndShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.example/tellerExists", RequestNamespace:="http://gws.galvatec.example/", ResponseNamespace:="http://gws.galvatec.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerExists(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String) As Boolean
            ' Four string values in the order nam, cmy, org, grp. Unlike the other operations, the
            ' reply is a Boolean.
            Dim results() As Object = Me.Invoke("tellerExists", New Object() {nam, cmy, org, grp})
            ' CType to Boolean turns a Nothing element into False, so a response missing its
            ' element reads exactly like a "does not exist" answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BegintellerExists(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking check. Pair it with EndtellerExists to read the Boolean.
            Return Me.BeginInvoke("tellerExists", New Object() {nam, cmy, org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerExists(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Waits for the existence check and rethrows any fault, which keeps a failure distinct
            ' from a False reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same Boolean conversion as tellerExists, so Nothing again becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerExistsAsync(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String)
            ' Passes Nothing as userState to the tellerExistsAsync overload that takes one.
            Me.tellerExistsAsync(nam, cmy, org, grp, Nothing)
        End Sub
        
    End Class
    
End Namespace
