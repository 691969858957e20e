' Client-side SOAP proxy calls built on SoapHttpClientProtocol, where each remote operation is
' offered as a blocking call, a Begin/End pair and an event-based Async call. All three forms pass
' the operation name and a positional argument array to the base class. The base class serializes
' them as a wrapped, literal SOAP request and returns the response values as an object array whose
' first element is the result. For the event-based form, each operation keeps its own
' SendOrPostCallback in a private field; the base class invokes it when the call finishes, and it
' repackages the outcome as an operation-specific event. Begin and End calls must be paired on the
' same IAsyncResult, while the Async calls need no follow-up call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for GetRaceResultEXZAsync. It stays Nothing until the first Async
        ''' call, then is reused, so later calls route their completions to
        ''' OnGetRaceResultEXZOperationCompleted without allocating a new delegate each time. The
        ''' fields below play the same role, one per operation.
        ''' </summary>
        Private GetRaceResultEXZOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetToteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetWinTaxFactorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSaleTaxFactorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTerminalFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setJobBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetGRPpasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResetProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResetCommunityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetupGWSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other delegate fields, this belongs to one proxy instance, so two instances
        ''' never share completion routing.
        ''' </summary>
        Private GETInedaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts the call without blocking. The order exz, tid, dat, rac in the array must match
        ''' the parameter order of the remote operation, because the base class binds values to
        ''' request elements by position. userState comes back unchanged in the event args and is
        ''' the key that CancelAsync accepts.
        ''' </summary>
        Public Overloads Sub GetRaceResultEXZAsync(ByVal exz As Double, ByVal tid As String, ByVal dat As String, ByVal rac As Integer, ByVal userState As Object)
            ' Lazy set-up: the first call creates the delegate and later calls reuse it. If two
            ' first calls race, both assign delegates to the same handler, so routing is
            ' unaffected.
            If (Me.GetRaceResultEXZOperationCompleted Is Nothing) Then
                Me.GetRaceResultEXZOperationCompleted = AddressOf Me.OnGetRaceResultEXZOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response arrives, the callback is posted
            ' through the SynchronizationContext captured here, so a call started on a UI thread
            ' raises its completed event on that UI thread.
            Me.InvokeAsync("GetRaceResultEXZ", New Object() {exz, tid, dat, rac}, Me.GetRaceResultEXZOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object and turns it into the
        ''' operation's typed event; it runs on the captured context, not on the network thread.
        ''' </summary>
        Private Sub OnGetRaceResultEXZOperationCompleted(ByVal arg As Object)
            ' GetRaceResultEXZCompletedEvent is the hidden backing field VB creates for the
            ' GetRaceResultEXZCompleted event. Testing it for Nothing skips building event args
            ' when no handler is attached, so a completion with no listeners is dropped silently.
            If (Not (Me.GetRaceResultEXZCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged; when the
                ' call failed, Error holds the exception and Results is not a usable answer.
                RaiseEvent GetRaceResultEXZCompleted(Me, New GetRaceResultEXZCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first URI becomes the SOAPAction header. With Wrapped and Literal, the arguments are
        ''' written as child elements named after the VB parameters, inside a GetTote element in the
        ''' request namespace, so renaming exz, tid or val changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTote", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTote(ByVal exz As Double, ByVal tid As String, ByVal val As String) As Tote
            ' Blocks until the response arrives. For example, GetTote(2.5, "T7", "A") sends a
            ' GetTote element containing exz 2.5, tid T7 and val A, and the deserialized Tote
            ' comes back in results(0). A SOAP fault surfaces as SoapException and a transport
            ' failure as WebException, so nothing is returned in those cases.
            Dim results() As Object = Me.Invoke("GetTote", New Object() {exz, tid, val})
            ' results(0) holds the operation's return value; ByRef parameters would follow it in
            ' the array, but this operation has none.
            Return CType(results(0),Tote)
        End Function
        
        ''' <summary>
        ''' Sends the same request and returns immediately. callback runs when the response is in,
        ''' without being marshaled to any SynchronizationContext, and asyncState is exposed as
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginGetTote(ByVal exz As Double, ByVal tid As String, ByVal val As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTote", New Object() {exz, tid, val}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginGetTote on this instance. It waits if the call
        ''' is still running, and any failure of the call is thrown here rather than from
        ''' BeginGetTote.
        ''' </summary>
        Public Function EndGetTote(ByVal asyncResult As System.IAsyncResult) As Tote
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tote)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a completed-event handler cannot tell this call apart
        ''' from other calls that also passed Nothing.
        ''' </summary>
        Public Overloads Sub GetToteAsync(ByVal exz As Double, ByVal tid As String, ByVal val As String)
            Me.GetToteAsync(exz, tid, val, Nothing)
        End Sub
        
        Public Overloads Sub GetToteAsync(ByVal exz As Double, ByVal tid As String, ByVal val As String, ByVal userState As Object)
            If (Me.GetToteOperationCompleted Is Nothing) Then
                Me.GetToteOperationCompleted = AddressOf Me.OnGetToteOperationCompleted
            End If
            ' Sends the same three values in the same order as GetTote, so the request on the wire
            ' is identical; only the way the answer comes back differs.
            Me.InvokeAsync("GetTote", New Object() {exz, tid, val}, Me.GetToteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetToteOperationCompleted(ByVal arg As Object)
            ' Same listener check as the other handlers; the typed GetToteCompletedEventArgs is
            ' only allocated when someone subscribed.
            If (Not (Me.GetToteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetToteCompleted(Me, New GetToteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single identifier and returns a Tracks object; the attribute gives the operation
        ''' its own SOAPAction and wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTrack", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTrack(ByVal tid As String) As Tracks
            ' One-element array: tid becomes the only child element of the GetTrack wrapper.
            Dim results() As Object = Me.Invoke("GetTrack", New Object() {tid})
            Return CType(results(0),Tracks)
        End Function
        
        Public Function BeginGetTrack(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTrack", New Object() {tid}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The cast to Tracks matches the return type declared on GetTrack; the sync, End and Async
        ''' paths must all agree on it.
        ''' </summary>
        Public Function EndGetTrack(ByVal asyncResult As System.IAsyncResult) As Tracks
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Tracks)
        End Function
        
        Public Overloads Sub GetTrackAsync(ByVal tid As String)
            Me.GetTrackAsync(tid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern as the other Async methods, using its own field
        ''' so GetTrack completions never reach another operation's handler.
        ''' </summary>
        Public Overloads Sub GetTrackAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.GetTrackOperationCompleted Is Nothing) Then
                Me.GetTrackOperationCompleted = AddressOf Me.OnGetTrackOperationCompleted
            End If
            Me.InvokeAsync("GetTrack", New Object() {tid}, Me.GetTrackOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTrackCompleted(Me, New GetTrackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the server's reply as text; the proxy does not interpret it, so callers must
        ''' read success or failure from that string or from a thrown exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetWinTaxFactor", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetWinTaxFactor(ByVal org As String, ByVal grp As String, ByVal exx As Double) As String
            ' exx is a Double and is written in XML number format, which does not depend on the
            ' client's culture; 0.15 goes out as 0.15 even where the decimal separator is a comma.
            Dim results() As Object = Me.Invoke("SetWinTaxFactor", New Object() {org, grp, exx})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetWinTaxFactor(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetWinTaxFactor", New Object() {org, grp, exx}, callback, asyncState)
        End Function
        
        Public Function EndSetWinTaxFactor(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetWinTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double)
            Me.SetWinTaxFactorAsync(org, grp, exx, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets callers match completions when several calls to this operation are in
        ''' flight at the same time.
        ''' </summary>
        Public Overloads Sub SetWinTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal userState As Object)
            If (Me.SetWinTaxFactorOperationCompleted Is Nothing) Then
                Me.SetWinTaxFactorOperationCompleted = AddressOf Me.OnSetWinTaxFactorOperationCompleted
            End If
            Me.InvokeAsync("SetWinTaxFactor", New Object() {org, grp, exx}, Me.SetWinTaxFactorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetWinTaxFactorOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetWinTaxFactorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetWinTaxFactorCompleted(Me, New SetWinTaxFactorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as SetWinTaxFactor, but the third element is named sxx, so the two operations
        ''' are told apart by both SOAPAction and element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetSaleTaxFactor", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSaleTaxFactor(ByVal org As String, ByVal grp As String, ByVal sxx As Double) As String
            ' Argument order org, grp, sxx must match the parameter order of the remote operation.
            Dim results() As Object = Me.Invoke("SetSaleTaxFactor", New Object() {org, grp, sxx})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetSaleTaxFactor(ByVal org As String, ByVal grp As String, ByVal sxx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetSaleTaxFactor", New Object() {org, grp, sxx}, callback, asyncState)
        End Function
        
        Public Function EndSetSaleTaxFactor(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetSaleTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal sxx As Double)
            Me.SetSaleTaxFactorAsync(org, grp, sxx, Nothing)
        End Sub
        
        Public Overloads Sub SetSaleTaxFactorAsync(ByVal org As String, ByVal grp As String, ByVal sxx As Double, ByVal userState As Object)
            If (Me.SetSaleTaxFactorOperationCompleted Is Nothing) Then
                Me.SetSaleTaxFactorOperationCompleted = AddressOf Me.OnSetSaleTaxFactorOperationCompleted
            End If
            Me.InvokeAsync("SetSaleTaxFactor", New Object() {org, grp, sxx}, Me.SetSaleTaxFactorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSaleTaxFactorOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSaleTaxFactorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSaleTaxFactorCompleted(Me, New SetSaleTaxFactorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lid is a Long and maps to an XML long, so values beyond the Integer range pass through
        ''' unchanged; n is sent as a 32-bit integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetTerminalFlag", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTerminalFlag(ByVal lid As Long, ByVal n As Integer) As String
            ' Example: SetTerminalFlag(9000000000, 1) sends lid 9000000000 and n 1 under a
            ' SetTerminalFlag wrapper, and the server's string reply is returned.
            Dim results() As Object = Me.Invoke("SetTerminalFlag", New Object() {lid, n})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetTerminalFlag(ByVal lid As Long, ByVal n As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetTerminalFlag", New Object() {lid, n}, callback, asyncState)
        End Function
        
        Public Function EndSetTerminalFlag(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetTerminalFlagAsync(ByVal lid As Long, ByVal n As Integer)
            Me.SetTerminalFlagAsync(lid, n, Nothing)
        End Sub
        
        Public Overloads Sub SetTerminalFlagAsync(ByVal lid As Long, ByVal n As Integer, ByVal userState As Object)
            If (Me.SetTerminalFlagOperationCompleted Is Nothing) Then
                Me.SetTerminalFlagOperationCompleted = AddressOf Me.OnSetTerminalFlagOperationCompleted
            End If
            Me.InvokeAsync("SetTerminalFlag", New Object() {lid, n}, Me.SetTerminalFlagOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTerminalFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTerminalFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetTerminalFlagCompleted(Me, New SetTerminalFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The lower-case s is part of the operation name string, the SOAPAction and the function
        ''' name. Invoke looks the method up by this exact name, so the string and the function name
        ''' must stay identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/setJobBalance", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setJobBalance() As String
            ' New Object(-1) {} is a zero-length array (its upper bound is -1), matching an
            ' operation with no parameters, so the setJobBalance wrapper element is sent empty.
            Dim results() As Object = Me.Invoke("setJobBalance", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginsetJobBalance(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' An empty array is still required here; passing Nothing instead of a zero-length
            ' array does not describe the parameterless operation.
            Return Me.BeginInvoke("setJobBalance", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndsetJobBalance(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub setJobBalanceAsync()
            ' With no arguments to forward, only the userState is defaulted to Nothing.
            Me.setJobBalanceAsync(Nothing)
        End Sub
        
        Public Overloads Sub setJobBalanceAsync(ByVal userState As Object)
            If (Me.setJobBalanceOperationCompleted Is Nothing) Then
                Me.setJobBalanceOperationCompleted = AddressOf Me.OnsetJobBalanceOperationCompleted
            End If
            ' Uses the same empty argument array as the sync form, so all three call styles
            ' produce the same request.
            Me.InvokeAsync("setJobBalance", New Object(-1) {}, Me.setJobBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetJobBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.setJobBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setJobBalanceCompleted(Me, New setJobBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wrapper is SetGRPpassword, with children grp then pwd; the array below must keep
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetGRPpassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetGRPpassword(ByVal grp As String, ByVal pwd As String) As String
            ' Both values are strings; the reply text is returned as-is for the caller to check.
            Dim results() As Object = Me.Invoke("SetGRPpassword", New Object() {grp, pwd})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetGRPpassword(ByVal grp As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetGRPpassword", New Object() {grp, pwd}, callback, asyncState)
        End Function
        
        Public Function EndSetGRPpassword(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetGRPpasswordAsync(ByVal grp As String, ByVal pwd As String)
            Me.SetGRPpasswordAsync(grp, pwd, Nothing)
        End Sub
        
        Public Overloads Sub SetGRPpasswordAsync(ByVal grp As String, ByVal pwd As String, ByVal userState As Object)
            If (Me.SetGRPpasswordOperationCompleted Is Nothing) Then
                Me.SetGRPpasswordOperationCompleted = AddressOf Me.OnSetGRPpasswordOperationCompleted
            End If
            Me.InvokeAsync("SetGRPpassword", New Object() {grp, pwd}, Me.SetGRPpasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetGRPpasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetGRPpasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetGRPpasswordCompleted(Me, New SetGRPpasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes a Long with three strings; each becomes a child element named after its parameter,
        ''' in the order lid, org, grp, txt.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SendMessage", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String) As String
            ' Example: SendMessage(42, "o1", "g1", "hi") builds the array {42L, "o1", "g1", "hi"},
            ' and the server's string reply comes back in results(0).
            Dim results() As Object = Me.Invoke("SendMessage", New Object() {lid, org, grp, txt})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSendMessage(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SendMessage", New Object() {lid, org, grp, txt}, callback, asyncState)
        End Function
        
        Public Function EndSendMessage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendMessageAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String)
            Me.SendMessageAsync(lid, org, grp, txt, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four message values and userState travel separately: only the first four reach the
        ''' server, and userState stays on the client for the completed event.
        ''' </summary>
        Public Overloads Sub SendMessageAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal txt As String, ByVal userState As Object)
            If (Me.SendMessageOperationCompleted Is Nothing) Then
                Me.SendMessageOperationCompleted = AddressOf Me.OnSendMessageOperationCompleted
            End If
            Me.InvokeAsync("SendMessage", New Object() {lid, org, grp, txt}, Me.SendMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMessageCompleted(Me, New SendMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation keyed by tid; only the operation name and SOAPAction
        ''' distinguish it from GetTrack on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetProgram", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetProgram(ByVal tid As String) As String
            Dim results() As Object = Me.Invoke("ResetProgram", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginResetProgram(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetProgram", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndResetProgram(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String)
            Me.ResetProgramAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub ResetProgramAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.ResetProgramOperationCompleted Is Nothing) Then
                Me.ResetProgramOperationCompleted = AddressOf Me.OnResetProgramOperationCompleted
            End If
            Me.InvokeAsync("ResetProgram", New Object() {tid}, Me.ResetProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetProgramCompleted(Me, New ResetProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' toteID is the element name sent to the server, unlike the tid name used by the other
        ''' operations; clr is serialized as the XML boolean true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ResetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetCommunity(ByVal toteID As String, ByVal clr As Boolean) As String
            ' Order toteID, clr must match the remote operation's parameters; swapping them would
            ' misplace a string into the boolean slot.
            Dim results() As Object = Me.Invoke("ResetCommunity", New Object() {toteID, clr})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginResetCommunity(ByVal toteID As String, ByVal clr As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResetCommunity", New Object() {toteID, clr}, callback, asyncState)
        End Function
        
        Public Function EndResetCommunity(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String, ByVal clr As Boolean)
            Me.ResetCommunityAsync(toteID, clr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call may carry its own userState, so concurrent resets can be told apart in the
        ''' ResetCommunityCompleted handler.
        ''' </summary>
        Public Overloads Sub ResetCommunityAsync(ByVal toteID As String, ByVal clr As Boolean, ByVal userState As Object)
            If (Me.ResetCommunityOperationCompleted Is Nothing) Then
                Me.ResetCommunityOperationCompleted = AddressOf Me.OnResetCommunityOperationCompleted
            End If
            Me.InvokeAsync("ResetCommunity", New Object() {toteID, clr}, Me.ResetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetCommunityOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetCommunityCompleted(Me, New ResetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string, sent as an element named a; the reply is returned unparsed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetupGWS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetupGWS(ByVal a As String) As String
            ' Example: SetupGWS("x") sends a SetupGWS wrapper containing element a with text x and
            ' returns results(0) as a String.
            Dim results() As Object = Me.Invoke("SetupGWS", New Object() {a})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetupGWS(ByVal a As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetupGWS", New Object() {a}, callback, asyncState)
        End Function
        
        Public Function EndSetupGWS(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetupGWSAsync(ByVal a As String)
            Me.SetupGWSAsync(a, Nothing)
        End Sub
        
        Public Overloads Sub SetupGWSAsync(ByVal a As String, ByVal userState As Object)
            If (Me.SetupGWSOperationCompleted Is Nothing) Then
                Me.SetupGWSOperationCompleted = AddressOf Me.OnSetupGWSOperationCompleted
            End If
            Me.InvokeAsync("SetupGWS", New Object() {a}, Me.SetupGWSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupGWSOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetupGWSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetupGWSCompleted(Me, New SetupGWSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation returning a string; like setJobBalance, its mixed-case name must
        ''' match the string passed to Invoke exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GETIneda", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GETIneda() As String
            ' Zero-length argument array, so the GETIneda request element has no children.
            Dim results() As Object = Me.Invoke("GETIneda", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGETIneda(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GETIneda", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the request is thrown here, and a nil reply element yields Nothing.
        ''' </summary>
        Public Function EndGETIneda(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GETInedaAsync()
            ' Defaults userState to Nothing, like the other convenience overloads.
            Me.GETInedaAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Routes completion through the cached GETInedaOperationCompleted field, which is set on
        ''' the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub GETInedaAsync(ByVal userState As Object)
            If (Me.GETInedaOperationCompleted Is Nothing) Then
                Me.GETInedaOperationCompleted = AddressOf Me.OnGETInedaOperationCompleted
            End If
            ' Returns immediately; the result arrives later through the delegate stored above, on
            ' the context captured at this call.
            Me.InvokeAsync("GETIneda", New Object(-1) {}, Me.GETInedaOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
