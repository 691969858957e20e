' Client-side calls to a SOAP web service for teller operations, added to the partial class
' Service1, which derives from SoapHttpClientProtocol. Most operations come in three forms: a
' blocking call through Invoke, a Begin/End pair through IAsyncResult, and event-based Async
' overloads whose completion is routed through a SendOrPostCallback field to a private handler
' that raises a matching Completed event. Arguments are packed into an Object array in declaration
' order, the base class sends them as document/literal wrapped SOAP, and element 0 of the response
' array is cast to Tellers, Terminal, TellerTotals, tellerTicket or String. The callback fields
' are the only state kept here; each is set on first use and then reused. An IAsyncResult from a
' Begin method must be passed to the matching End method.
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
        ''' Holds the delegate that InvokeAsync calls when a tellerExists request finishes. It stays
        ''' Nothing until the first tellerExistsAsync call and is then reused, so one delegate
        ''' serves all later requests of this operation.
        ''' </summary>
        Private tellerExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellersAvailable. OntellersAvailableOperationCompleted is bound
        ''' to it on the first tellersAvailableAsync call.
        ''' </summary>
        Private tellersAvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerStart. It is set lazily in tellerStartAsync, like the
        ''' fields above.
        ''' </summary>
        Private tellerStartOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerSetupVenue. It is set on the first tellerSetupVenueAsync
        ''' call.
        ''' </summary>
        Private tellerSetupVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerResetFloat. It is set on the first tellerResetFloatAsync
        ''' call.
        ''' </summary>
        Private tellerResetFloatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerReset. It is set on the first tellerResetAsync call.
        ''' </summary>
        Private tellerResetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerSyncTotals. It is set on the first tellerSyncTotalsAsync
        ''' call.
        ''' </summary>
        Private tellerSyncTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerGetTotals. It is set on the first tellerGetTotalsAsync
        ''' call.
        ''' </summary>
        Private tellerGetTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for tellerChangePassword. It is set on the first
        ''' tellerChangePasswordAsync call.
        ''' </summary>
        Private tellerChangePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for newLoginPassword. It is set on the first newLoginPasswordAsync
        ''' call.
        ''' </summary>
        Private newLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ticketDetail. It is set on the first ticketDetailAsync call.
        ''' </summary>
        Private ticketDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetLidVen. It is bound to OnGetLidVenOperationCompleted on the
        ''' first GetLidVenAsync call.
        ''' </summary>
        Private GetLidVenOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub tellerExistsAsync(ByVal nam As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' The Nothing check means the SendOrPostCallback is built only once per proxy instance
            ' instead of once per request. AddressOf binds it to Me, so completion raises the
            ' event on the same proxy that started the call.
            If (Me.tellerExistsOperationCompleted Is Nothing) Then
                Me.tellerExistsOperationCompleted = AddressOf Me.OntellerExistsOperationCompleted
            End If
            ' The string must match the name of the method on this class that carries the SOAP
            ' attribute, because the base class looks up the action and namespaces by that name.
            ' The four values must follow that method's parameter order. userState comes back
            ' unchanged in the completed event, and CancelAsync uses it to find a pending call.
            Me.InvokeAsync("tellerExists", New Object() {nam, cmy, org, grp}, Me.tellerExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this handler to the synchronization context captured when the call
        ''' started. In a Windows Forms client that is usually the UI thread, so event handlers can
        ''' update controls directly.
        ''' </summary>
        Private Sub OntellerExistsOperationCompleted(ByVal arg As Object)
            ' tellerExistsCompletedEvent is the backing field Visual Basic creates for the
            ' tellerExistsCompleted event, and it is Nothing while no handler is attached. In that
            ' case the response, including any error, is discarded without notice.
            If (Not (Me.tellerExistsCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing an InvokeCompletedEventArgs to its
                ' callback. Any other object would throw an InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call arrives with Error set instead of throwing here. Subscribers must
                ' check Error and Cancelled before they read the result.
                RaiseEvent tellerExistsCompleted(Me, New tellerExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellersAvailable", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellersAvailable(ByVal org As String, ByVal grp As String) As Tellers
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault from the
            ' server surfaces as a SoapException thrown from this line, not as a return value. The
            ' array holds the return value first, then any out parameters, and this operation has
            ' none.
            Dim results() As Object = Me.Invoke("tellersAvailable", New Object() {org, grp})
            ' Element 0 is the response's return element. If it is nil or absent, the value is
            ' Nothing, and CType passes Nothing through for the reference type Tellers.
            Return CType(results(0),Tellers)
        End Function
        
        '''<remarks/>
        Public Function BegintellersAvailable(ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns at once. The callback is not marshalled back to the
            ' caller's synchronization context. Pass the returned IAsyncResult to
            ' EndtellersAvailable to collect the result.
            Return Me.BeginInvoke("tellersAvailable", New Object() {org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellersAvailable(ByVal asyncResult As System.IAsyncResult) As Tellers
            ' EndInvoke waits if the request is still running and rethrows any exception the
            ' request raised, so failures from the Begin call appear here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is unpacked the same way as in the blocking form: element 0 is cast to
            ' Tellers.
            Return CType(results(0),Tellers)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellersAvailableAsync(ByVal org As String, ByVal grp As String)
            ' Passing Nothing as userState means the completed event reports no state, so calls
            ' started through this overload cannot be told apart from each other in a handler.
            Me.tellersAvailableAsync(org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellersAvailableAsync(ByVal org As String, ByVal grp As String, ByVal userState As Object)
            ' The delegate is built once on first use and reused afterwards, as in
            ' tellerExistsAsync.
            If (Me.tellersAvailableOperationCompleted Is Nothing) Then
                Me.tellersAvailableOperationCompleted = AddressOf Me.OntellersAvailableOperationCompleted
            End If
            ' The argument order org, grp must match the tellersAvailable signature. The result
            ' reaches subscribers only through tellersAvailableCompleted.
            Me.InvokeAsync("tellersAvailable", New Object() {org, grp}, Me.tellersAvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OntellersAvailableOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to tellersAvailableCompleted, the response is dropped.
            If (Not (Me.tellersAvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array. Error is set instead of an exception
                ' being thrown when the request failed.
                RaiseEvent tellersAvailableCompleted(Me, New tellersAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerStart", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerStart(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String) As Terminal
            ' The array order cmy, nam, pas, flt, dat must follow the parameter list. flt is sent
            ' as an XML double, and dat is sent as whatever text the caller supplies, with no
            ' format checking here. pas travels as a plain string in the request body.
            Dim results() As Object = Me.Invoke("tellerStart", New Object() {cmy, nam, pas, flt, dat})
            ' A Terminal is returned, or Nothing if the response element is empty.
            Return CType(results(0),Terminal)
        End Function
        
        '''<remarks/>
        Public Function BegintellerStart(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument layout is the same as the blocking tellerStart. Complete the call with
            ' EndtellerStart using the returned IAsyncResult.
            Return Me.BeginInvoke("tellerStart", New Object() {cmy, nam, pas, flt, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerStart(ByVal asyncResult As System.IAsyncResult) As Terminal
            ' Rethrows any failure from the request and otherwise unpacks element 0 as a Terminal.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Terminal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerStartAsync(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String)
            ' Forwards with a userState of Nothing.
            Me.tellerStartAsync(cmy, nam, pas, flt, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerStartAsync(ByVal cmy As String, ByVal nam As String, ByVal pas As String, ByVal flt As Double, ByVal dat As String, ByVal userState As Object)
            ' Lazy one-time binding of OntellerStartOperationCompleted.
            If (Me.tellerStartOperationCompleted Is Nothing) Then
                Me.tellerStartOperationCompleted = AddressOf Me.OntellerStartOperationCompleted
            End If
            ' The five values are sent in the order of the tellerStart signature. The result
            ' arrives later through tellerStartCompleted.
            Me.InvokeAsync("tellerStart", New Object() {cmy, nam, pas, flt, dat}, Me.tellerStartOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerStartOperationCompleted(ByVal arg As Object)
            ' With no tellerStartCompleted subscriber, the outcome of the call is lost.
            If (Not (Me.tellerStartCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the Terminal result along with any Error; the Error is not
                ' thrown here.
                RaiseEvent tellerStartCompleted(Me, New tellerStartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerSetupVenue", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerSetupVenue(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String) As String
            ' All twelve values are sent in the order of the parameter list, and the order must
            ' not change: lid goes as an XML long, mid and tlr as ints, flt as a double, and the
            ' rest as strings. The reply is a single string.
            Dim results() As Object = Me.Invoke("tellerSetupVenue", New Object() {lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat})
            ' CType of Nothing to String yields Nothing, so an empty reply element gives Nothing
            ' rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerSetupVenue(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form with the same twelve-value array. End it with EndtellerSetupVenue.
            Return Me.BeginInvoke("tellerSetupVenue", New Object() {lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerSetupVenue(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits if needed, rethrows request failures, then returns element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerSetupVenueAsync(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String)
            ' Forwards with a userState of Nothing.
            Me.tellerSetupVenueAsync(lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerSetupVenueAsync(ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal typ As String, ByVal tlr As Integer, ByVal nam As String, ByVal flt As Double, ByVal dat As String, ByVal userState As Object)
            ' The handler is bound once and reused for later tellerSetupVenueAsync calls.
            If (Me.tellerSetupVenueOperationCompleted Is Nothing) Then
                Me.tellerSetupVenueOperationCompleted = AddressOf Me.OntellerSetupVenueOperationCompleted
            End If
            ' Uses the same argument order as the blocking call. Completion goes to
            ' OntellerSetupVenueOperationCompleted on the captured context.
            Me.InvokeAsync("tellerSetupVenue", New Object() {lid, mid, man, cmy, org, grp, ven, typ, tlr, nam, flt, dat}, Me.tellerSetupVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerSetupVenueOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless tellerSetupVenueCompleted has a handler.
            If (Not (Me.tellerSetupVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result and any Error reach subscribers through the typed args.
                RaiseEvent tellerSetupVenueCompleted(Me, New tellerSetupVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerResetFloat", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerResetFloat(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double) As String
            ' Sends idx as an XML long, dat as text, mid as an int, man as text and amt as a
            ' double, in that order. The reply is a string.
            Dim results() As Object = Me.Invoke("tellerResetFloat", New Object() {idx, dat, mid, man, amt})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerResetFloat(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form with the same five values. Finish it with EndtellerResetFloat.
            Return Me.BeginInvoke("tellerResetFloat", New Object() {idx, dat, mid, man, amt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerResetFloat(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any request failure, then unpacks element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerResetFloatAsync(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double)
            ' Forwards with a userState of Nothing.
            Me.tellerResetFloatAsync(idx, dat, mid, man, amt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerResetFloatAsync(ByVal idx As Long, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal amt As Double, ByVal userState As Object)
            ' Lazy one-time binding of OntellerResetFloatOperationCompleted.
            If (Me.tellerResetFloatOperationCompleted Is Nothing) Then
                Me.tellerResetFloatOperationCompleted = AddressOf Me.OntellerResetFloatOperationCompleted
            End If
            ' The argument order follows the tellerResetFloat signature. The outcome arrives
            ' through tellerResetFloatCompleted.
            Me.InvokeAsync("tellerResetFloat", New Object() {idx, dat, mid, man, amt}, Me.tellerResetFloatOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerResetFloatOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so the reply is discarded.
            If (Not (Me.tellerResetFloatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed along inside the args instead of being thrown.
                RaiseEvent tellerResetFloatCompleted(Me, New tellerResetFloatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerReset", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerReset(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String) As String
            ' idx comes first here and tlr second, unlike tellerResetFloat, so the array must keep
            ' this exact order for the server to read the values correctly.
            Dim results() As Object = Me.Invoke("tellerReset", New Object() {idx, tlr, dat, mid, man})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerReset(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form. Pass the IAsyncResult to EndtellerReset.
            Return Me.BeginInvoke("tellerReset", New Object() {idx, tlr, dat, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerReset(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any request failure, then unpacks element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerResetAsync(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String)
            ' Forwards with a userState of Nothing.
            Me.tellerResetAsync(idx, tlr, dat, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerResetAsync(ByVal idx As Long, ByVal tlr As Integer, ByVal dat As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Lazy one-time binding of OntellerResetOperationCompleted.
            If (Me.tellerResetOperationCompleted Is Nothing) Then
                Me.tellerResetOperationCompleted = AddressOf Me.OntellerResetOperationCompleted
            End If
            ' Sends the same five values as the blocking call. The reply is delivered through
            ' tellerResetCompleted.
            Me.InvokeAsync("tellerReset", New Object() {idx, tlr, dat, mid, man}, Me.tellerResetOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerResetOperationCompleted(ByVal arg As Object)
            ' The reply is dropped unless tellerResetCompleted has a subscriber.
            If (Not (Me.tellerResetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any failure appears as Error on the args passed to handlers.
                RaiseEvent tellerResetCompleted(Me, New tellerResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerSyncTotals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerSyncTotals() As TellerTotals
            ' New Object(-1) {} is an array with zero elements, because an upper bound of -1 means
            ' no slots. The request therefore carries no parameters, but Invoke still receives an
            ' array rather than Nothing.
            Dim results() As Object = Me.Invoke("tellerSyncTotals", New Object(-1) {})
            ' Element 0 is cast to TellerTotals, or yields Nothing if the reply element is empty.
            Return CType(results(0),TellerTotals)
        End Function
        
        '''<remarks/>
        Public Function BegintellerSyncTotals(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Also sends an empty parameter array. End the call with EndtellerSyncTotals.
            Return Me.BeginInvoke("tellerSyncTotals", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerSyncTotals(ByVal asyncResult As System.IAsyncResult) As TellerTotals
            ' Rethrows any request failure, then returns element 0 as TellerTotals.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TellerTotals)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerSyncTotalsAsync()
            ' Forwards with a userState of Nothing.
            Me.tellerSyncTotalsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerSyncTotalsAsync(ByVal userState As Object)
            ' Lazy one-time binding of OntellerSyncTotalsOperationCompleted.
            If (Me.tellerSyncTotalsOperationCompleted Is Nothing) Then
                Me.tellerSyncTotalsOperationCompleted = AddressOf Me.OntellerSyncTotalsOperationCompleted
            End If
            ' An empty array again, because the operation takes no inputs. The result comes back
            ' through tellerSyncTotalsCompleted.
            Me.InvokeAsync("tellerSyncTotals", New Object(-1) {}, Me.tellerSyncTotalsOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerSyncTotalsOperationCompleted(ByVal arg As Object)
            ' Does nothing if tellerSyncTotalsCompleted has no handler.
            If (Not (Me.tellerSyncTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TellerTotals result and any Error are wrapped for subscribers.
                RaiseEvent tellerSyncTotalsCompleted(Me, New tellerSyncTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerGetTotals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerGetTotals(ByVal idx As Long) As TellerTotals
            ' A one-element array carrying idx as an XML long. The reply has the same TellerTotals
            ' shape as tellerSyncTotals.
            Dim results() As Object = Me.Invoke("tellerGetTotals", New Object() {idx})
            Return CType(results(0),TellerTotals)
        End Function
        
        '''<remarks/>
        Public Function BegintellerGetTotals(ByVal idx As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form with the single idx value. End it with EndtellerGetTotals.
            Return Me.BeginInvoke("tellerGetTotals", New Object() {idx}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerGetTotals(ByVal asyncResult As System.IAsyncResult) As TellerTotals
            ' Rethrows any request failure, then unpacks element 0 as TellerTotals.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),TellerTotals)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerGetTotalsAsync(ByVal idx As Long)
            ' Forwards with a userState of Nothing.
            Me.tellerGetTotalsAsync(idx, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerGetTotalsAsync(ByVal idx As Long, ByVal userState As Object)
            ' Lazy one-time binding of OntellerGetTotalsOperationCompleted.
            If (Me.tellerGetTotalsOperationCompleted Is Nothing) Then
                Me.tellerGetTotalsOperationCompleted = AddressOf Me.OntellerGetTotalsOperationCompleted
            End If
            ' Sends idx only. The result is delivered through tellerGetTotalsCompleted.
            Me.InvokeAsync("tellerGetTotals", New Object() {idx}, Me.tellerGetTotalsOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerGetTotalsOperationCompleted(ByVal arg As Object)
            ' The reply is discarded when tellerGetTotalsCompleted has no handler.
            If (Not (Me.tellerGetTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before they use the totals.
                RaiseEvent tellerGetTotalsCompleted(Me, New tellerGetTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/tellerChangePassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tellerChangePassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal opw As String, ByVal npw As String) As String
            ' opw and npw are sent as plain strings inside the request body, and nothing in this
            ' class transforms them. Their position after org, grp and usr must be preserved.
            Dim results() As Object = Me.Invoke("tellerChangePassword", New Object() {org, grp, usr, opw, npw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BegintellerChangePassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal opw As String, ByVal npw As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form with the same five strings. End it with EndtellerChangePassword.
            Return Me.BeginInvoke("tellerChangePassword", New Object() {org, grp, usr, opw, npw}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndtellerChangePassword(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any request failure, then returns element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tellerChangePasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal opw As String, ByVal npw As String)
            ' Forwards with a userState of Nothing.
            Me.tellerChangePasswordAsync(org, grp, usr, opw, npw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tellerChangePasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal opw As String, ByVal npw As String, ByVal userState As Object)
            ' Lazy one-time binding of OntellerChangePasswordOperationCompleted.
            If (Me.tellerChangePasswordOperationCompleted Is Nothing) Then
                Me.tellerChangePasswordOperationCompleted = AddressOf Me.OntellerChangePasswordOperationCompleted
            End If
            ' Argument order org, grp, usr, opw, npw. The reply arrives through
            ' tellerChangePasswordCompleted.
            Me.InvokeAsync("tellerChangePassword", New Object() {org, grp, usr, opw, npw}, Me.tellerChangePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OntellerChangePasswordOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no handler is attached.
            If (Not (Me.tellerChangePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures surface as Error on the typed args instead of being thrown.
                RaiseEvent tellerChangePasswordCompleted(Me, New tellerChangePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/newLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function newLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String) As String
            ' Sends org, grp and usr in that order and returns the server's string reply
            ' unchanged.
            Dim results() As Object = Me.Invoke("newLoginPassword", New Object() {org, grp, usr})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginnewLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form. Pair it with EndnewLoginPassword.
            Return Me.BeginInvoke("newLoginPassword", New Object() {org, grp, usr}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndnewLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any request failure, then unpacks element 0 as a String.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub newLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String)
            ' Forwards with a userState of Nothing.
            Me.newLoginPasswordAsync(org, grp, usr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub newLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal userState As Object)
            ' Lazy one-time binding of OnnewLoginPasswordOperationCompleted.
            If (Me.newLoginPasswordOperationCompleted Is Nothing) Then
                Me.newLoginPasswordOperationCompleted = AddressOf Me.OnnewLoginPasswordOperationCompleted
            End If
            ' The three strings keep the signature order. The result is delivered through
            ' newLoginPasswordCompleted.
            Me.InvokeAsync("newLoginPassword", New Object() {org, grp, usr}, Me.newLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnnewLoginPasswordOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when newLoginPasswordCompleted has no subscriber.
            If (Not (Me.newLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result and any Error are passed to handlers together.
                RaiseEvent newLoginPasswordCompleted(Me, New newLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ticketDetail", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ticketDetail(ByVal ser As String, ByVal mid As Integer, ByVal man As String) As tellerTicket
            ' Sends ser as text, mid as an int and man as text. The reply is a tellerTicket, or
            ' Nothing if its element is empty.
            Dim results() As Object = Me.Invoke("ticketDetail", New Object() {ser, mid, man})
            Return CType(results(0),tellerTicket)
        End Function
        
        '''<remarks/>
        Public Function BeginticketDetail(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form. Finish it with EndticketDetail.
            Return Me.BeginInvoke("ticketDetail", New Object() {ser, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndticketDetail(ByVal asyncResult As System.IAsyncResult) As tellerTicket
            ' Rethrows any request failure, then returns element 0 as a tellerTicket.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),tellerTicket)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ticketDetailAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String)
            ' Forwards with a userState of Nothing.
            Me.ticketDetailAsync(ser, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ticketDetailAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' Lazy one-time binding of OnticketDetailOperationCompleted.
            If (Me.ticketDetailOperationCompleted Is Nothing) Then
                Me.ticketDetailOperationCompleted = AddressOf Me.OnticketDetailOperationCompleted
            End If
            ' Argument order ser, mid, man. The result comes back through ticketDetailCompleted.
            Me.InvokeAsync("ticketDetail", New Object() {ser, mid, man}, Me.ticketDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnticketDetailOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless ticketDetailCompleted has a handler.
            If (Not (Me.ticketDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the tellerTicket result and any Error.
                RaiseEvent ticketDetailCompleted(Me, New ticketDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetLidVen", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLidVen(ByVal ser As String, ByVal mid As Integer, ByVal man As String) As tellerTicket
            ' The parameters and return type are the same as in ticketDetail. Only the operation
            ' name and SOAP action sent to the server differ, so swapping the two names would call
            ' the other operation.
            Dim results() As Object = Me.Invoke("GetLidVen", New Object() {ser, mid, man})
            Return CType(results(0),tellerTicket)
        End Function
        
        '''<remarks/>
        Public Function BeginGetLidVen(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form. End it with EndGetLidVen.
            Return Me.BeginInvoke("GetLidVen", New Object() {ser, mid, man}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetLidVen(ByVal asyncResult As System.IAsyncResult) As tellerTicket
            ' Rethrows any request failure, then unpacks element 0 as a tellerTicket.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),tellerTicket)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLidVenAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String)
            ' Forwards with a userState of Nothing.
            Me.GetLidVenAsync(ser, mid, man, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLidVenAsync(ByVal ser As String, ByVal mid As Integer, ByVal man As String, ByVal userState As Object)
            ' On the first call, GetLidVenOperationCompleted is bound to
            ' OnGetLidVenOperationCompleted, and the same delegate is reused afterwards.
            If (Me.GetLidVenOperationCompleted Is Nothing) Then
                Me.GetLidVenOperationCompleted = AddressOf Me.OnGetLidVenOperationCompleted
            End If
            ' Sends ser, mid and man in order. Completion is posted to the handler bound above on
            ' the context captured at this call.
            Me.InvokeAsync("GetLidVen", New Object() {ser, mid, man}, Me.GetLidVenOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
