' Client-side proxy calls for a SOAP web service covering rate settings, sync data, venues,
' groups, terminals, bets, bet status and reports, built on SoapHttpClientProtocol. Each operation
' has a blocking method that packs its arguments into an Object array for Invoke and casts the
' first element of the reply to the declared return type. Most operations also get a Begin/End
' pair over BeginInvoke/EndInvoke, and an event-based Async pair in which XxxAsync stores a
' SendOrPostCallback in a per-operation field and hands it to InvokeAsync. The base class then
' calls OnXxxOperationCompleted, which wraps the outcome in XxxCompletedEventArgs and raises
' XxxCompleted. Invoke, BeginInvoke and InvokeAsync find the operation by its name string, so that
' string, the blocking method's name and its SoapDocumentMethod attribute must stay in step.
' GetResults and GetTransactions have only the blocking form.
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
        ''' Completion callback for SetSEPotsRateAsync. It starts as Nothing, is created on the
        ''' first async call, and is then reused by every later call on this instance, so no new
        ''' delegate is built per call. The other callback fields below follow the same rule, one
        ''' for each operation that has an Async overload.
        ''' </summary>
        Private SetSEPotsRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Nothing here ever resets this to Nothing, so once set it lasts for the life of the
        ''' Service1 instance.
        ''' </summary>
        Private SetOrgRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetTaxRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSyncFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteVenueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NewTerminalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every PlaceBetAsync call on this instance shares this one callback. Data needed to match
        ''' a completion to its call has to travel in userState.
        ''' </summary>
        Private PlaceBetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field name is built from the operation name lstBetStatus as written, lowercase start
        ''' included.
        ''' </summary>
        Private lstBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetSEPotsRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSEPotsRate(ByVal org As String, ByVal exu As Double) As String
            ' Invoke writes org and exu as child elements of a wrapped SetSEPotsRate request, in
            ' the order of this method's parameters. It blocks until the reply arrives and returns
            ' the response values as an array. A SOAP fault surfaces as an exception, not as a
            ' result string.
            Dim results() As Object = Me.Invoke("SetSEPotsRate", New Object() {org, exu})
            ' Element 0 holds the operation's return value. With Option Strict Off this CType is a
            ' runtime conversion, and a reply without a return element yields Nothing instead of
            ' an error.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetSEPotsRate(ByVal org As String, ByVal exu As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same two-value request without blocking. The returned IAsyncResult must
            ' later be handed to EndSetSEPotsRate, and callback, if not Nothing, runs once the
            ' reply is in.
            Return Me.BeginInvoke("SetSEPotsRate", New Object() {org, exu}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetSEPotsRate(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any failure from the
            ' request. Errors from BeginSetSEPotsRate therefore show up here, not at the Begin
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetSEPotsRateAsync(ByVal org As String, ByVal exu As Double)
            ' Forwards with userState Nothing. Handlers of overlapping SetSEPotsRate completions
            ' then cannot tell them apart by UserState.
            Me.SetSEPotsRateAsync(org, exu, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetSEPotsRateAsync(ByVal org As String, ByVal exu As Double, ByVal userState As Object)
            ' The check and the assignment are not locked. Two threads racing here would each
            ' build a delegate to the same method, and either stored value behaves the same.
            If (Me.SetSEPotsRateOperationCompleted Is Nothing) Then
                Me.SetSEPotsRateOperationCompleted = AddressOf Me.OnSetSEPotsRateOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context and later posts the stored
            ' callback through it. The completed event is therefore raised on that context, for
            ' example a UI thread, rather than on a network thread.
            Me.InvokeAsync("SetSEPotsRate", New Object() {org, exu}, Me.SetSEPotsRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call ends, whether it succeeded, failed or was cancelled. arg
        ''' carries the outcome from the base class.
        ''' </summary>
        Private Sub OnSetSEPotsRateOperationCompleted(ByVal arg As Object)
            ' In VB, SetSEPotsRateCompletedEvent is the hidden delegate behind the
            ' SetSEPotsRateCompleted event and is Nothing while no handler is attached. The event
            ' args are built only when someone is listening.
            If (Not (Me.SetSEPotsRateCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs for InvokeAsync completions. Any
                ' other object here would make this cast throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, and
                ' nothing here checks Error or Cancelled. The handler sees them exactly as they
                ' came.
                RaiseEvent SetSEPotsRateCompleted(Me, New SetSEPotsRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetOrgRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrgRate(ByVal org As String, ByVal exy As Double) As String
            ' Same request shape as SetSEPotsRate, except that the Double goes in an element named
            ' exy. The name string "SetOrgRate" selects the attribute on this method, not the one
            ' on SetSEPotsRate.
            Dim results() As Object = Me.Invoke("SetOrgRate", New Object() {org, exy})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetOrgRate(ByVal org As String, ByVal exy As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same two-element array as SetOrgRate. Even when a callback is given,
            ' EndSetOrgRate must still be called to get the string or to see an error.
            Return Me.BeginInvoke("SetOrgRate", New Object() {org, exy}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetOrgRate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results(0) is the only value read; a reply with no return element gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetOrgRateAsync(ByVal org As String, ByVal exy As Double)
            ' Forwards with userState Nothing, so completions carry no caller data.
            Me.SetOrgRateAsync(org, exy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetOrgRateAsync(ByVal org As String, ByVal exy As Double, ByVal userState As Object)
            If (Me.SetOrgRateOperationCompleted Is Nothing) Then
                Me.SetOrgRateOperationCompleted = AddressOf Me.OnSetOrgRateOperationCompleted
            End If
            ' Uses the cached SetOrgRate callback; a callback meant for another operation here
            ' would raise the wrong event.
            Me.InvokeAsync("SetOrgRate", New Object() {org, exy}, Me.SetOrgRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetOrgRateOperationCompleted(ByVal arg As Object)
            ' Skips building args when no SetOrgRateCompleted handler is attached.
            If (Not (Me.SetOrgRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOrgRateCompleted(Me, New SetOrgRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetTaxRate", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTaxRate(ByVal org As String, ByVal grp As String, ByVal exx As Double) As String
            ' For example, SetTaxRate("A", "B", 0.5) builds {"A", "B", 0.5}. Invoke maps element i
            ' to parameter i of this method, so the array order must match the declaration.
            ' Swapping org and grp would still compile, because both are String.
            Dim results() As Object = Me.Invoke("SetTaxRate", New Object() {org, grp, exx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetTaxRate(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three values are packed in the same order as SetTaxRate. callback and asyncState
            ' stay out of the array, because they are for BeginInvoke, not for the service.
            Return Me.BeginInvoke("SetTaxRate", New Object() {org, grp, exx}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetTaxRate(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any fault from the tax-rate request, so callers of EndSetTaxRate must
            ' expect exceptions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetTaxRateAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double)
            Me.SetTaxRateAsync(org, grp, exx, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTaxRateAsync(ByVal org As String, ByVal grp As String, ByVal exx As Double, ByVal userState As Object)
            If (Me.SetTaxRateOperationCompleted Is Nothing) Then
                Me.SetTaxRateOperationCompleted = AddressOf Me.OnSetTaxRateOperationCompleted
            End If
            ' The argument array is built per call, and only the callback delegate is shared
            ' between calls.
            Me.InvokeAsync("SetTaxRate", New Object() {org, grp, exx}, Me.SetTaxRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTaxRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetTaxRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome of SetTaxRate is raised as SetTaxRateCompleted, keeping each
                ' operation's results on its own event.
                RaiseEvent SetTaxRateCompleted(Me, New SetTaxRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/SetSyncFile", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSyncFile(ByVal lid As Long, ByVal dat As String) As String
            ' lid is a Long boxed into the array, and dat is sent as text. Invoke handles the XML
            ' serialization of both, and nothing here checks or changes dat.
            Dim results() As Object = Me.Invoke("SetSyncFile", New Object() {lid, dat})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginSetSyncFile(ByVal lid As Long, ByVal dat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-value array as SetSyncFile; asyncState comes back on the IAsyncResult for
            ' the callback to read.
            Return Me.BeginInvoke("SetSyncFile", New Object() {lid, dat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSetSyncFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetSyncFileAsync(ByVal lid As Long, ByVal dat As String)
            ' Forwards with userState Nothing to the overload that takes a user state.
            Me.SetSyncFileAsync(lid, dat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetSyncFileAsync(ByVal lid As Long, ByVal dat As String, ByVal userState As Object)
            If (Me.SetSyncFileOperationCompleted Is Nothing) Then
                Me.SetSyncFileOperationCompleted = AddressOf Me.OnSetSyncFileOperationCompleted
            End If
            ' The request goes out under the operation name "SetSyncFile"; the result arrives
            ' through OnSetSyncFileOperationCompleted.
            Me.InvokeAsync("SetSyncFile", New Object() {lid, dat}, Me.SetSyncFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSyncFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSyncFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SetSyncFileCompleted with the outcome of the SetSyncFile call copied
                ' through.
                RaiseEvent SetSyncFileCompleted(Me, New SetSyncFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/DeleteVenue", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteVenue(ByVal lid As Long) As String
            ' Only one value, lid, is sent. The returned string is whatever the service replies
            ' and is not interpreted here.
            Dim results() As Object = Me.Invoke("DeleteVenue", New Object() {lid})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginDeleteVenue(ByVal lid As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A single-element array still goes through BeginInvoke; an empty array would not
            ' match DeleteVenue's one parameter.
            Return Me.BeginInvoke("DeleteVenue", New Object() {lid}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeleteVenue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteVenueAsync(ByVal lid As Long)
            ' Forwards with userState Nothing.
            Me.DeleteVenueAsync(lid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteVenueAsync(ByVal lid As Long, ByVal userState As Object)
            If (Me.DeleteVenueOperationCompleted Is Nothing) Then
                Me.DeleteVenueOperationCompleted = AddressOf Me.OnDeleteVenueOperationCompleted
            End If
            ' Starts the delete request; the outcome is delivered only through the
            ' DeleteVenueCompleted event.
            Me.InvokeAsync("DeleteVenue", New Object() {lid}, Me.DeleteVenueOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteVenueOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteVenueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DeleteVenueCompleted with the outcome of the DeleteVenue call copied
                ' through.
                RaiseEvent DeleteVenueCompleted(Me, New DeleteVenueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/DeleteGroup", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteGroup(ByVal org As String, ByVal grp As String) As String
            ' org and grp are both String, so passing them swapped compiles and is sent as given.
            ' The service receives them under the org and grp element names in this order.
            Dim results() As Object = Me.Invoke("DeleteGroup", New Object() {org, grp})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginDeleteGroup(ByVal org As String, ByVal grp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same {org, grp} order as DeleteGroup.
            Return Me.BeginInvoke("DeleteGroup", New Object() {org, grp}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDeleteGroup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteGroupAsync(ByVal org As String, ByVal grp As String)
            Me.DeleteGroupAsync(org, grp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteGroupAsync(ByVal org As String, ByVal grp As String, ByVal userState As Object)
            If (Me.DeleteGroupOperationCompleted Is Nothing) Then
                Me.DeleteGroupOperationCompleted = AddressOf Me.OnDeleteGroupOperationCompleted
            End If
            ' Sends the DeleteGroup request with the shared callback; per-call data must travel in
            ' userState.
            Me.InvokeAsync("DeleteGroup", New Object() {org, grp}, Me.DeleteGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DeleteGroupCompleted with the outcome of the DeleteGroup call copied
                ' through.
                RaiseEvent DeleteGroupCompleted(Me, New DeleteGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/NewTerminal", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NewTerminal(ByVal vn As Venue) As Venue
            ' vn is serialized into the request, and the reply is deserialized into a new Venue
            ' object. Changes made by the service appear only on the returned object, never on vn
            ' itself.
            Dim results() As Object = Me.Invoke("NewTerminal", New Object() {vn})
            ' Nothing if the reply carried no Venue element.
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        Public Function BeginNewTerminal(ByVal vn As Venue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same Venue is serialized here; the matching EndNewTerminal returns the new Venue
            ' built from the reply.
            Return Me.BeginInvoke("NewTerminal", New Object() {vn}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndNewTerminal(ByVal asyncResult As System.IAsyncResult) As Venue
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Like NewTerminal, this returns a Venue deserialized from the reply, not the instance
            ' that was passed to BeginNewTerminal.
            Return CType(results(0),Venue)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NewTerminalAsync(ByVal vn As Venue)
            Me.NewTerminalAsync(vn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NewTerminalAsync(ByVal vn As Venue, ByVal userState As Object)
            If (Me.NewTerminalOperationCompleted Is Nothing) Then
                Me.NewTerminalOperationCompleted = AddressOf Me.OnNewTerminalOperationCompleted
            End If
            ' Sends the NewTerminal request; the completion arrives as NewTerminalCompleted.
            Me.InvokeAsync("NewTerminal", New Object() {vn}, Me.NewTerminalOperationCompleted, userState)
        End Sub
        
        Private Sub OnNewTerminalOperationCompleted(ByVal arg As Object)
            If (Not (Me.NewTerminalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises NewTerminalCompleted with the outcome of the NewTerminal call copied
                ' through.
                RaiseEvent NewTerminalCompleted(Me, New NewTerminalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/AddGroup", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddGroup(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double) As String
            ' Six values are sent in declared order. For example, exx = 0.1 and sxx = 0.2 become
            ' the fifth and sixth elements. Swapping them still compiles, since both are Double,
            ' but the service would receive them in each other's elements.
            Dim results() As Object = Me.Invoke("AddGroup", New Object() {cmy, org, grp, pwd, exx, sxx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAddGroup(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the six values in the same order as AddGroup. callback and
            ' asyncState are not part of the request body.
            Return Me.BeginInvoke("AddGroup", New Object() {cmy, org, grp, pwd, exx, sxx}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddGroup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddGroupAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double)
            ' Forwards all six values with userState Nothing.
            Me.AddGroupAsync(cmy, org, grp, pwd, exx, sxx, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddGroupAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal pwd As String, ByVal exx As Double, ByVal sxx As Double, ByVal userState As Object)
            If (Me.AddGroupOperationCompleted Is Nothing) Then
                Me.AddGroupOperationCompleted = AddressOf Me.OnAddGroupOperationCompleted
            End If
            ' Builds the same six-element array for InvokeAsync; only the completion path differs
            ' from AddGroup.
            Me.InvokeAsync("AddGroup", New Object() {cmy, org, grp, pwd, exx, sxx}, Me.AddGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises AddGroupCompleted with the outcome of the AddGroup call copied through.
                RaiseEvent AddGroupCompleted(Me, New AddGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/PlaceBet", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaceBet(ByVal idx As Long, ByVal tlr As Integer, ByVal lid As Long, ByVal exr As String, ByVal bet As String, ByVal val As Boolean) As ticket
            ' idx and lid are both Long and tlr is Integer, so a swap of idx and lid compiles
            ' unnoticed. val is a Boolean sent as its own element. All six values go out in
            ' declared order.
            Dim results() As Object = Me.Invoke("PlaceBet", New Object() {idx, tlr, lid, exr, bet, val})
            ' The reply is deserialized into a ticket, or into Nothing when the reply has no
            ' return element, so callers should test it before use.
            Return CType(results(0),ticket)
        End Function
        
        '''<remarks/>
        Public Function BeginPlaceBet(ByVal idx As Long, ByVal tlr As Integer, ByVal lid As Long, ByVal exr As String, ByVal bet As String, ByVal val As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same six-element order as PlaceBet.
            Return Me.BeginInvoke("PlaceBet", New Object() {idx, tlr, lid, exr, bet, val}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPlaceBet(ByVal asyncResult As System.IAsyncResult) As ticket
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any failure of the bet request is rethrown here, before the cast is reached.
            Return CType(results(0),ticket)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaceBetAsync(ByVal idx As Long, ByVal tlr As Integer, ByVal lid As Long, ByVal exr As String, ByVal bet As String, ByVal val As Boolean)
            ' Forwards with userState Nothing. Handlers of overlapping PlaceBet completions then
            ' cannot tell which call each one belongs to.
            Me.PlaceBetAsync(idx, tlr, lid, exr, bet, val, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaceBetAsync(ByVal idx As Long, ByVal tlr As Integer, ByVal lid As Long, ByVal exr As String, ByVal bet As String, ByVal val As Boolean, ByVal userState As Object)
            If (Me.PlaceBetOperationCompleted Is Nothing) Then
                Me.PlaceBetOperationCompleted = AddressOf Me.OnPlaceBetOperationCompleted
            End If
            ' Sends the PlaceBet request with the shared callback; per-call data must travel in
            ' userState.
            Me.InvokeAsync("PlaceBet", New Object() {idx, tlr, lid, exr, bet, val}, Me.PlaceBetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceBetOperationCompleted(ByVal arg As Object)
            If (Not (Me.PlaceBetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises PlaceBetCompleted with the outcome of the PlaceBet call copied through.
                RaiseEvent PlaceBetCompleted(Me, New PlaceBetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/lstBetStatus", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function lstBetStatus(ByVal tic As String) As String
            ' The name string must match this method's name exactly as written, and the Begin, End
            ' and Async names simply add a prefix or suffix to it.
            Dim results() As Object = Me.Invoke("lstBetStatus", New Object() {tic})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginlstBetStatus(ByVal tic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same single-value request as lstBetStatus.
            Return Me.BeginInvoke("lstBetStatus", New Object() {tic}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndlstBetStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub lstBetStatusAsync(ByVal tic As String)
            ' Forwards with userState Nothing.
            Me.lstBetStatusAsync(tic, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub lstBetStatusAsync(ByVal tic As String, ByVal userState As Object)
            If (Me.lstBetStatusOperationCompleted Is Nothing) Then
                Me.lstBetStatusOperationCompleted = AddressOf Me.OnlstBetStatusOperationCompleted
            End If
            Me.InvokeAsync("lstBetStatus", New Object() {tic}, Me.lstBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnlstBetStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.lstBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises lstBetStatusCompleted with the outcome of the lstBetStatus call copied
                ' through.
                RaiseEvent lstBetStatusCompleted(Me, New lstBetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetBetStatus", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBetStatus(ByVal ldx As Long, ByVal cdt As String, ByVal tic As String, ByVal iCancel As Boolean) As Trans
            ' Sends four values in order: ldx as Long, cdt and tic as text, and iCancel as a
            ' Boolean element. The reply is cast to Trans.
            Dim results() As Object = Me.Invoke("GetBetStatus", New Object() {ldx, cdt, tic, iCancel})
            ' Nothing when the reply holds no Trans element.
            Return CType(results(0),Trans)
        End Function
        
        '''<remarks/>
        Public Function BeginGetBetStatus(ByVal ldx As Long, ByVal cdt As String, ByVal tic As String, ByVal iCancel As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order of the four values matches GetBetStatus.
            Return Me.BeginInvoke("GetBetStatus", New Object() {ldx, cdt, tic, iCancel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetBetStatus(ByVal asyncResult As System.IAsyncResult) As Trans
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Trans)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBetStatusAsync(ByVal ldx As Long, ByVal cdt As String, ByVal tic As String, ByVal iCancel As Boolean)
            ' Forwards all four values with userState Nothing.
            Me.GetBetStatusAsync(ldx, cdt, tic, iCancel, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBetStatusAsync(ByVal ldx As Long, ByVal cdt As String, ByVal tic As String, ByVal iCancel As Boolean, ByVal userState As Object)
            If (Me.GetBetStatusOperationCompleted Is Nothing) Then
                Me.GetBetStatusOperationCompleted = AddressOf Me.OnGetBetStatusOperationCompleted
            End If
            ' Sends the GetBetStatus request with the shared callback.
            Me.InvokeAsync("GetBetStatus", New Object() {ldx, cdt, tic, iCancel}, Me.GetBetStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBetStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetBetStatusCompleted with the outcome of the GetBetStatus call copied
                ' through.
                RaiseEvent GetBetStatusCompleted(Me, New GetBetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetCashReport", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCashReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String) As Transactions
            ' sdt and edt are plain strings passed as given, with no parsing or range check here,
            ' so their format is up to the caller and the service. The reply is cast to
            ' Transactions.
            Dim results() As Object = Me.Invoke("GetCashReport", New Object() {org, grp, lid, sdt, edt})
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCashReport(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five-value order as GetCashReport.
            Return Me.BeginInvoke("GetCashReport", New Object() {org, grp, lid, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCashReport(ByVal asyncResult As System.IAsyncResult) As Transactions
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Any fault from the report request is rethrown by EndInvoke before this cast runs.
            Return CType(results(0),Transactions)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCashReportAsync(ByVal org As String, ByVal grp As String, ByVal lid As Long, ByVal sdt As String, ByVal edt As String)
            ' Forwards with userState Nothing to the overload that takes a user state.
            Me.GetCashReportAsync(org, grp, lid, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetResults", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResults(ByVal trk As String, ByVal dat As String, ByVal rcs As Integer, ByVal rce As Integer) As RaceResults
            ' rcs and rce are sent as given, with no check that one is less than or equal to the
            ' other. The reply is cast to RaceResults, or to Nothing when it is empty.
            Dim results() As Object = Me.Invoke("GetResults", New Object() {trk, dat, rcs, rce})
            Return CType(results(0),RaceResults)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.amtote.com/GetTransactions", RequestNamespace:="http://gws.amtote.com/", ResponseNamespace:="http://gws.amtote.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactions(ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Transactions
            ' Takes the same five values as GetCashReport, but with lid first. The array follows
            ' this method's own order, so reusing GetCashReport's argument order here would send
            ' values under the wrong elements.
            Dim results() As Object = Me.Invoke("GetTransactions", New Object() {lid, org, grp, sdt, edt})
            ' As in the other calls, only the first response value is read.
            Return CType(results(0),Transactions)
        End Function
        
    End Class
    
End Namespace
