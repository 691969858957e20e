' Wraps a SOAP web service in a client class over HTTP, plus two data classes that the XML
' serializer fills from or writes to the service's messages. Each remote operation can be called
' in three ways. The blocking method calls Invoke and casts element 0 of the returned array. The
' Begin/End pair hands back an IAsyncResult that must be passed to End. The Async method runs
' InvokeAsync with a cached SendOrPostCallback, and that callback raises the matching Completed
' event. Service1 keeps shared state in the base URL, the UseDefaultCredentials setting and a flag
' that records whether a caller set credentials explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace VELBERO
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://gws.galvatec.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raceinfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Races)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(racruninfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(racrunnersinfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Runners)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(runnersinfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(runsExtended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VenueSummary)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VenueSummaryinfo))>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion callback for GetTicketsAsync. It starts as Nothing, is built on the
        ''' first Async call and is reused after that. The other OperationCompleted fields below
        ''' follow the same lazy pattern for their own operations.
        ''' </summary>
        Private GetTicketsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetLoginPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MultiLegOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBelsavikDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private enLogOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by a caller (True) or only defaulted by
        ''' the constructor for a localhost URL (False). The Url setter reads it to decide whether
        ''' to turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run before the URL is assigned, because the Url property
            ' below writes through to MyBase.Url.
            MyBase.New
            ' Reads the endpoint from application settings, so the service address can change in
            ' config without a rebuild. This goes through the shadowed Url setter while MyBase.Url
            ' is still unset.
            Me.Url = Global.LanmeRio.My.MySettings.Default.LanmeRio_VELBERO_Service1
            ' Only a localhost endpoint on a port of 1024 or above turns Windows default
            ' credentials on automatically. Any other endpoint leaves them at the base class
            ' default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed UseDefaultCredentials setter, and that
                ' setter sets the explicit flag to True.
                Me.UseDefaultCredentials = true
                ' Must come after the line above, which has just set the flag to True. Resetting
                ' it to False marks the credentials as defaulted, not chosen, so a later move to a
                ' remote URL can still switch them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to True, so later Url changes never
                ' alter credentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, credentials were never set
                ' explicitly, and the new URL is not local. For example, if the client is built
                ' for localhost on port 8080, UseDefaultCredentials is True and the flag is False.
                ' Assigning a URL on another host then turns default credentials off. Changing
                ' from one local port to another keeps them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase, not the shadowed property, so the explicit flag stays
                    ' False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the check, because the check must read the old URL from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once this is True, the Url setter never changes credentials again for the life
                ' of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event fires only for calls started through the matching Async method. It
        ''' is not raised by the blocking or Begin/End forms.
        ''' </summary>
        Public Event GetLidVenCompleted As GetLidVenCompletedEventHandler
        
        Public Event GetTicketsCompleted As GetTicketsCompletedEventHandler
        
        Public Event DeleteUserCompleted As DeleteUserCompletedEventHandler
        
        Public Event GetUserStatusCompleted As GetUserStatusCompletedEventHandler
        
        Public Event GetLoginPasswordCompleted As GetLoginPasswordCompletedEventHandler
        
        Public Event AddLoginPasswordCompleted As AddLoginPasswordCompletedEventHandler
        
        Public Event SetLoginPasswordCompleted As SetLoginPasswordCompletedEventHandler
        
        Public Event MultiLegCompleted As MultiLegCompletedEventHandler
        
        Public Event getBelsavikDateCompleted As getBelsavikDateCompletedEventHandler
        
        Public Event enLogCompleted As enLogCompletedEventHandler
        
        ''' <summary>
        ''' Runs when an asynchronous GetLidVen invocation finishes. It unpacks the framework's
        ''' InvokeCompletedEventArgs into the typed event args for that operation.
        ''' </summary>
        Private Sub OnGetLidVenOperationCompleted(ByVal arg As Object)
            ' GetLidVenCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, and then the result is simply
            ' dropped.
            If (Not (Me.GetLidVenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLidVenCompleted(Me, New GetLidVenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style: the request is one element named after the operation,
        ''' with one child element per parameter. The SOAPAction header is the first string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetTickets", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTickets(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String) As Object()
            ' Invoke finds this method by the name passed and reads its SOAP attributes, so the
            ' name must match the method name exactly. The argument array must list the parameters
            ' in declaration order. Element 0 of the result holds the deserialized return value.
            Dim results() As Object = Me.Invoke("GetTickets", New Object() {tlr, lid, mid, man, org, grp, sdt, edt})
            ' The reply is an untyped array. The XmlInclude attributes on the class let the
            ' serializer create raceinfo, Races and the other listed types as its items. A caller
            ' must test each item's type before using it.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Starts the same SOAP call without blocking. The callback runs when the reply arrives,
        ''' and asyncState is returned on the IAsyncResult.
        ''' </summary>
        Public Function BeginGetTickets(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTickets", New Object() {tlr, lid, mid, man, org, grp, sdt, edt}, callback, asyncState)
        End Function
        
        Public Function EndGetTickets(ByVal asyncResult As System.IAsyncResult) As Object()
            ' EndInvoke waits if the call has not yet finished. A SOAP fault or transport error
            ' from the call is thrown here, not from the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Same as the overload below with a userState of Nothing. Only one such call should be
        ''' pending at a time, because a second pending call with the same userState can be rejected
        ''' by the base class.
        ''' </summary>
        Public Overloads Sub GetTicketsAsync(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String)
            Me.GetTicketsAsync(tlr, lid, mid, man, org, grp, sdt, edt, Nothing)
        End Sub
        
        Public Overloads Sub GetTicketsAsync(ByVal tlr As Integer, ByVal lid As Long, ByVal mid As Integer, ByVal man As String, ByVal org As String, ByVal grp As String, ByVal sdt As String, ByVal edt As String, ByVal userState As Object)
            ' Creates the callback delegate once and reuses it for every later GetTicketsAsync
            ' call.
            If (Me.GetTicketsOperationCompleted Is Nothing) Then
                Me.GetTicketsOperationCompleted = AddressOf Me.OnGetTicketsOperationCompleted
            End If
            ' userState travels with the call and comes back on the Completed event args. It is
            ' also the key that CancelAsync uses to find this call.
            Me.InvokeAsync("GetTickets", New Object() {tlr, lid, mid, man, org, grp, sdt, edt}, Me.GetTicketsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTicketsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTicketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole Results array, along with Error and Cancelled.
                ' When Error is set or Cancelled is True, the result should not be read.
                RaiseEvent GetTicketsCompleted(Me, New GetTicketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/DeleteUser", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUser(ByVal org As String, ByVal grp As String, ByVal usr As String) As String
            ' Sends org, grp and usr in that order. The reply's first element is cast to String,
            ' so a missing value comes back as Nothing.
            Dim results() As Object = Me.Invoke("DeleteUser", New Object() {org, grp, usr})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginDeleteUser(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteUser", New Object() {org, grp, usr}, callback, asyncState)
        End Function
        
        Public Function EndDeleteUser(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteUserAsync(ByVal org As String, ByVal grp As String, ByVal usr As String)
            Me.DeleteUserAsync(org, grp, usr, Nothing)
        End Sub
        
        Public Overloads Sub DeleteUserAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal userState As Object)
            If (Me.DeleteUserOperationCompleted Is Nothing) Then
                Me.DeleteUserOperationCompleted = AddressOf Me.OnDeleteUserOperationCompleted
            End If
            Me.InvokeAsync("DeleteUser", New Object() {org, grp, usr}, Me.DeleteUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteUserOperationCompleted(ByVal arg As Object)
            ' Same guard as the other handlers: with no subscriber, the finished call is silently
            ' ignored.
            If (Not (Me.DeleteUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteUserCompleted(Me, New DeleteUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetUserStatus", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserStatus(ByVal usr As String, ByVal pwd As String) As UserInfo
            ' The reply is deserialized into UserInfo. If the service returns no element,
            ' results(0) is Nothing and the method returns Nothing instead of throwing.
            Dim results() As Object = Me.Invoke("GetUserStatus", New Object() {usr, pwd})
            Return CType(results(0),UserInfo)
        End Function
        
        Public Function BeginGetUserStatus(ByVal usr As String, ByVal pwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUserStatus", New Object() {usr, pwd}, callback, asyncState)
        End Function
        
        Public Function EndGetUserStatus(ByVal asyncResult As System.IAsyncResult) As UserInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),UserInfo)
        End Function
        
        Public Overloads Sub GetUserStatusAsync(ByVal usr As String, ByVal pwd As String)
            Me.GetUserStatusAsync(usr, pwd, Nothing)
        End Sub
        
        Public Overloads Sub GetUserStatusAsync(ByVal usr As String, ByVal pwd As String, ByVal userState As Object)
            If (Me.GetUserStatusOperationCompleted Is Nothing) Then
                Me.GetUserStatusOperationCompleted = AddressOf Me.OnGetUserStatusOperationCompleted
            End If
            ' The pwd value goes out as a plain SOAP parameter. Only the URL scheme set for the
            ' endpoint decides whether it is encrypted in transit.
            Me.InvokeAsync("GetUserStatus", New Object() {usr, pwd}, Me.GetUserStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserStatusCompleted(Me, New GetUserStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/GetLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String) As UserInfo
            ' Takes cmy, org, grp and usr in that order and returns a UserInfo built from the
            ' reply.
            Dim results() As Object = Me.Invoke("GetLoginPassword", New Object() {cmy, org, grp, usr})
            Return CType(results(0),UserInfo)
        End Function
        
        Public Function BeginGetLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLoginPassword", New Object() {cmy, org, grp, usr}, callback, asyncState)
        End Function
        
        Public Function EndGetLoginPassword(ByVal asyncResult As System.IAsyncResult) As UserInfo
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),UserInfo)
        End Function
        
        Public Overloads Sub GetLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String)
            Me.GetLoginPasswordAsync(cmy, org, grp, usr, Nothing)
        End Sub
        
        Public Overloads Sub GetLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal userState As Object)
            If (Me.GetLoginPasswordOperationCompleted Is Nothing) Then
                Me.GetLoginPasswordOperationCompleted = AddressOf Me.OnGetLoginPasswordOperationCompleted
            End If
            Me.InvokeAsync("GetLoginPassword", New Object() {cmy, org, grp, usr}, Me.GetLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLoginPasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLoginPasswordCompleted(Me, New GetLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/AddLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer) As String
            ' Here lev is an Integer and pwd comes before eml. The service expects this exact
            ' parameter order inside the wrapped request.
            Dim results() As Object = Me.Invoke("AddLoginPassword", New Object() {cmy, org, grp, usr, pwd, eml, lev})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAddLoginPassword(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddLoginPassword", New Object() {cmy, org, grp, usr, pwd, eml, lev}, callback, asyncState)
        End Function
        
        Public Function EndAddLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer)
            Me.AddLoginPasswordAsync(cmy, org, grp, usr, pwd, eml, lev, Nothing)
        End Sub
        
        Public Overloads Sub AddLoginPasswordAsync(ByVal cmy As String, ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal pwd As String, ByVal eml As String, ByVal lev As Integer, ByVal userState As Object)
            If (Me.AddLoginPasswordOperationCompleted Is Nothing) Then
                Me.AddLoginPasswordOperationCompleted = AddressOf Me.OnAddLoginPasswordOperationCompleted
            End If
            Me.InvokeAsync("AddLoginPassword", New Object() {cmy, org, grp, usr, pwd, eml, lev}, Me.AddLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddLoginPasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddLoginPasswordCompleted(Me, New AddLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/SetLoginPassword", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal eml As String, ByVal pwd As String, ByVal lev As String) As String
            ' Unlike AddLoginPassword, eml comes before pwd here and lev is a String. Reordering
            ' these arguments would send each value under the wrong element name.
            Dim results() As Object = Me.Invoke("SetLoginPassword", New Object() {org, grp, usr, eml, pwd, lev})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginSetLoginPassword(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal eml As String, ByVal pwd As String, ByVal lev As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetLoginPassword", New Object() {org, grp, usr, eml, pwd, lev}, callback, asyncState)
        End Function
        
        Public Function EndSetLoginPassword(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal eml As String, ByVal pwd As String, ByVal lev As String)
            Me.SetLoginPasswordAsync(org, grp, usr, eml, pwd, lev, Nothing)
        End Sub
        
        Public Overloads Sub SetLoginPasswordAsync(ByVal org As String, ByVal grp As String, ByVal usr As String, ByVal eml As String, ByVal pwd As String, ByVal lev As String, ByVal userState As Object)
            If (Me.SetLoginPasswordOperationCompleted Is Nothing) Then
                Me.SetLoginPasswordOperationCompleted = AddressOf Me.OnSetLoginPasswordOperationCompleted
            End If
            ' The array order must match the SetLoginPassword signature above: org, grp, usr, eml,
            ' pwd, lev.
            Me.InvokeAsync("SetLoginPassword", New Object() {org, grp, usr, eml, pwd, lev}, Me.SetLoginPasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetLoginPasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetLoginPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetLoginPasswordCompleted(Me, New SetLoginPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/MultiLeg", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MultiLeg(ByVal a As String) As Integer
            ' Sends the single value a and casts the reply to Integer. Because Option Strict is
            ' Off, CType turns a Nothing result into 0 instead of throwing.
            Dim results() As Object = Me.Invoke("MultiLeg", New Object() {a})
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginMultiLeg(ByVal a As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MultiLeg", New Object() {a}, callback, asyncState)
        End Function
        
        Public Function EndMultiLeg(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same Integer conversion as MultiLeg, so an empty reply also becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub MultiLegAsync(ByVal a As String)
            Me.MultiLegAsync(a, Nothing)
        End Sub
        
        Public Overloads Sub MultiLegAsync(ByVal a As String, ByVal userState As Object)
            If (Me.MultiLegOperationCompleted Is Nothing) Then
                Me.MultiLegOperationCompleted = AddressOf Me.OnMultiLegOperationCompleted
            End If
            Me.InvokeAsync("MultiLeg", New Object() {a}, Me.MultiLegOperationCompleted, userState)
        End Sub
        
        Private Sub OnMultiLegOperationCompleted(ByVal arg As Object)
            If (Not (Me.MultiLegCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MultiLegCompleted(Me, New MultiLegCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/getBelsavikDate", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBelsavikDate() As String
            ' New Object(-1) {} is an empty array with upper bound -1, matching an operation that
            ' takes no parameters.
            Dim results() As Object = Me.Invoke("getBelsavikDate", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BegingetBelsavikDate(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBelsavikDate", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetBelsavikDate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getBelsavikDateAsync()
            Me.getBelsavikDateAsync(Nothing)
        End Sub
        
        Public Overloads Sub getBelsavikDateAsync(ByVal userState As Object)
            If (Me.getBelsavikDateOperationCompleted Is Nothing) Then
                Me.getBelsavikDateOperationCompleted = AddressOf Me.OngetBelsavikDateOperationCompleted
            End If
            ' Even with no parameters, an empty array is passed instead of Nothing, just as in the
            ' blocking and Begin forms.
            Me.InvokeAsync("getBelsavikDate", New Object(-1) {}, Me.getBelsavikDateOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBelsavikDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBelsavikDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBelsavikDateCompleted(Me, New getBelsavikDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gws.galvatec.com/enLog", RequestNamespace:="http://gws.galvatec.com/", ResponseNamespace:="http://gws.galvatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function enLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String) As String
            ' Sends cmy, act, src and pps and returns the service's String reply unchanged.
            Dim results() As Object = Me.Invoke("enLog", New Object() {cmy, act, src, pps})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginenLog(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("enLog", New Object() {cmy, act, src, pps}, callback, asyncState)
        End Function
        
        Public Function EndenLog(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub enLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String)
            Me.enLogAsync(cmy, act, src, pps, Nothing)
        End Sub
        
        Public Overloads Sub enLogAsync(ByVal cmy As String, ByVal act As String, ByVal src As String, ByVal pps As String, ByVal userState As Object)
            If (Me.enLogOperationCompleted Is Nothing) Then
                Me.enLogOperationCompleted = AddressOf Me.OnenLogOperationCompleted
            End If
            ' Uses the same lazy callback and userState routing as the other Async methods.
            Me.InvokeAsync("enLog", New Object() {cmy, act, src, pps}, Me.enLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnenLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.enLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent enLogCompleted(Me, New enLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending Async call started with this same userState. Its Completed event
        ''' still fires, with Cancelled set to True. This has no effect on calls started through
        ''' Begin/End or the blocking methods.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats a URL as local only when its host is localhost, compared without regard to case,
        ''' and its port is 1024 or higher. For example, a localhost address on port 8080 returns
        ''' True, while localhost on port 80 returns False. A Nothing or empty string returns False
        ''' before any parsing.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed string. Both the
            ' constructor and the Url setter call this, so a bad configured URL fails at those
            ' points.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port is the scheme's default port when none is written in the URL. A plain http
            ' localhost address therefore has port 80 and does not count as local here.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' A plain data class for the XML serializer, also marked Serializable. Each public property
    ''' maps to an element of the same name in the type's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")>  _
    Public Class accountStatus
        
        Private exmField As String
        
        Private venField As String
        
        ''' <summary>
        ''' A Double field. When the element is missing from a message, it keeps its default value
        ''' of 0.
        ''' </summary>
        Private balField As Double
        
        ''' <summary>
        ''' The getters and setters only store and return values, with no checks. Any validation has
        ''' to happen at the caller.
        ''' </summary>
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property ven() As String
            Get
                Return Me.venField
            End Get
            Set
                Me.venField = value
            End Set
        End Property
        
        Public Property bal() As Double
            Get
                Return Me.balField
            End Get
            Set
                Me.balField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The same pattern as accountStatus, but mapped into a different XML namespace. Its elements
    ''' only deserialize when the message uses that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2102.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://IBNasx.galnorex.com/")>  _
    Public Class Ibalance
        
        ''' <summary>
        ''' exm and ctm are strings. rfd, sbl and dbl are Doubles that read as 0 when their elements
        ''' are absent.
        ''' </summary>
        Private exmField As String
        
        Private ctmField As String
        
        Private rfdField As Double
        
        Private sblField As Double
        
        Private dblField As Double
        
        Public Property exm() As String
            Get
                Return Me.exmField
            End Get
            Set
                Me.exmField = value
            End Set
        End Property
        
        Public Property ctm() As String
            Get
                Return Me.ctmField
            End Get
            Set
                Me.ctmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A property name must match its XML element name exactly. Renaming a property would break
        ''' the mapping unless an XmlElement attribute keeps the old name.
        ''' </summary>
        Public Property rfd() As Double
            Get
                Return Me.rfdField
            End Get
            Set
                Me.rfdField = value
            End Set
        End Property
        
        Public Property sbl() As Double
            Get
                Return Me.sblField
            End Get
            Set
                Me.sblField = value
            End Set
        End Property
        
        Public Property dbl() As Double
            Get
                Return Me.dblField
            End Get
            Set
                Me.dblField = value
            End Set
        End Property
    End Class
    
End Namespace
