' Exposes a remote SOAP logon service as a client class built on SoapHttpClientProtocol. Every
' remote operation appears four ways: a blocking call, a Begin/End pair, and an event-based
' ...Async method whose completion raises a matching ...Completed event. All four routes hand the
' inherited Invoke, BeginInvoke/EndInvoke or InvokeAsync the operation name plus an argument array
' ordered like the blocking method's parameters. Login operations return String arrays, logout
' operations a Boolean, and the two ObterAutorizacao operations one String. The instance also
' records whether UseDefaultCredentials was the caller's choice, so moving Url off a localhost
' high-port address can undo an automatic choice.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Logon
    
    ''' <summary>
    ''' The binding attribute ties every SoapDocumentMethod below to the LogonSoap binding. The base
    ''' class handles the HTTP transport and XML serialization, so this class only maps operations
    ''' onto that machinery and keeps the credentials bookkeeping. DebuggerStepThrough makes the
    ''' debugger step over these members when stepping in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="LogonSoap", [Namespace]:="http://localhost/ST4WsRouter")>  _
    Public Class Logon
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds one completion delegate per operation for the event-based path. Each field stays
        ''' Nothing until its ...Async overload first runs, and that same delegate is then reused
        ''' for every later call on this instance. The blocking and Begin/End calls never touch
        ''' these fields.
        ''' </summary>
        Private LoginIpBrowserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginIpBrowserNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginIpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogoutHBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogoutNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogoutNewIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginHBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginHomeBrokerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObterAutorizacaoParaRendaFixaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ObterAutorizacaoParaClubesFundosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as the caller's decision. It is False only
        ''' when the constructor itself turned default credentials on for a local address. Any
        ''' assignment through the shadowed property, or a non-local starting address, makes it
        ''' True, and nothing sets it back to False, so the Url setter's automatic reset can only
        ''' happen in that first situation.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Assigns the service address through the shadowed Url setter below, which inspects the
        ''' previous base address before storing the new one, and then decides default credentials
        ''' from the new address.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = "http://logon-server.example/logon.asmx"
            ' A localhost address on port 1024 or above switches default credentials on.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Has to follow the assignment above, because the shadowed setter has just marked
                ' the flag True. Resetting it records that this choice was automatic, which is
                ' what later lets the Url setter take it back.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other address, including the non-localhost one assigned above,
                ' UseDefaultCredentials is left untouched and the flag is marked True. Later Url
                ' changes therefore never alter default credentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides the base Url, so the credentials check below runs only
        ''' when the object is reached through this class type. Code holding it as
        ''' SoapHttpClientProtocol or another base type sets the address directly and skips the
        ''' check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, the caller never
                ' set UseDefaultCredentials, and the new address is not local. Example: a client
                ' constructed with a localhost port 8080 address gets credentials turned on
                ' automatically; given an address on another host, those credentials go off. Had
                ' the caller assigned UseDefaultCredentials in between, they would stay as set.
                ' The current address is always parsed, and the new one is parsed only when the
                ' first two conditions hold, so a malformed value can throw before anything is
                ' stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Goes to MyBase so the explicit flag stays False; the shadowed setter would
                    ' record this automatic change as the caller's.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored whether or not the credentials were reset.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one repeating the current value, counts as the caller's decision
        ''' and stops the Url setter from ever changing default credentials again on this instance.
        ''' Like Url, this check is bypassed when the object is used through a base type.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each ...Completed event is raised when its ...Async call ends, through the completion
        ''' handlers below. It runs on the synchronization context captured when the call started,
        ''' which in a Windows Forms or WPF app is the UI thread. Its arguments are built from the
        ''' base call's Results, Error, Cancelled and UserState, so handlers should check Error and
        ''' Cancelled before reading the result.
        ''' </summary>
        Public Event LoginIpBrowserCompleted As LoginIpBrowserCompletedEventHandler
        
        Public Event LoginIpBrowserNewCompleted As LoginIpBrowserNewCompletedEventHandler
        
        Public Event LoginIpCompleted As LoginIpCompletedEventHandler
        
        Public Event LoginCompleted As LoginCompletedEventHandler
        
        Public Event LoginNewCompleted As LoginNewCompletedEventHandler
        
        Public Event LogoutCompleted As LogoutCompletedEventHandler
        
        Public Event LogoutHBCompleted As LogoutHBCompletedEventHandler
        
        Public Event LogoutNewCompleted As LogoutNewCompletedEventHandler
        
        Public Event LogoutNewIDCompleted As LogoutNewIDCompletedEventHandler
        
        Public Event LoginHBCompleted As LoginHBCompletedEventHandler
        
        Public Event LoginXMLCompleted As LoginXMLCompletedEventHandler
        
        Public Event LoginHomeBrokerCompleted As LoginHomeBrokerCompletedEventHandler
        
        Public Event ObterAutorizacaoParaRendaFixaCompleted As ObterAutorizacaoParaRendaFixaCompletedEventHandler
        
        Public Event ObterAutorizacaoParaClubesFundosCompleted As ObterAutorizacaoParaClubesFundosCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call: Invoke finds this method by the name string and reads this attribute for
        ''' the action and namespaces. It writes the five arguments as wrapped literal elements in
        ''' the array's order, sends the request and returns the deserialized output in results(0).
        ''' The array must follow the parameter list exactly and the string must match this method's
        ''' name, or the call fails. A SOAP fault surfaces as SoapException and a transport error as
        ''' WebException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginIpBrowser", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginIpBrowser(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String) As String()
            Dim results() As Object = Me.Invoke("LoginIpBrowser", New Object() {p_username, p_password, p_integrador, p_ip, p_browser})
            ' CType on Nothing yields Nothing rather than throwing, so a reply without a value
            ' reaches the caller as a Nothing array.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Returns at once with an IAsyncResult while the request runs in the background. The same
        ''' name and array order as the blocking call apply.
        ''' </summary>
        Public Function BeginLoginIpBrowser(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginIpBrowser", New Object() {p_username, p_password, p_integrador, p_ip, p_browser}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives if it has not already, then returns results(0). Any SOAP
        ''' fault or transport error from the background request is thrown here, not from the Begin
        ''' call. Each Begin call should be matched by exactly one End call.
        ''' </summary>
        Public Function EndLoginIpBrowser(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so the completion event reports UserState as Nothing
        ''' and concurrent calls cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub LoginIpBrowserAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String)
            Me.LoginIpBrowserAsync(p_username, p_password, p_integrador, p_ip, p_browser, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is built on first use and cached in its field. InvokeAsync
        ''' returns immediately and later hands OnLoginIpBrowserOperationCompleted an
        ''' InvokeCompletedEventArgs, including on cancellation or failure.
        ''' </summary>
        Public Overloads Sub LoginIpBrowserAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal userState As Object)
            If (Me.LoginIpBrowserOperationCompleted Is Nothing) Then
                Me.LoginIpBrowserOperationCompleted = AddressOf Me.OnLoginIpBrowserOperationCompleted
            End If
            Me.InvokeAsync("LoginIpBrowser", New Object() {p_username, p_password, p_integrador, p_ip, p_browser}, Me.LoginIpBrowserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' LoginIpBrowserCompletedEvent is the hidden delegate field Visual Basic generates for the
        ''' event. When no handler is attached, the outcome, including any error, is dropped without
        ''' building event arguments.
        ''' </summary>
        Private Sub OnLoginIpBrowserOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginIpBrowserCompletedEvent) Is Nothing) Then
                ' The base passes its completion data typed as Object, so it is cast back before
                ' its four parts are copied into the operation-specific arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginIpBrowserCompleted(Me, New LoginIpBrowserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same four-way pattern as LoginIpBrowser with three more trailing strings.
        ''' Because each member builds its own eight-element array, adding or reordering a parameter
        ''' means editing the blocking, Begin and ...Async arrays together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginIpBrowserNew", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginIpBrowserNew(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_sessionID As String) As String()
            Dim results() As Object = Me.Invoke("LoginIpBrowserNew", New Object() {p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_sessionID})
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Begin counterpart taking the same eight strings, plus the callback and the state object
        ''' the caller later pairs with EndLoginIpBrowserNew.
        ''' </summary>
        Public Function BeginLoginIpBrowserNew(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_sessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginIpBrowserNew", New Object() {p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_sessionID}, callback, asyncState)
        End Function
        
        Public Function EndLoginIpBrowserNew(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginIpBrowserNewAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_sessionID As String)
            Me.LoginIpBrowserNewAsync(p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_sessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same caching as the other ...Async methods; completion reaches
        ''' OnLoginIpBrowserNewOperationCompleted and then the LoginIpBrowserNewCompleted event.
        ''' </summary>
        Public Overloads Sub LoginIpBrowserNewAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_sessionID As String, ByVal userState As Object)
            If (Me.LoginIpBrowserNewOperationCompleted Is Nothing) Then
                Me.LoginIpBrowserNewOperationCompleted = AddressOf Me.OnLoginIpBrowserNewOperationCompleted
            End If
            Me.InvokeAsync("LoginIpBrowserNew", New Object() {p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_sessionID}, Me.LoginIpBrowserNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginIpBrowserNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginIpBrowserNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginIpBrowserNewCompleted(Me, New LoginIpBrowserNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four-argument login: the LoginIpBrowser parameters without p_browser. As with every
        ''' login call here, the reply is read from results(0) as a String array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginIp", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginIp(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String) As String()
            Dim results() As Object = Me.Invoke("LoginIp", New Object() {p_username, p_password, p_integrador, p_ip})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginLoginIp(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginIp", New Object() {p_username, p_password, p_integrador, p_ip}, callback, asyncState)
        End Function
        
        Public Function EndLoginIp(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginIpAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String)
            Me.LoginIpAsync(p_username, p_password, p_integrador, p_ip, Nothing)
        End Sub
        
        Public Overloads Sub LoginIpAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal userState As Object)
            If (Me.LoginIpOperationCompleted Is Nothing) Then
                Me.LoginIpOperationCompleted = AddressOf Me.OnLoginIpOperationCompleted
            End If
            Me.InvokeAsync("LoginIp", New Object() {p_username, p_password, p_integrador, p_ip}, Me.LoginIpOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginIpOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginIpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginIpCompleted(Me, New LoginIpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Smallest login form, taking three strings. Each login variant names its own operation,
        ''' so the SOAPAction header the base sends comes from this attribute and differs per
        ''' variant even where signatures coincide.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/Login", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Login(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String) As String()
            Dim results() As Object = Me.Invoke("Login", New Object() {p_username, p_password, p_integrador})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginLogin(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Login", New Object() {p_username, p_password, p_integrador}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no ByRef parameters, so results holds just the return value at index
        ''' 0.
        ''' </summary>
        Public Function EndLogin(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String)
            Me.LoginAsync(p_username, p_password, p_integrador, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to the base unchanged and returned in LoginCompleted. Giving each
        ''' concurrent call a distinct object lets a handler match replies to requests and lets
        ''' CancelAsync target a single call.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal userState As Object)
            If (Me.LoginOperationCompleted Is Nothing) Then
                Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
            End If
            Me.InvokeAsync("Login", New Object() {p_username, p_password, p_integrador}, Me.LoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes exactly Login's three parameters but targets the separate LoginNew operation.
        ''' Swapping one call for the other compiles unchanged yet invokes a different remote
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginNew", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginNew(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String) As String()
            Dim results() As Object = Me.Invoke("LoginNew", New Object() {p_username, p_password, p_integrador})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginLoginNew(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginNew", New Object() {p_username, p_password, p_integrador}, callback, asyncState)
        End Function
        
        Public Function EndLoginNew(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginNewAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String)
            Me.LoginNewAsync(p_username, p_password, p_integrador, Nothing)
        End Sub
        
        Public Overloads Sub LoginNewAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal userState As Object)
            If (Me.LoginNewOperationCompleted Is Nothing) Then
                Me.LoginNewOperationCompleted = AddressOf Me.OnLoginNewOperationCompleted
            End If
            Me.InvokeAsync("LoginNew", New Object() {p_username, p_password, p_integrador}, Me.LoginNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginNewCompleted(Me, New LoginNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments. New Object(-1) {} is a zero-length array in Visual Basic, because
        ''' the bound given is the last index, so the request carries only the empty wrapper
        ''' element. The reply is unboxed from results(0) as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/Logout", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Logout() As Boolean
            Dim results() As Object = Me.Invoke("Logout", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginLogout(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Logout", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Passing an IAsyncResult from a login call's Begin method would make this cast fail,
        ''' since login replies hold a String array.
        ''' </summary>
        Public Function EndLogout(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogoutAsync()
            Me.LogoutAsync(Nothing)
        End Sub
        
        Public Overloads Sub LogoutAsync(ByVal userState As Object)
            If (Me.LogoutOperationCompleted Is Nothing) Then
                Me.LogoutOperationCompleted = AddressOf Me.OnLogoutOperationCompleted
            End If
            ' The same empty array is passed on the event-based path.
            Me.InvokeAsync("Logout", New Object(-1) {}, Me.LogoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogoutCompleted(Me, New LogoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two strings, login first and then p_idAcesso, and gets a Boolean back as Logout
        ''' does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LogoutHB", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogoutHB(ByVal p_login As String, ByVal p_idAcesso As String) As Boolean
            Dim results() As Object = Me.Invoke("LogoutHB", New Object() {p_login, p_idAcesso})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginLogoutHB(ByVal p_login As String, ByVal p_idAcesso As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LogoutHB", New Object() {p_login, p_idAcesso}, callback, asyncState)
        End Function
        
        Public Function EndLogoutHB(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogoutHBAsync(ByVal p_login As String, ByVal p_idAcesso As String)
            Me.LogoutHBAsync(p_login, p_idAcesso, Nothing)
        End Sub
        
        Public Overloads Sub LogoutHBAsync(ByVal p_login As String, ByVal p_idAcesso As String, ByVal userState As Object)
            If (Me.LogoutHBOperationCompleted Is Nothing) Then
                Me.LogoutHBOperationCompleted = AddressOf Me.OnLogoutHBOperationCompleted
            End If
            Me.InvokeAsync("LogoutHB", New Object() {p_login, p_idAcesso}, Me.LogoutHBOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogoutHBOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogoutHBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogoutHBCompleted(Me, New LogoutHBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument logout keyed only by p_login; returns the Boolean from results(0).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LogoutNew", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogoutNew(ByVal p_login As String) As Boolean
            Dim results() As Object = Me.Invoke("LogoutNew", New Object() {p_login})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginLogoutNew(ByVal p_login As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LogoutNew", New Object() {p_login}, callback, asyncState)
        End Function
        
        Public Function EndLogoutNew(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogoutNewAsync(ByVal p_login As String)
            Me.LogoutNewAsync(p_login, Nothing)
        End Sub
        
        Public Overloads Sub LogoutNewAsync(ByVal p_login As String, ByVal userState As Object)
            If (Me.LogoutNewOperationCompleted Is Nothing) Then
                Me.LogoutNewOperationCompleted = AddressOf Me.OnLogoutNewOperationCompleted
            End If
            Me.InvokeAsync("LogoutNew", New Object() {p_login}, Me.LogoutNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogoutNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogoutNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogoutNewCompleted(Me, New LogoutNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument logout. p_admHB and p_sessionID sit in the same relative order as the
        ''' last two arguments of LoginIpBrowserNew.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LogoutNewID", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogoutNewID(ByVal p_login As String, ByVal p_admHB As String, ByVal p_sessionID As String) As Boolean
            Dim results() As Object = Me.Invoke("LogoutNewID", New Object() {p_login, p_admHB, p_sessionID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginLogoutNewID(ByVal p_login As String, ByVal p_admHB As String, ByVal p_sessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LogoutNewID", New Object() {p_login, p_admHB, p_sessionID}, callback, asyncState)
        End Function
        
        Public Function EndLogoutNewID(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LogoutNewIDAsync(ByVal p_login As String, ByVal p_admHB As String, ByVal p_sessionID As String)
            Me.LogoutNewIDAsync(p_login, p_admHB, p_sessionID, Nothing)
        End Sub
        
        Public Overloads Sub LogoutNewIDAsync(ByVal p_login As String, ByVal p_admHB As String, ByVal p_sessionID As String, ByVal userState As Object)
            If (Me.LogoutNewIDOperationCompleted Is Nothing) Then
                Me.LogoutNewIDOperationCompleted = AddressOf Me.OnLogoutNewIDOperationCompleted
            End If
            Me.InvokeAsync("LogoutNewID", New Object() {p_login, p_admHB, p_sessionID}, Me.LogoutNewIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogoutNewIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogoutNewIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogoutNewIDCompleted(Me, New LogoutNewIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eight strings in the same positions as LoginIpBrowserNew except the last, which is
        ''' p_idNumAcesso rather than p_sessionID. An argument passed to the wrong variant lands in
        ''' a differently named element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginHB", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginHB(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_idNumAcesso As String) As String()
            Dim results() As Object = Me.Invoke("LoginHB", New Object() {p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_idNumAcesso})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginLoginHB(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_idNumAcesso As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginHB", New Object() {p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_idNumAcesso}, callback, asyncState)
        End Function
        
        Public Function EndLoginHB(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginHBAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_idNumAcesso As String)
            Me.LoginHBAsync(p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_idNumAcesso, Nothing)
        End Sub
        
        Public Overloads Sub LoginHBAsync(ByVal p_username As String, ByVal p_password As String, ByVal p_integrador As String, ByVal p_ip As String, ByVal p_browser As String, ByVal p_respostaPQO As String, ByVal p_admHB As String, ByVal p_idNumAcesso As String, ByVal userState As Object)
            If (Me.LoginHBOperationCompleted Is Nothing) Then
                Me.LoginHBOperationCompleted = AddressOf Me.OnLoginHBOperationCompleted
            End If
            Me.InvokeAsync("LoginHB", New Object() {p_username, p_password, p_integrador, p_ip, p_browser, p_respostaPQO, p_admHB, p_idNumAcesso}, Me.LoginHBOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginHBOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginHBCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginHBCompleted(Me, New LoginHBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole credential payload travels as one string argument. The serializer escapes
        ''' markup characters in it, so the service receives it as text content rather than as
        ''' nested XML elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginXML", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginXML(ByVal XmlAuthentication As String) As String()
            Dim results() As Object = Me.Invoke("LoginXML", New Object() {XmlAuthentication})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginLoginXML(ByVal XmlAuthentication As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginXML", New Object() {XmlAuthentication}, callback, asyncState)
        End Function
        
        Public Function EndLoginXML(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginXMLAsync(ByVal XmlAuthentication As String)
            Me.LoginXMLAsync(XmlAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub LoginXMLAsync(ByVal XmlAuthentication As String, ByVal userState As Object)
            If (Me.LoginXMLOperationCompleted Is Nothing) Then
                Me.LoginXMLOperationCompleted = AddressOf Me.OnLoginXMLOperationCompleted
            End If
            Me.InvokeAsync("LoginXML", New Object() {XmlAuthentication}, Me.LoginXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginXMLCompleted(Me, New LoginXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Authentication object, which the XmlSerializer writes as a nested element built
        ''' from its public read/write fields and properties.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/LoginHomeBroker", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginHomeBroker(ByVal p_objAuthentic As Authentication) As String()
            Dim results() As Object = Me.Invoke("LoginHomeBroker", New Object() {p_objAuthentic})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginLoginHomeBroker(ByVal p_objAuthentic As Authentication, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginHomeBroker", New Object() {p_objAuthentic}, callback, asyncState)
        End Function
        
        Public Function EndLoginHomeBroker(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub LoginHomeBrokerAsync(ByVal p_objAuthentic As Authentication)
            Me.LoginHomeBrokerAsync(p_objAuthentic, Nothing)
        End Sub
        
        Public Overloads Sub LoginHomeBrokerAsync(ByVal p_objAuthentic As Authentication, ByVal userState As Object)
            If (Me.LoginHomeBrokerOperationCompleted Is Nothing) Then
                Me.LoginHomeBrokerOperationCompleted = AddressOf Me.OnLoginHomeBrokerOperationCompleted
            End If
            Me.InvokeAsync("LoginHomeBroker", New Object() {p_objAuthentic}, Me.LoginHomeBrokerOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginHomeBrokerOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginHomeBrokerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginHomeBrokerCompleted(Me, New LoginHomeBrokerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the login calls, this returns a single String, so results(0) is cast to String
        ''' rather than to an array. Its one string argument is escaped the same way as LoginXML's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ObterAutorizacaoParaRendaFixa", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObterAutorizacaoParaRendaFixa(ByVal xmlAuth As String) As String
            Dim results() As Object = Me.Invoke("ObterAutorizacaoParaRendaFixa", New Object() {xmlAuth})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginObterAutorizacaoParaRendaFixa(ByVal xmlAuth As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ObterAutorizacaoParaRendaFixa", New Object() {xmlAuth}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts results(0) to String, so an IAsyncResult from a login call would fail here.
        ''' </summary>
        Public Function EndObterAutorizacaoParaRendaFixa(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ObterAutorizacaoParaRendaFixaAsync(ByVal xmlAuth As String)
            Me.ObterAutorizacaoParaRendaFixaAsync(xmlAuth, Nothing)
        End Sub
        
        Public Overloads Sub ObterAutorizacaoParaRendaFixaAsync(ByVal xmlAuth As String, ByVal userState As Object)
            If (Me.ObterAutorizacaoParaRendaFixaOperationCompleted Is Nothing) Then
                Me.ObterAutorizacaoParaRendaFixaOperationCompleted = AddressOf Me.OnObterAutorizacaoParaRendaFixaOperationCompleted
            End If
            Me.InvokeAsync("ObterAutorizacaoParaRendaFixa", New Object() {xmlAuth}, Me.ObterAutorizacaoParaRendaFixaOperationCompleted, userState)
        End Sub
        
        Private Sub OnObterAutorizacaoParaRendaFixaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObterAutorizacaoParaRendaFixaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObterAutorizacaoParaRendaFixaCompleted(Me, New ObterAutorizacaoParaRendaFixaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract as ObterAutorizacaoParaRendaFixa, one string in and one string out, but a
        ''' separate remote operation with its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ObterAutorizacaoParaClubesFundos", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObterAutorizacaoParaClubesFundos(ByVal xmlAuth As String) As String
            Dim results() As Object = Me.Invoke("ObterAutorizacaoParaClubesFundos", New Object() {xmlAuth})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginObterAutorizacaoParaClubesFundos(ByVal xmlAuth As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ObterAutorizacaoParaClubesFundos", New Object() {xmlAuth}, callback, asyncState)
        End Function
        
        Public Function EndObterAutorizacaoParaClubesFundos(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ObterAutorizacaoParaClubesFundosAsync(ByVal xmlAuth As String)
            Me.ObterAutorizacaoParaClubesFundosAsync(xmlAuth, Nothing)
        End Sub
        
        Public Overloads Sub ObterAutorizacaoParaClubesFundosAsync(ByVal xmlAuth As String, ByVal userState As Object)
            If (Me.ObterAutorizacaoParaClubesFundosOperationCompleted Is Nothing) Then
                Me.ObterAutorizacaoParaClubesFundosOperationCompleted = AddressOf Me.OnObterAutorizacaoParaClubesFundosOperationCompleted
            End If
            Me.InvokeAsync("ObterAutorizacaoParaClubesFundos", New Object() {xmlAuth}, Me.ObterAutorizacaoParaClubesFundosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last of the per-operation handlers. Each operation here has its own delegate field,
        ''' event and handler of this shape, so a new operation needs all three.
        ''' </summary>
        Private Sub OnObterAutorizacaoParaClubesFundosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObterAutorizacaoParaClubesFundosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObterAutorizacaoParaClubesFundosCompleted(Me, New ObterAutorizacaoParaClubesFundosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels a pending ...Async call that was started with this same userState, and its
        ''' ...Completed event then reports Cancelled. Blocking and Begin/End calls are not tracked
        ''' by userState and cannot be reached this way.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string returns False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException,
            ' which then propagates out of the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
