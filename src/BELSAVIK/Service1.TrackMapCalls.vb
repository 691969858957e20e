Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELSAVIK
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.webservice.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(grpinfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(transferinfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransfersClass)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veninfo))>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one completion delegate, created on first use by the matching Async
        ''' method.
        ''' </summary>
        Private getPoolsFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTrackMapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadPoolsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2TcdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2TrkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2SigOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2SptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tid2NatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tps2TplOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTellerVenuesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVenTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tells the Url setter whether UseDefaultCredentials was chosen on purpose, by the caller
        ''' or by the constructor for a non-local URL, or only implied by a local URL. While it is
        ''' False, moving Url from a local endpoint to a non-local one turns UseDefaultCredentials
        ''' off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not the base property
            ' directly. The setter reads the old base URL before storing the one from the
            ' application settings.
            Me.Url = Global.LanmeRio.My.MySettings.Default.LanmeRio_BELSAVIK_Service1
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Going through Me.UseDefaultCredentials runs the shadowed setter, which marks the
                ' flag True. The next line must follow it to put the flag back to False, so this
                ' choice counts as implied by the local URL and not as chosen.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL the flag is set True at once. Later Url changes then never
                ' touch UseDefaultCredentials, even if the client is pointed at a local endpoint
                ' and back.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Property Url() As String
            Get
                ' Passes straight through. Only the setter adds behaviour.
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes through MyBase so the flag stays False. Nothing in the setter
                    ' turns default credentials back on if the URL later returns to a local one.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the checks, because the first test must see the
                ' previous value through MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Passes straight through. The flag is only affected by the setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment by a caller, True or False, counts as explicit. From then on the
                ' Url setter leaves UseDefaultCredentials alone for the life of this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' This raises getMapFlagCompleted when an asynchronous getMapFlag call finishes. arg is
        ''' the InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OngetMapFlagOperationCompleted(ByVal arg As Object)
            ' getMapFlagCompletedEvent is the backing field that Visual Basic creates for the
            ' getMapFlagCompleted event. It is Nothing when no handler is attached. In that case
            ' the completed call, and any error it carried, is dropped.
            If (Not (Me.getMapFlagCompletedEvent) Is Nothing) Then
                ' arg is typed Object because the method must fit SendOrPostCallback. Anything
                ' other than InvokeCompletedEventArgs passed here fails the cast with
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as they are, so the event
                ' is raised for a failed call too. Handlers must check Error before using the
                ' result.
                RaiseEvent getMapFlagCompleted(Me, New getMapFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and both namespaces must match what the service declares, or the server
        ''' will not recognise the request. With Literal use and Wrapped style, the request body is
        ''' one element named after the operation, holding one child element per parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/getPoolsFlag", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPoolsFlag() As Boolean
            ' Invoke finds the SOAP metadata for this call by the method name string, so the
            ' string must match the name of this Public function exactly. Renaming one without the
            ' other breaks the call at run time. The empty array (upper bound -1) sends the
            ' operation with no parameters.
            Dim results() As Object = Me.Invoke("getPoolsFlag", New Object(-1) {})
            ' The first element of the results array holds the operation's return value. With
            ' Option Strict Off, this conversion is checked only at run time.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This starts the call without blocking. EndgetPoolsFlag must later be called with the
        ''' returned IAsyncResult to get the value. callback may be Nothing when the caller waits on
        ''' the IAsyncResult instead.
        ''' </summary>
        Public Function BegingetPoolsFlag(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the operation by the same name string as Invoke, so the same
            ' naming rule applies. asyncState is returned unchanged as the AsyncState of the
            ' IAsyncResult, for the callback to tell calls apart.
            Return Me.BeginInvoke("getPoolsFlag", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult should be the value returned by BegingetPoolsFlag. The result is read from
        ''' it the same way as in the blocking call.
        ''' </summary>
        Public Function EndgetPoolsFlag(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke blocks until the call completes. It rethrows any SOAP or transport error
            ' here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Under Option Strict Off, CType turns a Nothing element into False. A reply with no
            ' value therefore reads the same as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so CancelAsync has no state of its own to
        ''' pick out a call started this way.
        ''' </summary>
        Public Overloads Sub getPoolsFlagAsync()
            ' Forwards to the overload below, so every asynchronous start of this operation takes
            ' one path.
            Me.getPoolsFlagAsync(Nothing)
        End Sub
        
        Public Overloads Sub getPoolsFlagAsync(ByVal userState As Object)
            ' The completion delegate is built on first use and then reused for every later call
            ' of this operation on this instance.
            If (Me.getPoolsFlagOperationCompleted Is Nothing) Then
                Me.getPoolsFlagOperationCompleted = AddressOf Me.OngetPoolsFlagOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted through the
            ' synchronization context current at this call, so a call started on a Windows Forms
            ' UI thread completes on that thread. The userState passed here is also the key that
            ' CancelAsync uses to find the call.
            Me.InvokeAsync("getPoolsFlag", New Object(-1) {}, Me.getPoolsFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when getPoolsFlagAsync started the call,
        ''' not on the thread that received the response.
        ''' </summary>
        Private Sub OngetPoolsFlagOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped without notice, and so is any error.
            If (Not (Me.getPoolsFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over as the whole array. Reading the Boolean from it is left
                ' to the event args type, so a handler that reads the result of a failed call gets
                ' no value from the service.
                RaiseEvent getPoolsFlagCompleted(Me, New getPoolsFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadTrackMap has the same five-part shape as getPoolsFlag: a blocking call, a Begin/End
        ''' pair, two Async overloads and a completion handler. The action URI, this function's name
        ''' and the Invoke string must all be changed together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/LoadTrackMap", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTrackMap() As Boolean
            Dim results() As Object = Me.Invoke("LoadTrackMap", New Object(-1) {})
            ' The reply is read as Boolean with the same run-time conversion as getPoolsFlag. A
            ' Nothing element becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No parameters to send, so only the callback and the state object reach BeginInvoke.
        ''' </summary>
        Public Function BeginLoadTrackMap(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoadTrackMap", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginLoadTrackMap finishes, and rethrows its error
        ''' here.
        ''' </summary>
        Public Function EndLoadTrackMap(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LoadTrackMapAsync()
            Me.LoadTrackMapAsync(Nothing)
        End Sub
        
        Public Overloads Sub LoadTrackMapAsync(ByVal userState As Object)
            If (Me.LoadTrackMapOperationCompleted Is Nothing) Then
                Me.LoadTrackMapOperationCompleted = AddressOf Me.OnLoadTrackMapOperationCompleted
            End If
            ' The delegate from the field is reused, so repeated calls do not allocate a new
            ' callback. userState travels through to the completion handler unchanged.
            Me.InvokeAsync("LoadTrackMap", New Object(-1) {}, Me.LoadTrackMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadTrackMapOperationCompleted(ByVal arg As Object)
            ' With no LoadTrackMapCompleted handler attached, the result and any error are
            ' dropped.
            If (Not (Me.LoadTrackMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadTrackMapCompleted(Me, New LoadTrackMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LoadPoolsList is another operation with no parameters that returns Boolean. Its shape is
        ''' the same as LoadTrackMap, with only the operation name changed in the attribute and in
        ''' every name string below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/LoadPoolsList", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadPoolsList() As Boolean
            Dim results() As Object = Me.Invoke("LoadPoolsList", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginLoadPoolsList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same empty parameter array as the blocking call. The two must stay in step if the
            ' operation ever gains parameters.
            Return Me.BeginInvoke("LoadPoolsList", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndLoadPoolsList(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LoadPoolsListAsync()
            Me.LoadPoolsListAsync(Nothing)
        End Sub
        
        Public Overloads Sub LoadPoolsListAsync(ByVal userState As Object)
            If (Me.LoadPoolsListOperationCompleted Is Nothing) Then
                Me.LoadPoolsListOperationCompleted = AddressOf Me.OnLoadPoolsListOperationCompleted
            End If
            ' Completion goes through OnLoadPoolsListOperationCompleted on the captured context.
            Me.InvokeAsync("LoadPoolsList", New Object(-1) {}, Me.LoadPoolsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadPoolsListOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler is attached, with Error and Cancelled passed on for the
            ' handler to check.
            If (Not (Me.LoadPoolsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadPoolsListCompleted(Me, New LoadPoolsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tid2Tcd takes one string and returns one string. With the Wrapped style the request
        ''' element holds a single child named tid, and the response's return value comes back as
        ''' results(0).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/Tid2Tcd", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Tcd(ByVal tid As String) As String
            ' tid is not checked on this side, so a Nothing or malformed value goes to the service
            ' as given.
            Dim results() As Object = Me.Invoke("Tid2Tcd", New Object() {tid})
            ' A reply with no value leaves results(0) as Nothing, and CType returns Nothing, not
            ' an empty string. Callers must test for Nothing before using string members on the
            ' result.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginTid2Tcd(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The one-element array must hold the same argument in the same position as in
            ' Tid2Tcd.
            Return Me.BeginInvoke("Tid2Tcd", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndTid2Tcd(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows here any failure of the call started by BeginTid2Tcd. Until then it is held
            ' in the IAsyncResult.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tid2TcdAsync(ByVal tid As String)
            ' Sends Nothing as userState, so a call started this way cannot be told apart from
            ' other calls by state in the completion handler.
            Me.Tid2TcdAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub Tid2TcdAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2TcdOperationCompleted Is Nothing) Then
                Me.Tid2TcdOperationCompleted = AddressOf Me.OnTid2TcdOperationCompleted
            End If
            ' tid is copied into a new array for each call, so later changes to the caller's
            ' variable cannot affect a request already started.
            Me.InvokeAsync("Tid2Tcd", New Object() {tid}, Me.Tid2TcdOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2TcdOperationCompleted(ByVal arg As Object)
            ' Tid2TcdCompletedEvent is the event's backing field. Nothing means no handler, and
            ' the reply is discarded.
            If (Not (Me.Tid2TcdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2TcdCompleted(Me, New Tid2TcdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tid2Trk has the same shape as Tid2Tcd; only the operation name differs. The attribute's
        ''' action URI, the function name and the three Invoke strings must all agree, or the
        ''' request goes to the wrong operation or fails at run time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/Tid2Trk", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Trk(ByVal tid As String) As String
            Dim results() As Object = Me.Invoke("Tid2Trk", New Object() {tid})
            ' Nothing is returned as Nothing, as in Tid2Tcd.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginTid2Trk(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Trk", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndTid2Trk(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tid2TrkAsync(ByVal tid As String)
            Me.Tid2TrkAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub Tid2TrkAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2TrkOperationCompleted Is Nothing) Then
                Me.Tid2TrkOperationCompleted = AddressOf Me.OnTid2TrkOperationCompleted
            End If
            ' Shares nothing with Tid2TcdAsync but the base class. Each operation keeps its own
            ' completion delegate field.
            Me.InvokeAsync("Tid2Trk", New Object() {tid}, Me.Tid2TrkOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2TrkOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2TrkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2TrkCompleted(Me, New Tid2TrkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tid2Sig follows the same one-string-in, one-string-out pattern as Tid2Tcd, with its own
        ''' action URI and name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/Tid2Sig", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Sig(ByVal tid As String) As String
            Dim results() As Object = Me.Invoke("Tid2Sig", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginTid2Sig(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Sig", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndTid2Sig(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tid2SigAsync(ByVal tid As String)
            Me.Tid2SigAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub Tid2SigAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2SigOperationCompleted Is Nothing) Then
                Me.Tid2SigOperationCompleted = AddressOf Me.OnTid2SigOperationCompleted
            End If
            ' Completion is routed to OnTid2SigOperationCompleted, which raises Tid2SigCompleted
            ' only when a handler is attached.
            Me.InvokeAsync("Tid2Sig", New Object() {tid}, Me.Tid2SigOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2SigOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2SigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2SigCompleted(Me, New Tid2SigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tid2Spt is another single-tid lookup with the same wrapped request shape and a string
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/Tid2Spt", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Spt(ByVal tid As String) As String
            Dim results() As Object = Me.Invoke("Tid2Spt", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginTid2Spt(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Spt", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndTid2Spt(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tid2SptAsync(ByVal tid As String)
            Me.Tid2SptAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub Tid2SptAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2SptOperationCompleted Is Nothing) Then
                Me.Tid2SptOperationCompleted = AddressOf Me.OnTid2SptOperationCompleted
            End If
            ' userState is also the key that CancelAsync uses for this call.
            Me.InvokeAsync("Tid2Spt", New Object() {tid}, Me.Tid2SptOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2SptOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2SptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2SptCompleted(Me, New Tid2SptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tid2Nat repeats the single-tid pattern. Only the operation name in the URI and in the
        ''' name strings sets it apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/Tid2Nat", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tid2Nat(ByVal tid As String) As String
            Dim results() As Object = Me.Invoke("Tid2Nat", New Object() {tid})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginTid2Nat(ByVal tid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tid2Nat", New Object() {tid}, callback, asyncState)
        End Function
        
        Public Function EndTid2Nat(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tid2NatAsync(ByVal tid As String)
            Me.Tid2NatAsync(tid, Nothing)
        End Sub
        
        Public Overloads Sub Tid2NatAsync(ByVal tid As String, ByVal userState As Object)
            If (Me.Tid2NatOperationCompleted Is Nothing) Then
                Me.Tid2NatOperationCompleted = AddressOf Me.OnTid2NatOperationCompleted
            End If
            ' The per-operation delegate keeps Tid2Nat completions from being delivered to another
            ' operation's event.
            Me.InvokeAsync("Tid2Nat", New Object() {tid}, Me.Tid2NatOperationCompleted, userState)
        End Sub
        
        Private Sub OnTid2NatOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tid2NatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tid2NatCompleted(Me, New Tid2NatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tps2Tpl sends one string named tps, so the request's child element is named tps, not
        ''' tid. The service matches children by name under Literal use.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/Tps2Tpl", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tps2Tpl(ByVal tps As String) As String
            ' The argument is tps, not tid. Otherwise the call has the same shape as the Tid2
            ' operations above.
            Dim results() As Object = Me.Invoke("Tps2Tpl", New Object() {tps})
            ' As with the Tid2 operations, a reply with no value yields Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginTps2Tpl(ByVal tps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Tps2Tpl", New Object() {tps}, callback, asyncState)
        End Function
        
        Public Function EndTps2Tpl(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tps2TplAsync(ByVal tps As String)
            Me.Tps2TplAsync(tps, Nothing)
        End Sub
        
        Public Overloads Sub Tps2TplAsync(ByVal tps As String, ByVal userState As Object)
            If (Me.Tps2TplOperationCompleted Is Nothing) Then
                Me.Tps2TplOperationCompleted = AddressOf Me.OnTps2TplOperationCompleted
            End If
            ' The array passed here must match the one in Tps2Tpl and BeginTps2Tpl. All three
            ' build it separately.
            Me.InvokeAsync("Tps2Tpl", New Object() {tps}, Me.Tps2TplOperationCompleted, userState)
        End Sub
        
        Private Sub OnTps2TplOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tps2TplCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tps2TplCompleted(Me, New Tps2TplCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response body is deserialized into TellerVenuesClass. sdt and edt are sent as plain
        ''' strings, so their format is whatever the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/GetTellerVenues", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTellerVenues(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String) As TellerVenuesClass
            ' Values are sent by position, so this array must list the arguments in the same order
            ' as the function's parameters. Here ven sits between grp and sdt, unlike in
            ' GetVenTotals.
            Dim results() As Object = Me.Invoke("GetTellerVenues", New Object() {rpm, cmy, org, grp, ven, sdt, edt})
            ' results(0) is already a TellerVenuesClass built by XML deserialization from the
            ' response body. The CType only changes the static type, and it throws
            ' InvalidCastException if a different type arrives.
            Return CType(results(0),TellerVenuesClass)
        End Function
        
        Public Function BeginGetTellerVenues(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form rebuilds the argument array in the same order as the blocking call.
            ' Any change of order or of parameters must be made here, in the Async overload and in
            ' the blocking call, all alike.
            Return Me.BeginInvoke("GetTellerVenues", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTellerVenues(ByVal asyncResult As System.IAsyncResult) As TellerVenuesClass
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Blocks until the call finishes and then hands back the deserialized
            ' TellerVenuesClass object, or rethrows the call's error.
            Return CType(results(0),TellerVenuesClass)
        End Function
        
        Public Overloads Sub GetTellerVenuesAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards all seven values in order and adds Nothing for userState.
            Me.GetTellerVenuesAsync(rpm, cmy, org, grp, ven, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTellerVenuesAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal ven As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetTellerVenuesOperationCompleted Is Nothing) Then
                Me.GetTellerVenuesOperationCompleted = AddressOf Me.OnGetTellerVenuesOperationCompleted
            End If
            ' rpm is boxed into the Object array with the strings. The serializer writes each
            ' value as the child element whose name matches the parameter in that position.
            Me.InvokeAsync("GetTellerVenues", New Object() {rpm, cmy, org, grp, ven, sdt, edt}, Me.GetTellerVenuesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTellerVenuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTellerVenuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole. Reading the TellerVenuesClass value is left to
                ' GetTellerVenuesCompletedEventArgs.
                RaiseEvent GetTellerVenuesCompleted(Me, New GetTellerVenuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response body is deserialized into VenTotals. rpm, cmy, org and grp carry the same
        ''' meaning and position as in GetTellerVenues.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.webservice.example/GetVenTotals", RequestNamespace:="http://www.webservice.example/", ResponseNamespace:="http://www.webservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVenTotals(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As VenTotals
            ' This follows the same positional rule as GetTellerVenues but has no ven, so sdt
            ' follows grp directly. Copying an argument array from one call to the other shifts
            ' every later argument by one place.
            Dim results() As Object = Me.Invoke("GetVenTotals", New Object() {rpm, cmy, org, grp, sdt, edt})
            ' The deserialized VenTotals object is returned after a run-time type check. Nothing
            ' comes back when the response carries no element.
            Return CType(results(0),VenTotals)
        End Function
        
        Public Function BeginGetVenTotals(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the six-value order of the blocking call, with no ven. It must stay in step
            ' with GetVenTotals and GetVenTotalsAsync.
            Return Me.BeginInvoke("GetVenTotals", New Object() {rpm, cmy, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetVenTotals(ByVal asyncResult As System.IAsyncResult) As VenTotals
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),VenTotals)
        End Function
        
        Public Overloads Sub GetVenTotalsAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            ' Forwards the six values unchanged and adds Nothing as userState.
            Me.GetVenTotalsAsync(rpm, cmy, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetVenTotalsAsync(ByVal rpm As Integer, ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            If (Me.GetVenTotalsOperationCompleted Is Nothing) Then
                Me.GetVenTotalsOperationCompleted = AddressOf Me.OnGetVenTotalsOperationCompleted
            End If
            ' The same six-element order again. This is the third place where the layout of the
            ' argument array must match.
            Me.InvokeAsync("GetVenTotals", New Object() {rpm, cmy, org, grp, sdt, edt}, Me.GetVenTotalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVenTotalsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a GetVenTotalsCompleted handler, so a failed call would go
            ' unnoticed.
            If (Not (Me.GetVenTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVenTotalsCompleted(Me, New GetVenTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base CancelAsync is Protected. This Public Shadows member exposes it and forwards to
        ''' it unchanged. It cancels the pending asynchronous call that was started with the same
        ''' userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Example: start with GetVenTotalsAsync(..., token), where token is an object unique
            ' to that call, and cancel with CancelAsync(token). Only a call started with that same
            ' object is targeted.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a service on this machine. The host must be "localhost",
        ''' compared without regard to case, and the port must be 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before Uri parsing, so it never throws.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A non-empty string that is not an absolute URI throws UriFormatException here
            ' instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' When the URL names no port, Port is the scheme's default, such as 80 for http or 443
            ' for https. So for those schemes, only an explicit port of 1024 or above passes.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other absolute URI, remote hosts and localhost on ports below 1024 alike,
            ' counts as not local.
            Return false
        End Function
    End Class
    
End Namespace
