' Calls a SOAP web service whose operations each take report parameters and return one string,
' through the SoapHttpClientProtocol base class. Each operation comes in up to three forms: a
' blocking method that calls Invoke and returns element 0 of the reply, a Begin/End pair built on
' the IAsyncResult pattern, and Async overloads whose completion reaches a private handler that
' raises the matching Completed event. Every form names the operation by string and passes its
' arguments as an object array in parameter order. The base class uses that name to find the
' attributed blocking method and serializes the array by position. Besides the event handler
' lists, the instance keeps only the lazily created SendOrPostCallback fields.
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
        ''' Set on the first makeBetViewPDFAsync call and reused after that, so one delegate sends
        ''' every completion of that operation to OnmakeBetViewPDFOperationCompleted.
        ''' </summary>
        Private makeBetViewPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created lazily by makeCashSummaryPDFAsync and kept for later calls.
        ''' </summary>
        Private makeCashSummaryPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created lazily by makeCashReportPDFAsync and kept for later calls.
        ''' </summary>
        Private makeCashReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created lazily by makeTracksReportPDFAsync and kept for later calls.
        ''' </summary>
        Private makeTracksReportPDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised only from OnmakeBetViewPDFOperationCompleted, so it fires for calls started with
        ''' makeBetViewPDFAsync and never for the blocking or Begin/End forms.
        ''' </summary>
        Public Event makeBetViewPDFCompleted As makeBetViewPDFCompletedEventHandler
        
        ''' <summary>
        ''' Fires only for calls started with makeCashSummaryPDFAsync.
        ''' </summary>
        Public Event makeCashSummaryPDFCompleted As makeCashSummaryPDFCompletedEventHandler
        
        ''' <summary>
        ''' Fires only for calls started with makeCashReportPDFAsync.
        ''' </summary>
        Public Event makeCashReportPDFCompleted As makeCashReportPDFCompletedEventHandler
        
        ''' <summary>
        ''' Fires only for calls started with makeTracksReportPDFAsync.
        ''' </summary>
        Public Event makeTracksReportPDFCompleted As makeTracksReportPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event makeUTAccountActivityPDFCompleted As makeUTAccountActivityPDFCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOutsCompleted As GetOutsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIEtimeCompleted As GetIEtimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIEreservesCompleted As GetIEreservesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIEeventCompleted As GetIEeventCompletedEventHandler
        
        '''<remarks/>
        Public Event suspendTerminalsCompleted As suspendTerminalsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPotsTidCompleted As GetPotsTidCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFilePathCompleted As GetFilePathCompletedEventHandler
        
        '''<remarks/>
        Public Event EnLogCompleted As EnLogCompletedEventHandler
        
        '''<remarks/>
        Public Event getTimeCompleted As getTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDBTracksCompleted As GetDBTracksCompletedEventHandler
        
        '''<remarks/>
        Public Event getBannerCompleted As getBannerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEventCompleted As GetEventCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSoccerEventCompleted As GetSoccerEventCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEntriesCompleted As GetEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event getMapFlagCompleted As getMapFlagCompletedEventHandler
        
        '''<remarks/>
        Public Event getPoolsFlagCompleted As getPoolsFlagCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadTrackMapCompleted As LoadTrackMapCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadPoolsListCompleted As LoadPoolsListCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2TcdCompleted As Tid2TcdCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2TrkCompleted As Tid2TrkCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2SigCompleted As Tid2SigCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2SptCompleted As Tid2SptCompletedEventHandler
        
        '''<remarks/>
        Public Event Tid2NatCompleted As Tid2NatCompletedEventHandler
        
        '''<remarks/>
        Public Event Tps2TplCompleted As Tps2TplCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTellerVenuesCompleted As GetTellerVenuesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVenTotalsCompleted As GetVenTotalsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagerhub.example/makeBetViewPDF", RequestNamespace:="http://www.wagerhub.exa"& _ 
            "mple/", ResponseNamespace:="http://www.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeBetViewPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Invoke blocks until the reply arrives. It resolves the string to this attributed
            ' method and serializes the array by position, so the element order must match the
            ' parameter list. A SOAP fault or transport failure is thrown from here.
            Dim results() As Object = Me.Invoke("makeBetViewPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' With wrapped parameters the return value is element 0 of the reply array. If the
            ' reply holds Nothing there, CType returns Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeBetViewPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request as makeBetViewPDF without waiting. The array must keep that
            ' method's order because the name resolves to its attribute. The callback runs when
            ' the request ends, and asyncState is returned inside the IAsyncResult.
            Return Me.BeginInvoke("makeBetViewPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeBetViewPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the request is still running and rethrows any failure it hit.
            ' asyncResult must be the value BeginmakeBetViewPDF returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking form: element 0 is the returned string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeBetViewPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards Nothing as userState, so makeBetViewPDFCompleted handlers get Nothing in
            ' UserState and cannot use it to tell concurrent calls apart.
            Me.makeBetViewPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeBetViewPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' This check makes the instance allocate the delegate once instead of on every call.
            If (Me.makeBetViewPDFOperationCompleted Is Nothing) Then
                Me.makeBetViewPDFOperationCompleted = AddressOf Me.OnmakeBetViewPDFOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion is posted through the synchronization
            ' context current at this call, so in a UI application the event handler runs on the
            ' thread that started the request.
            Me.InvokeAsync("makeBetViewPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeBetViewPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Gets the completion InvokeAsync hands over as Object and turns it into the typed
        ''' makeBetViewPDFCompleted event.
        ''' </summary>
        Private Sub OnmakeBetViewPDFOperationCompleted(ByVal arg As Object)
            ' makeBetViewPDFCompletedEvent is the hidden delegate field Visual Basic creates for
            ' the event. It is Nothing while no handler is attached, and in that case the result
            ' is dropped without building event args.
            If (Not (Me.makeBetViewPDFCompletedEvent) Is Nothing) Then
                ' The cast is needed because SendOrPostCallback carries only Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the full reply array, the same one the blocking form reads element 0
                ' of. Error, Cancelled and UserState are passed straight to the args object.
                RaiseEvent makeBetViewPDFCompleted(Me, New makeBetViewPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagerhub.example/makeCashSummaryPDF", RequestNamespace:="http://www.wagerhub.exa"& _ 
            "mple/", ResponseNamespace:="http://www.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Takes seven arguments, with no sec flag as in makeBetViewPDF. The order still has to
            ' match the parameter list, since serialization is by position.
            Dim results() As Object = Me.Invoke("makeCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            ' Element 0 of the wrapped reply, converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeCashSummaryPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array and order as makeCashSummaryPDF, because the base class resolves the name
            ' to that method's attribute.
            Return Me.BeginInvoke("makeCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeCashSummaryPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the request finishes and rethrows its failure, if any. It needs the
            ' IAsyncResult from BeginmakeCashSummaryPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Passes Nothing as userState, which is what completion handlers then see in
            ' UserState.
            Me.makeCashSummaryPDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeCashSummaryPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Sets up the delegate on first use only. Later calls reuse
            ' makeCashSummaryPDFOperationCompleted.
            If (Me.makeCashSummaryPDFOperationCompleted Is Nothing) Then
                Me.makeCashSummaryPDFOperationCompleted = AddressOf Me.OnmakeCashSummaryPDFOperationCompleted
            End If
            ' Returns without waiting. Completion goes through
            ' OnmakeCashSummaryPDFOperationCompleted on the caller's synchronization context.
            Me.InvokeAsync("makeCashSummaryPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeCashSummaryPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion from InvokeAsync into makeCashSummaryPDFCompleted.
        ''' </summary>
        Private Sub OnmakeCashSummaryPDFOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is attached, so no event args are built.
            If (Not (Me.makeCashSummaryPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole reply array and the Error, Cancelled and UserState values to
                ' the typed args.
                RaiseEvent makeCashSummaryPDFCompleted(Me, New makeCashSummaryPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagerhub.example/makeCashReportPDF", RequestNamespace:="http://www.wagerhub.exa"& _ 
            "mple/", ResponseNamespace:="http://www.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Has the same argument shape as makeBetViewPDF, including sec. Only the operation
            ' name differs, and that name alone picks the remote method and its attribute.
            Dim results() As Object = Me.Invoke("makeCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' Element 0 of the wrapped reply is the returned string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeCashReportPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name resolves to makeCashReportPDF's attribute, so the array must match its
            ' eight parameters in order.
            Return Me.BeginInvoke("makeCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeCashReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion and rethrows any failure. It expects the IAsyncResult from
            ' BeginmakeCashReportPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards Nothing as userState.
            Me.makeCashReportPDFAsync(rpm, sec, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeCashReportPDFAsync(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance. Later calls skip this step.
            If (Me.makeCashReportPDFOperationCompleted Is Nothing) Then
                Me.makeCashReportPDFOperationCompleted = AddressOf Me.OnmakeCashReportPDFOperationCompleted
            End If
            ' Returns at once. The result arrives later through makeCashReportPDFCompleted if a
            ' handler is attached.
            Me.InvokeAsync("makeCashReportPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, Me.makeCashReportPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs as Object and re-raises it as the typed event.
        ''' </summary>
        Private Sub OnmakeCashReportPDFOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing when nobody listens, and then the completion is
            ' ignored.
            If (Not (Me.makeCashReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array and the Error, Cancelled and UserState values go into the typed
                ' args.
                RaiseEvent makeCashReportPDFCompleted(Me, New makeCashReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagerhub.example/makeTracksReportPDF", RequestNamespace:="http://www.wagerhub.exa"& _ 
            "mple/", ResponseNamespace:="http://www.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTracksReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Has the same seven-argument shape as makeCashSummaryPDF, without sec. The array
            ' order follows the parameter list.
            Dim results() As Object = Me.Invoke("makeTracksReportPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt})
            ' Element 0 of the reply, converted to String. Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTracksReportPDF(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must build the array in makeTracksReportPDF's parameter order, since the name
            ' resolves to that method.
            Return Me.BeginInvoke("makeTracksReportPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndmakeTracksReportPDF(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks if the request is still running and rethrows its failure. asyncResult must
            ' come from BeginmakeTracksReportPDF.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub makeTracksReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Uses Nothing as userState, so handlers cannot tell calls apart by that value.
            Me.makeTracksReportPDFAsync(rpm, cmy, lid, org, grp, sdt, edt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub makeTracksReportPDFAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Creates the delegate once and reuses it on later calls.
            If (Me.makeTracksReportPDFOperationCompleted Is Nothing) Then
                Me.makeTracksReportPDFOperationCompleted = AddressOf Me.OnmakeTracksReportPDFOperationCompleted
            End If
            ' Starts the request without waiting. Completion is posted back through the caller's
            ' synchronization context.
            Me.InvokeAsync("makeTracksReportPDF", New Object() {rpm, cmy, lid, org, grp, sdt, edt}, Me.makeTracksReportPDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into the makeTracksReportPDFCompleted event.
        ''' </summary>
        Private Sub OnmakeTracksReportPDFOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached.
            If (Not (Me.makeTracksReportPDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the full reply array and the Error, Cancelled and UserState values into
                ' the typed args.
                RaiseEvent makeTracksReportPDFCompleted(Me, New makeTracksReportPDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.wagerhub.example/makeTransactionsPDF", RequestNamespace:="http://www.wagerhub.exa"& _ 
            "mple/", ResponseNamespace:="http://www.wagerhub.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function makeTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As String
            ' Blocking call with the same eight arguments, in the same order, as makeBetViewPDF.
            ' Only the operation name differs.
            Dim results() As Object = Me.Invoke("makeTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt})
            ' Element 0 of the wrapped reply is the returned string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginmakeTransactionsPDF(ByVal rpm As Integer, ByVal sec As Boolean, ByVal cmy As String, ByVal lid As Long, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts makeTransactionsPDF without waiting. The returned IAsyncResult is what
            ' EndInvoke needs to collect the string result or rethrow the call's failure.
            Return Me.BeginInvoke("makeTransactionsPDF", New Object() {rpm, sec, cmy, lid, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
