' Calls operations of a remote SOAP service from the client side, offering each one in three
' interchangeable shapes that all send the same wrapped document-literal request. A blocking
' method calls Invoke and casts the first element of the returned array. A Begin/End pair hands
' the same call to the asynchronous programming model. An Async overload pair routes through
' InvokeAsync, a cached callback field and a private On...Completed handler, which finally raises
' the matching public event. Arguments travel as an Object array whose order must match the
' method's parameters, and results come back in slot zero.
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
        ''' Holds the completion delegate for populateUTDxmlFilesAsync. It stays Nothing until the
        ''' first Async call creates it, and every later call reuses the same instance, so
        ''' concurrent calls are told apart only by their userState.
        ''' </summary>
        Private populateUTDxmlFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CashierSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised when populateUTDxmlFilesAsync finishes, with the result, any error and the
        ''' cancellation flag packed into its event args. InvokeAsync captures the caller's
        ''' synchronization context, so in a UI program handlers run on the thread that started the
        ''' call.
        ''' </summary>
        Public Event populateUTDxmlFilesCompleted As populateUTDxmlFilesCompletedEventHandler
        
        Public Event GetBalanceCompleted As GetBalanceCompletedEventHandler
        
        Public Event RegisterNewCompleted As RegisterNewCompletedEventHandler
        
        Public Event RegisterStatusCompleted As RegisterStatusCompletedEventHandler
        
        Public Event CashierSessionCompleted As CashierSessionCompletedEventHandler
        
        Public Event transferLogWriteCompleted As transferLogWriteCompletedEventHandler
        
        Public Event transferFundsCompleted As transferFundsCompletedEventHandler
        
        Public Event tellerLogCompleted As tellerLogCompletedEventHandler
        
        Public Event tellerLockCompleted As tellerLockCompletedEventHandler
        
        Public Event tellerTillSweepCompleted As tellerTillSweepCompletedEventHandler
        
        Public Event tellerTillDropCompleted As tellerTillDropCompletedEventHandler
        
        Public Event tellerAddCompleted As tellerAddCompletedEventHandler
        
        Public Event tellerDeleteCompleted As tellerDeleteCompletedEventHandler
        
        Public Event tellerEndShiftCompleted As tellerEndShiftCompletedEventHandler
        
        Public Event tellerExistsCompleted As tellerExistsCompletedEventHandler
        
        Public Event tellersAvailableCompleted As tellersAvailableCompletedEventHandler
        
        Public Event tellerStartCompleted As tellerStartCompletedEventHandler
        
        Public Event tellerSetupVenueCompleted As tellerSetupVenueCompletedEventHandler
        
        Public Event tellerResetFloatCompleted As tellerResetFloatCompletedEventHandler
        
        Public Event tellerResetCompleted As tellerResetCompletedEventHandler
        
        Public Event tellerSyncTotalsCompleted As tellerSyncTotalsCompletedEventHandler
        
        Public Event tellerGetTotalsCompleted As tellerGetTotalsCompletedEventHandler
        
        Public Event tellerChangePasswordCompleted As tellerChangePasswordCompletedEventHandler
        
        Public Event newLoginPasswordCompleted As newLoginPasswordCompletedEventHandler
        
        Public Event ticketDetailCompleted As ticketDetailCompletedEventHandler
        
        ''' <summary>
        ''' The attribute, not the method name, fixes the SOAPAction header and the request and
        ''' response namespaces on the wire. Invoke finds this metadata by the string it is given,
        ''' so that string must stay equal to this method's own name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagerhub.example/populateUTDxmlFiles", RequestNamespace:="http://gws.wagerhub.example/", ResponseNamespace:="http://gws.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function populateUTDxmlFiles() As String()
            ' New Object(-1) {} has upper bound -1, giving a zero-length array, so the request
            ' carries no parameters. Invoke blocks until the response arrives and throws a
            ' SoapException if the server returns a fault.
            Dim results() As Object = Me.Invoke("populateUTDxmlFiles", New Object(-1) {})
            ' When slot zero holds Nothing, the cast yields Nothing rather than an empty array, so
            ' callers should test for Nothing before reading Length.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the response arrives,
        ''' and the returned IAsyncResult carries asyncState and must later be passed to
        ''' EndpopulateUTDxmlFiles to collect the result.
        ''' </summary>
        Public Function BeginpopulateUTDxmlFiles(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("populateUTDxmlFiles", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits if the call is still running and rethrows any error from the exchange,
        ''' so failures surface in the End call rather than at Begin time.
        ''' </summary>
        Public Function EndpopulateUTDxmlFiles(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState. Without a token, CancelAsync cannot single out this call,
        ''' and handlers cannot tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub populateUTDxmlFilesAsync()
            Me.populateUTDxmlFilesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the event args, and CancelAsync uses it as the key to
        ''' cancel this particular call.
        ''' </summary>
        Public Overloads Sub populateUTDxmlFilesAsync(ByVal userState As Object)
            ' The delegate is built once per proxy instance. The check and the assignment are not
            ' locked, so two racing threads would each store a delegate to the same handler.
            If (Me.populateUTDxmlFilesOperationCompleted Is Nothing) Then
                Me.populateUTDxmlFilesOperationCompleted = AddressOf Me.OnpopulateUTDxmlFilesOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response, an error or a cancellation arrives,
            ' it posts the stored callback with an InvokeCompletedEventArgs as its argument.
            Me.InvokeAsync("populateUTDxmlFiles", New Object(-1) {}, Me.populateUTDxmlFilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the posted argument as Object, the shape SendOrPostCallback requires, and converts
        ''' it into the operation-specific event args.
        ''' </summary>
        Private Sub OnpopulateUTDxmlFilesOperationCompleted(ByVal arg As Object)
            ' populateUTDxmlFilesCompletedEvent is the hidden backing field VB creates for the
            ' event. When nobody has subscribed it is Nothing, so no event args are built and the
            ' call's result is dropped.
            If (Not (Me.populateUTDxmlFilesCompletedEvent) Is Nothing) Then
                ' The cast depends on InvokeAsync posting an InvokeCompletedEventArgs to this
                ' callback; any other argument type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the raw Object array, together with Error, Cancelled and
                ' UserState, so a handler can check the error and cancellation flags before
                ' reading the value.
                RaiseEvent populateUTDxmlFilesCompleted(Me, New populateUTDxmlFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetBalance follows the same three-shape pattern, with one Long sent as the only request
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagerhub.example/GetBalance", RequestNamespace:="http://gws.wagerhub.example/", ResponseNamespace:="http://gws.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal lid As Long) As accountStatus
            ' The Long is boxed into the argument array, whose count and order must match this
            ' method's parameters for Invoke to serialize the request.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {lid})
            Return CType(results(0),accountStatus)
        End Function
        
        Public Function BeginGetBalance(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBalance", New Object() {lid}, callback, asyncState)
        End Function
        
        Public Function EndGetBalance(ByVal asyncResult As System.IAsyncResult) As accountStatus
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),accountStatus)
        End Function
        
        Public Overloads Sub GetBalanceAsync(ByVal lid As Long)
            Me.GetBalanceAsync(lid, Nothing)
        End Sub
        
        ''' <summary>
        ''' lid is passed ByVal and boxed when the call is made, so changing the caller's variable
        ''' afterwards does not alter a request that is already queued.
        ''' </summary>
        Public Overloads Sub GetBalanceAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.GetBalanceOperationCompleted Is Nothing) Then
                Me.GetBalanceOperationCompleted = AddressOf Me.OnGetBalanceOperationCompleted
            End If
            Me.InvokeAsync("GetBalance", New Object() {lid}, Me.GetBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the handler above but builds GetBalanceCompletedEventArgs, so
        ''' subscribers receive the accountStatus result.
        ''' </summary>
        Private Sub OnGetBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBalanceCompleted(Me, New GetBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RegisterNew sends one string and expects a GIDXsession back in slot zero.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagerhub.example/RegisterNew", RequestNamespace:="http://gws.wagerhub.example/", ResponseNamespace:="http://gws.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterNew(ByVal cip As String) As GIDXsession
            Dim results() As Object = Me.Invoke("RegisterNew", New Object() {cip})
            Return CType(results(0),GIDXsession)
        End Function
        
        Public Function BeginRegisterNew(ByVal cip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegisterNew", New Object() {cip}, callback, asyncState)
        End Function
        
        Public Function EndRegisterNew(ByVal asyncResult As System.IAsyncResult) As GIDXsession
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GIDXsession)
        End Function
        
        Public Overloads Sub RegisterNewAsync(ByVal cip As String)
            Me.RegisterNewAsync(cip, Nothing)
        End Sub
        
        ''' <summary>
        ''' All RegisterNew calls share one cached delegate, so outstanding calls are matched to
        ''' their results only through userState in the raised event.
        ''' </summary>
        Public Overloads Sub RegisterNewAsync(ByVal cip As String, ByVal userState As Object)
            If (Me.RegisterNewOperationCompleted Is Nothing) Then
                Me.RegisterNewOperationCompleted = AddressOf Me.OnRegisterNewOperationCompleted
            End If
            Me.InvokeAsync("RegisterNew", New Object() {cip}, Me.RegisterNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterNewCompleted(Me, New RegisterNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RegisterStatus takes six strings that travel by position. cmy, org, grp, customerID,
        ''' sessionID and cip must keep this order in every shape below, because each shape builds
        ''' its own array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagerhub.example/RegisterStatus", RequestNamespace:="http://gws.wagerhub.example/", ResponseNamespace:="http://gws.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterStatus(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal customerID As String, ByVal sessionID As String, ByVal cip As String) As accountReg
            Dim results() As Object = Me.Invoke("RegisterStatus", New Object() {cmy, org, grp, customerID, sessionID, cip})
            Return CType(results(0),accountReg)
        End Function
        
        ''' <summary>
        ''' callback and asyncState follow the six operation arguments, and only those six go into
        ''' the request array.
        ''' </summary>
        Public Function BeginRegisterStatus(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal customerID As String, ByVal sessionID As String, ByVal cip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegisterStatus", New Object() {cmy, org, grp, customerID, sessionID, cip}, callback, asyncState)
        End Function
        
        Public Function EndRegisterStatus(ByVal asyncResult As System.IAsyncResult) As accountReg
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),accountReg)
        End Function
        
        ''' <summary>
        ''' Forwards all six strings unchanged and supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub RegisterStatusAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal customerID As String, ByVal sessionID As String, ByVal cip As String)
            Me.RegisterStatusAsync(cmy, org, grp, customerID, sessionID, cip, Nothing)
        End Sub
        
        Public Overloads Sub RegisterStatusAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal customerID As String, ByVal sessionID As String, ByVal cip As String, ByVal userState As Object)
            If (Me.RegisterStatusOperationCompleted Is Nothing) Then
                Me.RegisterStatusOperationCompleted = AddressOf Me.OnRegisterStatusOperationCompleted
            End If
            Me.InvokeAsync("RegisterStatus", New Object() {cmy, org, grp, customerID, sessionID, cip}, Me.RegisterStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds RegisterStatusCompletedEventArgs so subscribers receive the accountReg result
        ''' along with the error and cancellation flags.
        ''' </summary>
        Private Sub OnRegisterStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterStatusCompleted(Me, New RegisterStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CashierSession mixes a Long and a string in its request and gets back a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.wagerhub.example/CashierSession", RequestNamespace:="http://gws.wagerhub.example/", ResponseNamespace:="http://gws.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashierSession(ByVal lid As Long, ByVal cip As String) As String
            ' The array order lid, cip is fixed by the parameter order of this method; the Begin
            ' and Async shapes repeat that order in their own arrays.
            Dim results() As Object = Me.Invoke("CashierSession", New Object() {lid, cip})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCashierSession(ByVal lid As Long, ByVal cip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CashierSession", New Object() {lid, cip}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A fault from CashierSession surfaces here as an exception, not in BeginCashierSession.
        ''' </summary>
        Public Function EndCashierSession(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CashierSessionAsync(ByVal lid As Long, ByVal cip As String)
            Me.CashierSessionAsync(lid, cip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reordering the two arguments in this array without changing the other shapes would send
        ''' a mismatched request only from the event-based path.
        ''' </summary>
        Public Overloads Sub CashierSessionAsync(ByVal lid As Long, ByVal cip As String, ByVal userState As Object)
            If (Me.CashierSessionOperationCompleted Is Nothing) Then
                Me.CashierSessionOperationCompleted = AddressOf Me.OnCashierSessionOperationCompleted
            End If
            Me.InvokeAsync("CashierSession", New Object() {lid, cip}, Me.CashierSessionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like the other handlers, it raises nothing when CashierSessionCompleted has no
        ''' subscribers, so an unobserved result is discarded.
        ''' </summary>
        Private Sub OnCashierSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CashierSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CashierSessionCompleted(Me, New CashierSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
