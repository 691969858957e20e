' Exposes thirteen remote SOAP operations to client code, all funnelled into the inherited
' SoapHttpClientProtocol machinery. Each operation is offered three ways: a blocking call, a
' Begin/End pair, and a pair of event-based Async overloads. Arguments are boxed into an object
' array in declared parameter order and serialized as a document/literal wrapped request, whose
' SOAP action and namespaces come from the method's attribute; the reply's first element is then
' cast back to the declared return type. The Async path shares per-operation SendOrPostCallback
' fields that are filled on first use, and completion flows from InvokeAsync through the bound
' private handler to a public Completed event. Option Strict Off permits implicit narrowing and
' late binding here, though every result conversion in this file is an explicit CType.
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
        ''' Cached completion delegate for the GetIEreserves Async path. It stays Nothing until the
        ''' first GetIEreservesAsync call binds it to OnGetIEreservesOperationCompleted, and later
        ''' calls reuse that same instance. The twelve fields below follow the same lazy pattern for
        ''' their own operations.
        ''' </summary>
        Private GetIEreservesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetIEeventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by suspendTerminalsAsync; its handler raises an event that carries no result,
        ''' because the operation returns nothing.
        ''' </summary>
        Private suspendTerminalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPotsTidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilePathOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by EnLogAsync; like suspendTerminals, the operation it serves has no return value.
        ''' </summary>
        Private EnLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDBTracksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBannerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSoccerEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by getMapFlagAsync to OngetMapFlagOperationCompleted on first use.
        ''' </summary>
        Private getMapFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and puts the request and response elements in the
        ''' service namespace. With Wrapped style, tcd and dat travel as child elements named after
        ''' the parameters, so renaming a parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetIEreserves", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIEreserves(ByVal tcd As String, ByVal dat As String) As EventReserves
            ' Invoke finds the operation by this string among the class's SOAP methods, so it must
            ' match the method name exactly. The call blocks until the reply arrives or the
            ' inherited Timeout elapses, and it throws on a SOAP fault or a transport failure.
            Dim results() As Object = Me.Invoke("GetIEreserves", New Object() {tcd, dat})
            ' results holds the return value at index 0, followed by any out parameters; there are
            ' none here, so only element 0 is read. CType passes Nothing through unchanged, so a
            ' caller can receive Nothing.
            Return CType(results(0),EventReserves)
        End Function
        
        '''<remarks/>
        Public Function BeginGetIEreserves(ByVal tcd As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same two-slot array without blocking. The returned IAsyncResult must later
            ' be handed to EndGetIEreserves, and callback, if not Nothing, runs when the exchange
            ' finishes.
            Return Me.BeginInvoke("GetIEreserves", New Object() {tcd, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetIEreserves(ByVal asyncResult As System.IAsyncResult) As EventReserves
            ' EndInvoke waits if the request is still running and rethrows any fault or transport
            ' error from it, so errors on the Begin path surface only here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same reply layout as the blocking call: element 0 is the EventReserves value.
            Return CType(results(0),EventReserves)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIEreservesAsync(ByVal tcd As String, ByVal dat As String)
            ' This overload supplies Nothing as the user state, so the completed event reports a
            ' Nothing UserState.
            Me.GetIEreservesAsync(tcd, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIEreservesAsync(ByVal tcd As String, ByVal dat As String, ByVal userState As Object)
            ' Binds the delegate only on the first call. Every later call reuses the cached field
            ' instead of allocating a new delegate per request.
            If (Me.GetIEreservesOperationCompleted Is Nothing) Then
                Me.GetIEreservesOperationCompleted = AddressOf Me.OnGetIEreservesOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, fault or cancellation arrives, it calls
            ' the cached delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured at this call. userState is stored with the request
            ' and handed back in those args.
            Me.InvokeAsync("GetIEreserves", New Object() {tcd, dat}, Me.GetIEreservesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay shared by every GetIEreservesAsync call; it turns the untyped callback
        ''' argument into the public GetIEreservesCompleted event.
        ''' </summary>
        Private Sub OnGetIEreservesOperationCompleted(ByVal arg As Object)
            ' GetIEreservesCompletedEvent is the hidden backing delegate VB creates for the
            ' GetIEreservesCompleted event. With no subscribers it is Nothing, and the reply,
            ' including any error, is dropped here.
            If (Not (Me.GetIEreservesCompletedEvent) Is Nothing) Then
                ' The argument InvokeAsync passes to its callback is an InvokeCompletedEventArgs,
                ' which is why this direct cast is made.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so subscribers need to check Error and
                ' Cancelled before using the result.
                RaiseEvent GetIEreservesCompleted(Me, New GetIEreservesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same tcd and dat inputs as GetIEreserves under the same binding, but its reply
        ''' deserializes as EventInfo; the two differ only in the action string and the return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetIEevent", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIEevent(ByVal tcd As String, ByVal dat As String) As EventInfo
            ' Invoke maps array slots to parameters by position. Swapping tcd and dat here would
            ' send each value under the other's element name.
            Dim results() As Object = Me.Invoke("GetIEevent", New Object() {tcd, dat})
            Return CType(results(0),EventInfo)
        End Function
        
        '''<remarks/>
        Public Function BeginGetIEevent(ByVal tcd As String, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must build the array in the same tcd, dat order as the blocking call.
            Return Me.BeginInvoke("GetIEevent", New Object() {tcd, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetIEevent(ByVal asyncResult As System.IAsyncResult) As EventInfo
            ' Rethrows any error from BeginGetIEevent's request; otherwise element 0 is the
            ' EventInfo.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),EventInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIEeventAsync(ByVal tcd As String, ByVal dat As String)
            Me.GetIEeventAsync(tcd, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIEeventAsync(ByVal tcd As String, ByVal dat As String, ByVal userState As Object)
            ' First-call binding of the cached delegate, as in GetIEreservesAsync.
            If (Me.GetIEeventOperationCompleted Is Nothing) Then
                Me.GetIEeventOperationCompleted = AddressOf Me.OnGetIEeventOperationCompleted
            End If
            ' The reply comes back only through the GetIEeventCompleted event, together with
            ' userState.
            Me.InvokeAsync("GetIEevent", New Object() {tcd, dat}, Me.GetIEeventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIEeventOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the EventInfo reply is discarded.
            If (Not (Me.GetIEeventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results in the typed GetIEeventCompletedEventArgs for the EventInfo
                ' payload.
                RaiseEvent GetIEeventCompleted(Me, New GetIEeventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation with no inputs and no return value. The wrapped request carries an empty
        ''' method element, and the call completes once the server replies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/suspendTerminals", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub suspendTerminals()
            ' New Object(-1) {} has upper bound -1, that is zero elements, matching the empty
            ' parameter list. The returned array is ignored, but a fault still throws here.
            Me.Invoke("suspendTerminals", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function BeginsuspendTerminals(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same empty argument list; completion is signalled only
            ' through callback or the IAsyncResult.
            Return Me.BeginInvoke("suspendTerminals", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndsuspendTerminals(ByVal asyncResult As System.IAsyncResult)
            ' There is nothing to return, but EndInvoke is still needed: it is where a fault or
            ' transport error from the Begin call is rethrown.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub suspendTerminalsAsync()
            Me.suspendTerminalsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub suspendTerminalsAsync(ByVal userState As Object)
            If (Me.suspendTerminalsOperationCompleted Is Nothing) Then
                Me.suspendTerminalsOperationCompleted = AddressOf Me.OnsuspendTerminalsOperationCompleted
            End If
            ' userState is the only thing that links a later suspendTerminalsCompleted event back
            ' to this particular request.
            Me.InvokeAsync("suspendTerminals", New Object(-1) {}, Me.suspendTerminalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsuspendTerminalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.suspendTerminalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, plain AsyncCompletedEventArgs is enough.
                ' invokeArgs.Results is not forwarded; only the error, the cancellation flag and
                ' the user state are.
                RaiseEvent suspendTerminalsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends cmy then tid and returns a plain string, so no custom type takes part in
        ''' deserializing the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetPotsTid", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPotsTid(ByVal cmy As String, ByVal tid As String) As String
            ' Two-slot array in cmy, tid order, matching the parameter list.
            Dim results() As Object = Me.Invoke("GetPotsTid", New Object() {cmy, tid})
            ' The reply arrives as an Object; CType converts it to String, and Nothing stays
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPotsTid(ByVal cmy As String, ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPotsTid", New Object() {cmy, tid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPotsTid(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPotsTidAsync(ByVal cmy As String, ByVal tid As String)
            Me.GetPotsTidAsync(cmy, tid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPotsTidAsync(ByVal cmy As String, ByVal tid As String, ByVal userState As Object)
            ' Lazy binding of the cached delegate, reused by every later GetPotsTidAsync call.
            If (Me.GetPotsTidOperationCompleted Is Nothing) Then
                Me.GetPotsTidOperationCompleted = AddressOf Me.OnGetPotsTidOperationCompleted
            End If
            Me.InvokeAsync("GetPotsTid", New Object() {cmy, tid}, Me.GetPotsTidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPotsTidOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPotsTidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed wrapper that carries the string reply of GetPotsTid to subscribers.
                RaiseEvent GetPotsTidCompleted(Me, New GetPotsTidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six inputs go out as six child elements in declared order, with rac, the only Integer,
        ''' serialized as an XML integer; the reply deserializes as FilePath.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetFilePath", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilePath(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String) As FilePath
            ' rac is boxed into the Object array. Because slots match parameters by position, the
            ' arrays built here, in BeginGetFilePath and in GetFilePathAsync must all keep the
            ' same six-slot order.
            Dim results() As Object = Me.Invoke("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog})
            Return CType(results(0),FilePath)
        End Function
        
        '''<remarks/>
        Public Function BeginGetFilePath(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors the array built in GetFilePath; a different order would make the Begin path
            ' send a different request.
            Return Me.BeginInvoke("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFilePath(ByVal asyncResult As System.IAsyncResult) As FilePath
            ' Any failure of the Begin request is rethrown here; otherwise element 0 is the
            ' FilePath.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),FilePath)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFilePathAsync(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String)
            ' Forwards all six arguments unchanged with a Nothing user state.
            Me.GetFilePathAsync(cmy, ext, tid, dat, rac, dog, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFilePathAsync(ByVal cmy As String, ByVal ext As String, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal dog As String, ByVal userState As Object)
            If (Me.GetFilePathOperationCompleted Is Nothing) Then
                Me.GetFilePathOperationCompleted = AddressOf Me.OnGetFilePathOperationCompleted
            End If
            ' Same six-slot array as the other two entry points, plus the cached callback and
            ' userState.
            Me.InvokeAsync("GetFilePath", New Object() {cmy, ext, tid, dat, rac, dog}, Me.GetFilePathOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFilePathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFilePathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carrying the FilePath reply to GetFilePathCompleted subscribers.
                RaiseEvent GetFilePathCompleted(Me, New GetFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four strings and has no result. The attribute does not mark it OneWay, so it is
        ''' still a request/response exchange, and the blocking form waits for the server's reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/EnLog", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EnLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            ' Slots go in cmy, act, src, pps order. A fault from this call surfaces as an
            ' exception here, including when it is called from a caller's own error path.
            Me.Invoke("EnLog", New Object() {cmy, act, src, pps})
        End Sub
        
        '''<remarks/>
        Public Function BeginEnLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four-slot array as EnLog, sent without waiting.
            Return Me.BeginInvoke("EnLog", New Object() {cmy, act, src, pps}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndEnLog(ByVal asyncResult As System.IAsyncResult)
            ' This is where a failed request started by BeginEnLog throws.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EnLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            Me.EnLogAsync(cmy, act, src, pps, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EnLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal userState As Object)
            If (Me.EnLogOperationCompleted Is Nothing) Then
                ' First-call binding of the EnLog completion delegate.
                Me.EnLogOperationCompleted = AddressOf Me.OnEnLogOperationCompleted
            End If
            Me.InvokeAsync("EnLog", New Object() {cmy, act, src, pps}, Me.EnLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.EnLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with suspendTerminals, only the error, cancellation and user state reach
                ' subscribers.
                RaiseEvent EnLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query whose reply is a string; turning that text into a time value is left
        ''' to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/getTime", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTime() As String
            ' Even with no inputs, Invoke takes an empty array (upper bound -1) rather than
            ' Nothing.
            Dim results() As Object = Me.Invoke("getTime", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegingetTime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getTime", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetTime(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 of the ended call's results is the string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getTimeAsync()
            Me.getTimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getTimeAsync(ByVal userState As Object)
            If (Me.getTimeOperationCompleted Is Nothing) Then
                Me.getTimeOperationCompleted = AddressOf Me.OngetTimeOperationCompleted
            End If
            ' Sends the empty argument list and returns immediately; the string arrives through
            ' getTimeCompleted.
            Me.InvokeAsync("getTime", New Object(-1) {}, Me.getTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getTimeCompleted(Me, New getTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument query keyed by cid, with a dbTracks reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetDBTracks", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDBTracks(ByVal cid As String) As dbTracks
            ' One-slot array for the single cid parameter.
            Dim results() As Object = Me.Invoke("GetDBTracks", New Object() {cid})
            Return CType(results(0),dbTracks)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDBTracks(ByVal cid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDBTracks", New Object() {cid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDBTracks(ByVal asyncResult As System.IAsyncResult) As dbTracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any error from the Begin request; otherwise element 0 is the dbTracks
            ' value.
            Return CType(results(0),dbTracks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDBTracksAsync(ByVal cid As String)
            Me.GetDBTracksAsync(cid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDBTracksAsync(ByVal cid As String, ByVal userState As Object)
            If (Me.GetDBTracksOperationCompleted Is Nothing) Then
                Me.GetDBTracksOperationCompleted = AddressOf Me.OnGetDBTracksOperationCompleted
            End If
            ' userState comes back unchanged in the GetDBTracksCompleted event args.
            Me.InvokeAsync("GetDBTracks", New Object() {cid}, Me.GetDBTracksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDBTracksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDBTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carrying the dbTracks reply.
                RaiseEvent GetDBTracksCompleted(Me, New GetDBTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three inputs, the last an Integer ct, with a Banner reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/getBanner", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBanner(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer) As Banner
            ' ct is boxed into the Object array; the slot order cmy, nat, ct must match the
            ' parameter list.
            Dim results() As Object = Me.Invoke("getBanner", New Object() {cmy, nat, ct})
            Return CType(results(0),Banner)
        End Function
        
        '''<remarks/>
        Public Function BegingetBanner(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-slot array as getBanner, sent without waiting.
            Return Me.BeginInvoke("getBanner", New Object() {cmy, nat, ct}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetBanner(ByVal asyncResult As System.IAsyncResult) As Banner
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is the Banner once EndInvoke has rethrown any error.
            Return CType(results(0),Banner)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBannerAsync(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer)
            Me.getBannerAsync(cmy, nat, ct, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBannerAsync(ByVal cmy As String, ByVal nat As String, ByVal ct As Integer, ByVal userState As Object)
            If (Me.getBannerOperationCompleted Is Nothing) Then
                Me.getBannerOperationCompleted = AddressOf Me.OngetBannerOperationCompleted
            End If
            ' Starts the request; the Banner arrives through getBannerCompleted.
            Me.InvokeAsync("getBanner", New Object() {cmy, nat, ct}, Me.getBannerOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBannerOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBannerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBannerCompleted(Me, New getBannerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only tcd, with no dat, and returns the same EventInfo type as GetIEevent, so one
        ''' reply type serves both operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetEvent", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEvent(ByVal tcd As String) As EventInfo
            ' One-slot array holding tcd.
            Dim results() As Object = Me.Invoke("GetEvent", New Object() {tcd})
            Return CType(results(0),EventInfo)
        End Function
        
        '''<remarks/>
        Public Function BeginGetEvent(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEvent", New Object() {tcd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetEvent(ByVal asyncResult As System.IAsyncResult) As EventInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any error; otherwise element 0 is the EventInfo.
            Return CType(results(0),EventInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEventAsync(ByVal tcd As String)
            Me.GetEventAsync(tcd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEventAsync(ByVal tcd As String, ByVal userState As Object)
            If (Me.GetEventOperationCompleted Is Nothing) Then
                Me.GetEventOperationCompleted = AddressOf Me.OnGetEventOperationCompleted
            End If
            ' The reply goes to GetEventCompleted subscribers, not to GetIEeventCompleted ones,
            ' even though the payload type is the same.
            Me.InvokeAsync("GetEvent", New Object() {tcd}, Me.GetEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args for the single-parameter event lookup.
                RaiseEvent GetEventCompleted(Me, New GetEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same tcd-only request shape as GetEvent, but the reply deserializes as Soccer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetSoccerEvent", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSoccerEvent(ByVal tcd As String) As Soccer
            Dim results() As Object = Me.Invoke("GetSoccerEvent", New Object() {tcd})
            ' CType assumes element 0 is a Soccer instance.
            Return CType(results(0),Soccer)
        End Function
        
        '''<remarks/>
        Public Function BeginGetSoccerEvent(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSoccerEvent", New Object() {tcd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetSoccerEvent(ByVal asyncResult As System.IAsyncResult) As Soccer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Soccer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSoccerEventAsync(ByVal tcd As String)
            Me.GetSoccerEventAsync(tcd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSoccerEventAsync(ByVal tcd As String, ByVal userState As Object)
            If (Me.GetSoccerEventOperationCompleted Is Nothing) Then
                Me.GetSoccerEventOperationCompleted = AddressOf Me.OnGetSoccerEventOperationCompleted
            End If
            ' Starts the request; the Soccer reply reaches callers only through
            ' GetSoccerEventCompleted.
            Me.InvokeAsync("GetSoccerEvent", New Object() {tcd}, Me.GetSoccerEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSoccerEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSoccerEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carrying the Soccer reply.
                RaiseEvent GetSoccerEventCompleted(Me, New GetSoccerEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' tcd-only request whose reply deserializes as Entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/GetEntries", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEntries(ByVal tcd As String) As Entries
            Dim results() As Object = Me.Invoke("GetEntries", New Object() {tcd})
            ' Element 0 holds the Entries value; Nothing passes through unchanged.
            Return CType(results(0),Entries)
        End Function
        
        '''<remarks/>
        Public Function BeginGetEntries(ByVal tcd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetEntries", New Object() {tcd}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetEntries(ByVal asyncResult As System.IAsyncResult) As Entries
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Entries)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEntriesAsync(ByVal tcd As String)
            Me.GetEntriesAsync(tcd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEntriesAsync(ByVal tcd As String, ByVal userState As Object)
            If (Me.GetEntriesOperationCompleted Is Nothing) Then
                Me.GetEntriesOperationCompleted = AddressOf Me.OnGetEntriesOperationCompleted
            End If
            ' Starts the request; the Entries reply arrives through GetEntriesCompleted with
            ' userState.
            Me.InvokeAsync("GetEntries", New Object() {tcd}, Me.GetEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEntriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carrying the Entries reply.
                RaiseEvent GetEntriesCompleted(Me, New GetEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless query whose reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tote-hub.example/getMapFlag", RequestNamespace:="http://www.tote-hub.example/", ResponseNamespace:="http://www.tote-hub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMapFlag() As Boolean
            Dim results() As Object = Me.Invoke("getMapFlag", New Object(-1) {})
            ' Unboxes the serialized Boolean at element 0. If element 0 were Nothing, this CType
            ' would yield False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BegingetMapFlag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same empty argument list as the blocking call, sent without waiting.
            Return Me.BeginInvoke("getMapFlag", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetMapFlag(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unboxing as getMapFlag, done after EndInvoke has rethrown any error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getMapFlagAsync()
            ' Forwards to the two-argument overload with a Nothing user state.
            Me.getMapFlagAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getMapFlagAsync(ByVal userState As Object)
            ' Binds OngetMapFlagOperationCompleted on the first call only; the delegate is then
            ' reused like the other twelve cached fields.
            If (Me.getMapFlagOperationCompleted Is Nothing) Then
                Me.getMapFlagOperationCompleted = AddressOf Me.OngetMapFlagOperationCompleted
            End If
            ' Returns immediately. The Boolean reaches callers only through the cached callback,
            ' with userState handed back unchanged.
            Me.InvokeAsync("getMapFlag", New Object(-1) {}, Me.getMapFlagOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
