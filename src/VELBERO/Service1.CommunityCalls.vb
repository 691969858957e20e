' Calls a set of remote SOAP operations from the client side through the inherited
' SoapHttpClientProtocol plumbing, packing each method's arguments into an Object array by
' position. Most operations are offered three ways: a blocking call built on Invoke, a Begin/End
' pair built on BeginInvoke and EndInvoke, and an event-based Async call built on InvokeAsync. The
' event path keeps per-operation state: a lazily created SendOrPostCallback field sends completion
' to a private On...OperationCompleted handler, which rewraps the InvokeCompletedEventArgs in a
' typed args object and raises the matching ...Completed event. A Begin call must be paired with
' its End call on the same IAsyncResult. On the event path, handlers must be attached before the
' call finishes, or the result is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks handed to InvokeAsync, one per operation, each created on first use
        ''' by its Async method and then reused. Nothing resets them, so after the first call each
        ''' field stays bound to the same private handler for the life of the proxy.
        ''' </summary>
        Private GetCashReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVoucherReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTaxesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lower-case spelling follows the operation name sent to the service; the field name only
        ''' has to match its use in ticketPayedAsync.
        ''' </summary>
        Private ticketPayedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVensOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCommunityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SingleRaceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notifyRaceOfficialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AccountInfoROSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getJackpotOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEditTransactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shadows hides any base-class member with the same name, so subscribers always bind to
        ''' this event. Its implicit delegate field, GetCashReportCompletedEvent, is what the
        ''' completion handler tests before raising it.
        ''' </summary>
        Public Shadows Event GetCashReportCompleted As GetCashReportCompletedEventHandler
        
        Public Shadows Event GetVoucherReportCompleted As GetVoucherReportCompletedEventHandler
        
        Public Shadows Event GetTaxesCompleted As GetTaxesCompletedEventHandler
        
        ''' <summary>
        ''' Raised from OnticketPayedOperationCompleted; like the other ...Completed events, it
        ''' fires only for calls started through the Async methods, not for Begin/End or blocking
        ''' calls.
        ''' </summary>
        Public Shadows Event ticketPayedCompleted As ticketPayedCompletedEventHandler
        
        Public Shadows Event GetVensCompleted As GetVensCompletedEventHandler
        
        Public Shadows Event GetCommunityCompleted As GetCommunityCompletedEventHandler
        
        Public Shadows Event SingleRaceCompleted As SingleRaceCompletedEventHandler
        
        Public Shadows Event notifyRaceOfficialCompleted As notifyRaceOfficialCompletedEventHandler
        
        Public Shadows Event AccountInfoROSCompleted As AccountInfoROSCompletedEventHandler
        
        ''' <summary>
        ''' getJackpotCompleted delivers a DataSet result through getJackpotCompletedEventArgs once
        ''' getJackpotAsync finishes.
        ''' </summary>
        Public Shadows Event getJackpotCompleted As getJackpotCompletedEventHandler
        
        Public Shadows Event GetBetsReportCompleted As GetBetsReportCompletedEventHandler
        
        Public Shadows Event GetEditTransactionsCompleted As GetEditTransactionsCompletedEventHandler
        
        ''' <summary>
        ''' Starts the GetCashReport operation and returns at once; the outcome arrives later
        ''' through GetCashReportCompleted. userState is passed back unchanged in the event args, so
        ''' callers can tell overlapping calls apart. A non-Nothing state must not match that of
        ''' another call still pending.
        ''' </summary>
        Public Overloads Sub GetCashReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Lazy initialisation: the delegate is built only on the first call, and later calls
            ' reuse the same instance.
            If (Me.GetCashReportOperationCompleted Is Nothing) Then
                Me.GetCashReportOperationCompleted = AddressOf Me.OnGetCashReportOperationCompleted
            End If
            ' The string selects the SOAP method metadata registered under that exact name, and
            ' the array is serialized by position against its parameter list. The order org, grp,
            ' lid, sdt, edt must therefore match, or values land in the wrong request elements.
            Me.InvokeAsync("GetCashReport", New Object() {org, grp, lid, sdt, edt}, Me.GetCashReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked through the synchronization context captured when InvokeAsync started, so on a
        ''' UI thread the event is raised back on that thread. arg is always the
        ''' InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OnGetCashReportOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached; in that case the result, or
            ' any error, is silently discarded.
            If (Not (Me.GetCashReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are not thrown here; a fault or transport error travels in Error and
                ' cancellation in Cancelled, so handlers must check both before reading the
                ' result.
                RaiseEvent GetCashReportCompleted(Me, New GetCashReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal, wrapped document style: the request body is one element named after the
        ''' operation, in the given namespace, with one child per parameter. The first string is
        ''' sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVoucherReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVoucherReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Vouchers
            ' Invoke blocks until the response arrives; a SOAP fault is raised as a SoapException
            ' and network failures as WebException, so nothing is returned on error.
            Dim results() As Object = Me.Invoke("GetVoucherReport", New Object() {org, grp, lid, sdt, edt})
            ' results(0) holds the return value; if the response element is empty, the cast yields
            ' Nothing rather than throwing.
            Return CType(results(0),Vouchers)
        End Function
        
        ''' <summary>
        ''' Start of the Begin/End pattern; callback fires when the call finishes, and asyncState is
        ''' exposed on the returned IAsyncResult for the caller's own use.
        ''' </summary>
        Public Function BeginGetVoucherReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVoucherReport", New Object() {org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetVoucherReport(ByVal asyncResult As System.IAsyncResult) As Vouchers
            ' EndInvoke waits if the call is still running, and rethrows any failure that
            ' occurred, so every Begin must reach this point for errors to be seen.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Vouchers)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, which skips the uniqueness
        ''' tracking for pending calls.
        ''' </summary>
        Public Overloads Sub GetVoucherReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            Me.GetVoucherReportAsync(org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetVoucherReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetVoucherReportOperationCompleted Is Nothing) Then
                ' Binds once to the private handler below; GetVoucherReportAsync calls made later
                ' reuse it.
                Me.GetVoucherReportOperationCompleted = AddressOf Me.OnGetVoucherReportOperationCompleted
            End If
            ' Same argument order as the blocking GetVoucherReport, so both paths build identical
            ' requests.
            Me.InvokeAsync("GetVoucherReport", New Object() {org, grp, lid, sdt, edt}, Me.GetVoucherReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVoucherReportOperationCompleted(ByVal arg As Object)
            ' Checks the implicit GetVoucherReportCompletedEvent field; with no subscriber nothing
            ' is raised.
            If (Not (Me.GetVoucherReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args; the
                ' Vouchers value sits in Results(0).
                RaiseEvent GetVoucherReportCompleted(Me, New GetVoucherReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same literal, wrapped binding as the other operations; only the action name and the
        ''' parameter list differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTaxes", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTaxes(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Taxes
            ' Argument order here starts with lid, unlike GetVoucherReport. For example,
            ' GetTaxes(7, "A", "B", s, e) builds {7, "A", "B", s, e}, while GetVoucherReport("A",
            ' "B", 7, s, e) builds {"A", "B", 7, s, e}. Copying one array into the other method
            ' would misplace every value.
            Dim results() As Object = Me.Invoke("GetTaxes", New Object() {lid, org, grp, sdt, edt})
            Return CType(results(0),Taxes)
        End Function
        
        Public Function BeginGetTaxes(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array must list the values in the same order as in GetTaxes so the asynchronous
            ' request matches the blocking one.
            Return Me.BeginInvoke("GetTaxes", New Object() {lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTaxes(ByVal asyncResult As System.IAsyncResult) As Taxes
            ' Rethrows any fault from the call started by BeginGetTaxes; the cast then gives the
            ' Taxes result or Nothing.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Taxes)
        End Function
        
        Public Overloads Sub GetTaxesAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTaxesAsync(lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned in GetTaxesCompletedEventArgs; pass a distinct object per
        ''' overlapping call if they must be told apart.
        ''' </summary>
        Public Overloads Sub GetTaxesAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTaxesOperationCompleted Is Nothing) Then
                Me.GetTaxesOperationCompleted = AddressOf Me.OnGetTaxesOperationCompleted
            End If
            Me.InvokeAsync("GetTaxes", New Object() {lid, org, grp, sdt, edt}, Me.GetTaxesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTaxesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTaxesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with Me as sender, so one handler shared by several proxies can tell
                ' which instance finished.
                RaiseEvent GetTaxesCompleted(Me, New GetTaxesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation name keeps the service's lower-case spelling; the SOAPAction and the Invoke
        ''' name string must stay identical to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/ticketPayed", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ticketPayed(ByVal ser As String) As String
            ' A single string argument goes in as the only child of the wrapped request element.
            Dim results() As Object = Me.Invoke("ticketPayed", New Object() {ser})
            ' Returns the service's string reply as is; an empty or nil element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginticketPayed(ByVal ser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same one-element argument array as the blocking call; pair the returned IAsyncResult
            ' with EndticketPayed.
            Return Me.BeginInvoke("ticketPayed", New Object() {ser}, callback, asyncState)
        End Function
        
        Public Function EndticketPayed(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ticketPayedAsync(ByVal ser As String)
            Me.ticketPayedAsync(ser, Nothing)
        End Sub
        
        Public Overloads Sub ticketPayedAsync(ByVal ser As String, ByVal userState As Object)
            If (Me.ticketPayedOperationCompleted Is Nothing) Then
                Me.ticketPayedOperationCompleted = AddressOf Me.OnticketPayedOperationCompleted
            End If
            ' Name string and field must match the lower-case spelling, or InvokeAsync cannot find
            ' the operation's metadata.
            Me.InvokeAsync("ticketPayed", New Object() {ser}, Me.ticketPayedOperationCompleted, userState)
        End Sub
        
        Private Sub OnticketPayedOperationCompleted(ByVal arg As Object)
            If (Not (Me.ticketPayedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply string is placed in Results(0) of ticketPayedCompletedEventArgs.
                RaiseEvent ticketPayedCompleted(Me, New ticketPayedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-string request returning a vensClass built by the XML serializer from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetVens", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVens(ByVal org As String, ByVal grp As String) As vensClass
            Dim results() As Object = Me.Invoke("GetVens", New Object() {org, grp})
            ' A cast failure here would mean the response did not deserialize to vensClass; a
            ' missing element gives Nothing.
            Return CType(results(0),vensClass)
        End Function
        
        Public Function BeginGetVens(ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVens", New Object() {org, grp}, callback, asyncState)
        End Function
        
        Public Function EndGetVens(ByVal asyncResult As System.IAsyncResult) As vensClass
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),vensClass)
        End Function
        
        Public Overloads Sub GetVensAsync(ByVal org As String, ByVal grp As String)
            Me.GetVensAsync(org, grp, Nothing)
        End Sub
        
        Public Overloads Sub GetVensAsync(ByVal org As String, ByVal grp As String, ByVal userState As Object)
            If (Me.GetVensOperationCompleted Is Nothing) Then
                Me.GetVensOperationCompleted = AddressOf Me.OnGetVensOperationCompleted
            End If
            ' org then grp, the same order as GetVens.
            Me.InvokeAsync("GetVens", New Object() {org, grp}, Me.GetVensOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVensOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVensCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVensCompleted(Me, New GetVensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string, cmy, and returns a deserialized Community object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetCommunity", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCommunity(ByVal cmy As String) As Community
            Dim results() As Object = Me.Invoke("GetCommunity", New Object() {cmy})
            ' results holds only the return value, since the operation declares no ByRef
            ' parameters, so index 0 is the whole result.
            Return CType(results(0),Community)
        End Function
        
        Public Function BeginGetCommunity(ByVal cmy As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCommunity", New Object() {cmy}, callback, asyncState)
        End Function
        
        Public Function EndGetCommunity(ByVal asyncResult As System.IAsyncResult) As Community
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Community)
        End Function
        
        Public Overloads Sub GetCommunityAsync(ByVal cmy As String)
            Me.GetCommunityAsync(cmy, Nothing)
        End Sub
        
        Public Overloads Sub GetCommunityAsync(ByVal cmy As String, ByVal userState As Object)
            If (Me.GetCommunityOperationCompleted Is Nothing) Then
                Me.GetCommunityOperationCompleted = AddressOf Me.OnGetCommunityOperationCompleted
            End If
            ' Request mirrors GetCommunity; the outcome arrives via GetCommunityCompleted on the
            ' captured context.
            Me.InvokeAsync("GetCommunity", New Object() {cmy}, Me.GetCommunityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCommunityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCommunityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCommunityCompleted(Me, New GetCommunityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' tid and rac are both strings here, while notifyRaceOfficial takes race as Integer and
        ''' GetEditTransactions takes rac as Integer, so callers convert differently per operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SingleRace", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SingleRace(ByVal tid As String, ByVal rac As String) As Race
            ' Order tid, rac must match SingleRace's parameters for positional serialization.
            Dim results() As Object = Me.Invoke("SingleRace", New Object() {tid, rac})
            Return CType(results(0),Race)
        End Function
        
        Public Function BeginSingleRace(ByVal tid As String, ByVal rac As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of SingleRace; the Race result is only available through EndSingleRace.
            Return Me.BeginInvoke("SingleRace", New Object() {tid, rac}, callback, asyncState)
        End Function
        
        Public Function EndSingleRace(ByVal asyncResult As System.IAsyncResult) As Race
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Race)
        End Function
        
        Public Overloads Sub SingleRaceAsync(ByVal tid As String, ByVal rac As String)
            Me.SingleRaceAsync(tid, rac, Nothing)
        End Sub
        
        Public Overloads Sub SingleRaceAsync(ByVal tid As String, ByVal rac As String, ByVal userState As Object)
            If (Me.SingleRaceOperationCompleted Is Nothing) Then
                Me.SingleRaceOperationCompleted = AddressOf Me.OnSingleRaceOperationCompleted
            End If
            ' Same two-value array as the blocking SingleRace call.
            Me.InvokeAsync("SingleRace", New Object() {tid, rac}, Me.SingleRaceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSingleRaceOperationCompleted(ByVal arg As Object)
            If (Not (Me.SingleRaceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SingleRaceCompleted(Me, New SingleRaceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three values and gets back a string reply from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/notifyRaceOfficial", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notifyRaceOfficial(ByVal cmy As String, ByVal tid As String, ByVal race As Integer) As String
            ' race is boxed as an Integer, so it is serialized as an int element, not as text.
            Dim results() As Object = Me.Invoke("notifyRaceOfficial", New Object() {cmy, tid, race})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginnotifyRaceOfficial(ByVal cmy As String, ByVal tid As String, ByVal race As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order cmy, tid, race, matching notifyRaceOfficial.
            Return Me.BeginInvoke("notifyRaceOfficial", New Object() {cmy, tid, race}, callback, asyncState)
        End Function
        
        Public Function EndnotifyRaceOfficial(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub notifyRaceOfficialAsync(ByVal cmy As String, ByVal tid As String, ByVal race As Integer)
            Me.notifyRaceOfficialAsync(cmy, tid, race, Nothing)
        End Sub
        
        Public Overloads Sub notifyRaceOfficialAsync(ByVal cmy As String, ByVal tid As String, ByVal race As Integer, ByVal userState As Object)
            If (Me.notifyRaceOfficialOperationCompleted Is Nothing) Then
                Me.notifyRaceOfficialOperationCompleted = AddressOf Me.OnnotifyRaceOfficialOperationCompleted
            End If
            ' Completion goes through OnnotifyRaceOfficialOperationCompleted, which raises
            ' notifyRaceOfficialCompleted only if a handler exists.
            Me.InvokeAsync("notifyRaceOfficial", New Object() {cmy, tid, race}, Me.notifyRaceOfficialOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotifyRaceOfficialOperationCompleted(ByVal arg As Object)
            If (Not (Me.notifyRaceOfficialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notifyRaceOfficialCompleted(Me, New notifyRaceOfficialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a Long identifier and returns an accountClass.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AccountInfoROS", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountInfoROS(ByVal lid As Long) As accountClass
            ' lid is boxed as Long and serialized as a 64-bit integer element.
            Dim results() As Object = Me.Invoke("AccountInfoROS", New Object() {lid})
            Return CType(results(0),accountClass)
        End Function
        
        Public Function BeginAccountInfoROS(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair with EndAccountInfoROS to read the accountClass and see any fault.
            Return Me.BeginInvoke("AccountInfoROS", New Object() {lid}, callback, asyncState)
        End Function
        
        Public Function EndAccountInfoROS(ByVal asyncResult As System.IAsyncResult) As accountClass
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),accountClass)
        End Function
        
        Public Overloads Sub AccountInfoROSAsync(ByVal lid As Long)
            Me.AccountInfoROSAsync(lid, Nothing)
        End Sub
        
        Public Overloads Sub AccountInfoROSAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.AccountInfoROSOperationCompleted Is Nothing) Then
                Me.AccountInfoROSOperationCompleted = AddressOf Me.OnAccountInfoROSOperationCompleted
            End If
            ' Single-value array, as in the blocking AccountInfoROS.
            Me.InvokeAsync("AccountInfoROS", New Object() {lid}, Me.AccountInfoROSOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountInfoROSOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountInfoROSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountInfoROSCompleted(Me, New AccountInfoROSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters, so the wrapped request element has no children; the reply is read into a
        ''' System.Data.DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/getJackpot", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getJackpot() As System.Data.DataSet
            ' New Object(-1) {} declares an upper bound of -1, i.e. 0 elements, which Invoke needs
            ' because the operation takes no arguments; passing Nothing instead of an empty array
            ' is not the same.
            Dim results() As Object = Me.Invoke("getJackpot", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BegingetJackpot(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same empty argument array as the blocking getJackpot.
            Return Me.BeginInvoke("getJackpot", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetJackpot(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The DataSet comes from Results(0); an empty response gives Nothing, so callers
            ' should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub getJackpotAsync()
            Me.getJackpotAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Only userState varies between calls, so distinct state objects are the only way to tell
        ''' overlapping jackpot requests apart.
        ''' </summary>
        Public Overloads Sub getJackpotAsync(ByVal userState As Object)
            If (Me.getJackpotOperationCompleted Is Nothing) Then
                Me.getJackpotOperationCompleted = AddressOf Me.OngetJackpotOperationCompleted
            End If
            ' The empty array again matches getJackpot's empty parameter list.
            Me.InvokeAsync("getJackpot", New Object(-1) {}, Me.getJackpotOperationCompleted, userState)
        End Sub
        
        Private Sub OngetJackpotOperationCompleted(ByVal arg As Object)
            If (Not (Me.getJackpotCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getJackpotCompleted(Me, New getJackpotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters; InLocale is a Boolean and is serialized as a boolean element after the
        ''' two date strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetBetsReport", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean) As BetsReport
            ' Order lid, org, grp, sdt, edt, InLocale follows the GetTaxes pattern with lid first,
            ' not the GetVoucherReport order.
            Dim results() As Object = Me.Invoke("GetBetsReport", New Object() {lid, org, grp, sdt, edt, InLocale})
            Return CType(results(0),BetsReport)
        End Function
        
        Public Function BeginGetBetsReport(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six-value array; pair with EndGetBetsReport to read the BetsReport.
            Return Me.BeginInvoke("GetBetsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, callback, asyncState)
        End Function
        
        Public Function EndGetBetsReport(ByVal asyncResult As System.IAsyncResult) As BetsReport
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BetsReport)
        End Function
        
        Public Overloads Sub GetBetsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean)
            Me.GetBetsReportAsync(lid, org, grp, sdt, edt, InLocale, Nothing)
        End Sub
        
        Public Overloads Sub GetBetsReportAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal InLocale As Boolean, ByVal userState As Object)
            If (Me.GetBetsReportOperationCompleted Is Nothing) Then
                Me.GetBetsReportOperationCompleted = AddressOf Me.OnGetBetsReportOperationCompleted
            End If
            ' Array must stay in step with GetBetsReport's parameter list, since both are matched
            ' to the same SOAP method metadata.
            Me.InvokeAsync("GetBetsReport", New Object() {lid, org, grp, sdt, edt, InLocale}, Me.GetBetsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The BetsReport result travels in Results(0) of GetBetsReportCompletedEventArgs.
                RaiseEvent GetBetsReportCompleted(Me, New GetBetsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ten parameters mixing Long, String and Integer; each is serialized by position into its
        ''' own child element of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetEditTransactions", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String) As Transactions
            ' Index positions: lid 0, org 1, grp 2, sdt 3, edt 4, tid 5, sig 6, rac 7, flg 8, tot
            ' 9. Inserting or reordering a parameter shifts every later value, so the array and
            ' the signature must change together.
            Dim results() As Object = Me.Invoke("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg, tot})
            Return CType(results(0),Transactions)
        End Function
        
        Public Function BeginGetEditTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same ten-value array as GetEditTransactions; pair with EndGetEditTransactions.
            Return Me.BeginInvoke("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg, tot}, callback, asyncState)
        End Function
        
        Public Function EndGetEditTransactions(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Rethrows any failure from the asynchronous call before casting results(0) to
            ' Transactions.
            Return CType(results(0),Transactions)
        End Function
        
        Public Overloads Sub GetEditTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String)
            Me.GetEditTransactionsAsync(lid, org, grp, sdt, edt, tid, sig, rac, flg, tot, Nothing)
        End Sub
        
        Public Overloads Sub GetEditTransactionsAsync(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal tid As String, ByVal sig As String, ByVal rac As Integer, ByVal flg As Integer, ByVal tot As String, ByVal userState As Object)
            If (Me.GetEditTransactionsOperationCompleted Is Nothing) Then
                Me.GetEditTransactionsOperationCompleted = AddressOf Me.OnGetEditTransactionsOperationCompleted
            End If
            ' Array order must match the signature above, exactly as in the blocking form.
            Me.InvokeAsync("GetEditTransactions", New Object() {lid, org, grp, sdt, edt, tid, sig, rac, flg, tot}, Me.GetEditTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEditTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEditTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Transactions result, error, cancel flag and userState are all carried to
                ' handlers in GetEditTransactionsCompletedEventArgs.
                RaiseEvent GetEditTransactionsCompleted(Me, New GetEditTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetPoolTotals", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPoolTotals(ByVal dat As String, ByVal tid As String, ByVal rac As String) As poolTotals
            ' Blocks until the reply comes back; dat, tid and rac are all strings here, in that
            ' order, and faults come back as SoapException.
            Dim results() As Object = Me.Invoke("GetPoolTotals", New Object() {dat, tid, rac})
            ' Cast gives the deserialized poolTotals, or Nothing when the response carries no
            ' result element.
            Return CType(results(0),poolTotals)
        End Function
        
    End Class
    
End Namespace
