' Exposes the operations of one SOAP web service as methods on a client proxy: status queries,
' order queries, order insertion and an order snapshot returned as signed bytes. Most operations
' have a blocking method carrying the SOAP attribute, a Begin/End pair for the IAsyncResult model,
' two Async overloads for the event model, and a private callback that turns the library's
' completion data into a typed event. The Begin, End and Async members pass the operation name as
' a string, and the base class resolves it to the attributed synchronous method, so that name, the
' attribute and the parameter order must stay aligned.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace routing

    Partial Public Class ST4RouterSimple
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Runs when the base class finishes an asynchronous GetStatusRoteador call. arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync passes to its callback, holding the results
        ''' array, any error, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnGetStatusRoteadorOperationCompleted(ByVal arg As Object)
            ' GetStatusRoteadorCompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. Testing it skips building the typed arguments when nobody has
            ' subscribed, because RaiseEvent by itself already does nothing in that case.
            If (Not (Me.GetStatusRoteadorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown on this path. A failed or cancelled call still raises the
                ' event with Error or Cancelled set, so handlers must check those before reading
                ' the result.
                RaiseEvent GetStatusRoteadorCompleted(Me, New GetStatusRoteadorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The attribute fixes the SOAP action and the namespaces. With Literal use and Wrapped
        ''' style, the request body is one element named after the operation, with the parameters as
        ''' child elements in declared order. Renaming a parameter therefore changes the element
        ''' name the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetStatusRoteadorMsg", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetStatusRoteadorMsg() As String
            ' New Object(-1) {} has upper bound -1, so it holds zero elements, matching an
            ' operation with no parameters. Invoke blocks until the response arrives and throws on
            ' a SOAP fault or a transport failure.
            Dim results() As Object = Me.Invoke("GetStatusRoteadorMsg", New Object(-1) {})
            ' Invoke puts the return value at index 0 of the results array. A nil return element
            ' comes back as Nothing rather than as an exception.
            Return CType(results(0), String)
        End Function

        Public Function BeginGetStatusRoteadorMsg(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The string is the operation name, looked up against the attributed synchronous
            ' method, so it must match that method's name exactly. The returned IAsyncResult must
            ' later be handed to EndGetStatusRoteadorMsg.
            Return Me.BeginInvoke("GetStatusRoteadorMsg", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetStatusRoteadorMsg(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any fault or transport
            ' error captured during the call. Exceptions on the Begin path therefore surface here,
            ' not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so a completed-event handler cannot tell concurrent calls
        ''' of this operation apart.
        ''' </summary>
        Public Overloads Sub GetStatusRoteadorMsgAsync()
            Me.GetStatusRoteadorMsgAsync(Nothing)
        End Sub

        Public Overloads Sub GetStatusRoteadorMsgAsync(ByVal userState As Object)
            ' The callback delegate is created on first use and cached in the field, so later
            ' calls reuse the same instance instead of allocating a new one.
            If (Me.GetStatusRoteadorMsgOperationCompleted Is Nothing) Then
                Me.GetStatusRoteadorMsgOperationCompleted = AddressOf Me.OnGetStatusRoteadorMsgOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so the callback and the
            ' event run on the caller's context when there is one, such as a UI thread. userState
            ' comes back unchanged in the event and identifies the call for CancelAsync.
            Me.InvokeAsync("GetStatusRoteadorMsg", New Object(-1) {}, Me.GetStatusRoteadorMsgOperationCompleted, userState)
        End Sub

        Private Sub OnGetStatusRoteadorMsgOperationCompleted(ByVal arg As Object)
            ' Same guard as the other completion callbacks. The event is raised only when a
            ' handler is attached; otherwise the result is dropped.
            If (Not (Me.GetStatusRoteadorMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusRoteadorMsgCompleted(Me, New GetStatusRoteadorMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same binding settings as its siblings; only the action suffix and the operation name
        ''' differ, and both must agree with what the service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetStatusRoteadorBmf", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetStatusRoteadorBmf() As String
            ' Blocks the caller for the full round trip; a response with a nil element returns
            ' Nothing.
            Dim results() As Object = Me.Invoke("GetStatusRoteadorBmf", New Object(-1) {})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetStatusRoteadorBmf(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once. callback, if not Nothing, runs when the response arrives and should
            ' call EndGetStatusRoteadorBmf to collect the result or the error.
            Return Me.BeginInvoke("GetStatusRoteadorBmf", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetStatusRoteadorBmf(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult from the matching Begin call; a result from a
            ' different proxy instance cannot be completed here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetStatusRoteadorBmfAsync()
            Me.GetStatusRoteadorBmfAsync(Nothing)
        End Sub

        Public Overloads Sub GetStatusRoteadorBmfAsync(ByVal userState As Object)
            ' The first call fixes the delegate; every later call reuses it, so handler wiring is
            ' done through the event, not through this field.
            If (Me.GetStatusRoteadorBmfOperationCompleted Is Nothing) Then
                Me.GetStatusRoteadorBmfOperationCompleted = AddressOf Me.OnGetStatusRoteadorBmfOperationCompleted
            End If
            Me.InvokeAsync("GetStatusRoteadorBmf", New Object(-1) {}, Me.GetStatusRoteadorBmfOperationCompleted, userState)
        End Sub

        Private Sub OnGetStatusRoteadorBmfOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusRoteadorBmfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are built from the same four values for every operation, so
                ' handlers of any of these events follow the same check-then-read routine.
                RaiseEvent GetStatusRoteadorBmfCompleted(Me, New GetStatusRoteadorBmfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' No parameters, so the request is an empty wrapper element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetStatusRoteadorBmfMsg", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetStatusRoteadorBmfMsg() As String
            Dim results() As Object = Me.Invoke("GetStatusRoteadorBmfMsg", New Object(-1) {})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetStatusRoteadorBmfMsg(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStatusRoteadorBmfMsg", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetStatusRoteadorBmfMsg(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Convenience overload that forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetStatusRoteadorBmfMsgAsync()
            Me.GetStatusRoteadorBmfMsgAsync(Nothing)
        End Sub

        ''' <summary>
        ''' A non-Nothing userState should be unique among calls still outstanding, because the base
        ''' class tracks pending asynchronous calls by it, including for CancelAsync.
        ''' </summary>
        Public Overloads Sub GetStatusRoteadorBmfMsgAsync(ByVal userState As Object)
            If (Me.GetStatusRoteadorBmfMsgOperationCompleted Is Nothing) Then
                Me.GetStatusRoteadorBmfMsgOperationCompleted = AddressOf Me.OnGetStatusRoteadorBmfMsgOperationCompleted
            End If
            Me.InvokeAsync("GetStatusRoteadorBmfMsg", New Object(-1) {}, Me.GetStatusRoteadorBmfMsgOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs on the context captured by InvokeAsync, so handlers attached from a UI thread may
        ''' touch controls directly.
        ''' </summary>
        Private Sub OnGetStatusRoteadorBmfMsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusRoteadorBmfMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusRoteadorBmfMsgCompleted(Me, New GetStatusRoteadorBmfMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The three parameters become three child elements of the request, in the order p_msghb,
        ''' p_login, p_porta. The Boolean is written as the XML text true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetStatusRoteadorMsgLogin", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetStatusRoteadorMsgLogin(ByVal p_msghb As Boolean, ByVal p_login As String, ByVal p_porta As String) As String
            ' The array order must match this method's parameter order, because Invoke pairs
            ' values with parameters by position. Swapping p_login and p_porta would send each
            ' value in the other's element without any error.
            Dim results() As Object = Me.Invoke("GetStatusRoteadorMsgLogin", New Object() {p_msghb, p_login, p_porta})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetStatusRoteadorMsgLogin(ByVal p_msghb As Boolean, ByVal p_login As String, ByVal p_porta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin and Async variants repeat the same three-element array, so a change to the
            ' parameter list must be made in every one of them and in the synchronous method.
            Return Me.BeginInvoke("GetStatusRoteadorMsgLogin", New Object() {p_msghb, p_login, p_porta}, callback, asyncState)
        End Function

        Public Function EndGetStatusRoteadorMsgLogin(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetStatusRoteadorMsgLoginAsync(ByVal p_msghb As Boolean, ByVal p_login As String, ByVal p_porta As String)
            Me.GetStatusRoteadorMsgLoginAsync(p_msghb, p_login, p_porta, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy delegate caching as the parameterless operations; the parameters only travel
        ''' in the argument array.
        ''' </summary>
        Public Overloads Sub GetStatusRoteadorMsgLoginAsync(ByVal p_msghb As Boolean, ByVal p_login As String, ByVal p_porta As String, ByVal userState As Object)
            If (Me.GetStatusRoteadorMsgLoginOperationCompleted Is Nothing) Then
                Me.GetStatusRoteadorMsgLoginOperationCompleted = AddressOf Me.OnGetStatusRoteadorMsgLoginOperationCompleted
            End If
            Me.InvokeAsync("GetStatusRoteadorMsgLogin", New Object() {p_msghb, p_login, p_porta}, Me.GetStatusRoteadorMsgLoginOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raised once per InvokeAsync call, whether the call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetStatusRoteadorMsgLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusRoteadorMsgLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusRoteadorMsgLoginCompleted(Me, New GetStatusRoteadorMsgLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only p_msghb and p_login, unlike GetStatusRoteadorMsgLogin, which also sends
        ''' p_porta, so this request carries two child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetStatusRoteadorBmfMsgLogin", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetStatusRoteadorBmfMsgLogin(ByVal p_msghb As Boolean, ByVal p_login As String) As String
            ' Two-element argument array in declared order; adding a value here without adding a
            ' parameter would break the positional pairing.
            Dim results() As Object = Me.Invoke("GetStatusRoteadorBmfMsgLogin", New Object() {p_msghb, p_login})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetStatusRoteadorBmfMsgLogin(ByVal p_msghb As Boolean, ByVal p_login As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStatusRoteadorBmfMsgLogin", New Object() {p_msghb, p_login}, callback, asyncState)
        End Function

        Public Function EndGetStatusRoteadorBmfMsgLogin(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetStatusRoteadorBmfMsgLoginAsync(ByVal p_msghb As Boolean, ByVal p_login As String)
            Me.GetStatusRoteadorBmfMsgLoginAsync(p_msghb, p_login, Nothing)
        End Sub

        Public Overloads Sub GetStatusRoteadorBmfMsgLoginAsync(ByVal p_msghb As Boolean, ByVal p_login As String, ByVal userState As Object)
            ' The cached delegate belongs to this operation alone; sharing it with
            ' GetStatusRoteadorMsgLogin would raise the wrong event.
            If (Me.GetStatusRoteadorBmfMsgLoginOperationCompleted Is Nothing) Then
                Me.GetStatusRoteadorBmfMsgLoginOperationCompleted = AddressOf Me.OnGetStatusRoteadorBmfMsgLoginOperationCompleted
            End If
            Me.InvokeAsync("GetStatusRoteadorBmfMsgLogin", New Object() {p_msghb, p_login}, Me.GetStatusRoteadorBmfMsgLoginOperationCompleted, userState)
        End Sub

        Private Sub OnGetStatusRoteadorBmfMsgLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusRoteadorBmfMsgLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusRoteadorBmfMsgLoginCompleted(Me, New GetStatusRoteadorBmfMsgLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns SByte() rather than Byte(), so each element lies in the range -128 to 127. A
        ''' consumer that needs bytes must reinterpret them: -1 becomes 255 and -128 becomes 128.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSnapshotOrdens", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetSnapshotOrdens(ByVal p_params As String) As SByte()
            Dim results() As Object = Me.Invoke("GetSnapshotOrdens", New Object() {p_params})
            ' CType only changes the static type of the deserialized array; no element is
            ' converted.
            Return CType(results(0), SByte())
        End Function

        Public Function BeginGetSnapshotOrdens(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSnapshotOrdens", New Object() {p_params}, callback, asyncState)
        End Function

        Public Function EndGetSnapshotOrdens(ByVal asyncResult As System.IAsyncResult) As SByte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the same SByte() shape as the synchronous call, so the same reinterpretation
            ' applies.
            Return CType(results(0), SByte())
        End Function

        Public Overloads Sub GetSnapshotOrdensAsync(ByVal p_params As String)
            Me.GetSnapshotOrdensAsync(p_params, Nothing)
        End Sub

        Public Overloads Sub GetSnapshotOrdensAsync(ByVal p_params As String, ByVal userState As Object)
            If (Me.GetSnapshotOrdensOperationCompleted Is Nothing) Then
                Me.GetSnapshotOrdensOperationCompleted = AddressOf Me.OnGetSnapshotOrdensOperationCompleted
            End If
            Me.InvokeAsync("GetSnapshotOrdens", New Object() {p_params}, Me.GetSnapshotOrdensOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Handlers of the snapshot event receive the signed array inside the typed arguments and
        ''' must check Error first, since a failed call carries no array.
        ''' </summary>
        Private Sub OnGetSnapshotOrdensOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSnapshotOrdensCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSnapshotOrdensCompleted(Me, New GetSnapshotOrdensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' GetOrdensShort, GetOrdens and GetOrdensStop share one shape, a single string in and a
        ''' string out. Only the operation name selects which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetOrdensShort", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetOrdensShort(ByVal p_params As String) As String
            Dim results() As Object = Me.Invoke("GetOrdensShort", New Object() {p_params})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetOrdensShort(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Because GetOrdens and GetOrdensStop have the same signature, a wrong name string
            ' here would still compile and would silently call the other operation.
            Return Me.BeginInvoke("GetOrdensShort", New Object() {p_params}, callback, asyncState)
        End Function

        Public Function EndGetOrdensShort(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetOrdensShortAsync(ByVal p_params As String)
            Me.GetOrdensShortAsync(p_params, Nothing)
        End Sub

        Public Overloads Sub GetOrdensShortAsync(ByVal p_params As String, ByVal userState As Object)
            If (Me.GetOrdensShortOperationCompleted Is Nothing) Then
                Me.GetOrdensShortOperationCompleted = AddressOf Me.OnGetOrdensShortOperationCompleted
            End If
            Me.InvokeAsync("GetOrdensShort", New Object() {p_params}, Me.GetOrdensShortOperationCompleted, userState)
        End Sub

        Private Sub OnGetOrdensShortOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdensShortCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrdensShortCompleted(Me, New GetOrdensShortCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The parameter is sent as the text content of one child element named p_params; Nothing
        ''' and an empty string are serialized differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetOrdens", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetOrdens(ByVal p_params As String) As String
            Dim results() As Object = Me.Invoke("GetOrdens", New Object() {p_params})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetOrdens(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOrdens", New Object() {p_params}, callback, asyncState)
        End Function

        Public Function EndGetOrdens(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetOrdensAsync(ByVal p_params As String)
            Me.GetOrdensAsync(p_params, Nothing)
        End Sub

        Public Overloads Sub GetOrdensAsync(ByVal p_params As String, ByVal userState As Object)
            If (Me.GetOrdensOperationCompleted Is Nothing) Then
                Me.GetOrdensOperationCompleted = AddressOf Me.OnGetOrdensOperationCompleted
            End If
            ' A distinct userState per outstanding call lets handlers match results to requests
            ' when several queries run together.
            Me.InvokeAsync("GetOrdens", New Object() {p_params}, Me.GetOrdensOperationCompleted, userState)
        End Sub

        Private Sub OnGetOrdensOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdensCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrdensCompleted(Me, New GetOrdensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as GetOrdens; the action suffix alone distinguishes the two operations on
        ''' the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetOrdensStop", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetOrdensStop(ByVal p_params As String) As String
            Dim results() As Object = Me.Invoke("GetOrdensStop", New Object() {p_params})
            Return CType(results(0), String)
        End Function

        Public Function BeginGetOrdensStop(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOrdensStop", New Object() {p_params}, callback, asyncState)
        End Function

        Public Function EndGetOrdensStop(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetOrdensStopAsync(ByVal p_params As String)
            Me.GetOrdensStopAsync(p_params, Nothing)
        End Sub

        Public Overloads Sub GetOrdensStopAsync(ByVal p_params As String, ByVal userState As Object)
            If (Me.GetOrdensStopOperationCompleted Is Nothing) Then
                Me.GetOrdensStopOperationCompleted = AddressOf Me.OnGetOrdensStopOperationCompleted
            End If
            Me.InvokeAsync("GetOrdensStop", New Object() {p_params}, Me.GetOrdensStopOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Handlers must check Cancelled as well as Error, because a call cancelled through
        ''' CancelAsync still raises this event.
        ''' </summary>
        Private Sub OnGetOrdensStopOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdensStopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrdensStopCompleted(Me, New GetOrdensStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' p_ordens goes out as one array parameter, serialized as a wrapper element with one child
        ''' per string. An empty array sends an empty wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InsereOrdem", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function InsereOrdem(ByVal p_ordens() As String) As String
            ' Wrapping p_ordens in a one-element Object array is required. Passing the String
            ' array itself as the argument list would make Invoke read each string as a separate
            ' parameter, so {"a","b"} would count as two arguments and no longer match the single
            ' declared parameter.
            Dim results() As Object = Me.Invoke("InsereOrdem", New Object() {p_ordens})
            Return CType(results(0), String)
        End Function

        Public Function BeginInsereOrdem(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InsereOrdem", New Object() {p_ordens}, callback, asyncState)
        End Function

        Public Function EndInsereOrdem(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub InsereOrdemAsync(ByVal p_ordens() As String)
            Me.InsereOrdemAsync(p_ordens, Nothing)
        End Sub

        Public Overloads Sub InsereOrdemAsync(ByVal p_ordens() As String, ByVal userState As Object)
            If (Me.InsereOrdemOperationCompleted Is Nothing) Then
                Me.InsereOrdemOperationCompleted = AddressOf Me.OnInsereOrdemOperationCompleted
            End If
            ' Same one-element wrapping as the synchronous call, for the same reason.
            Me.InvokeAsync("InsereOrdem", New Object() {p_ordens}, Me.InsereOrdemOperationCompleted, userState)
        End Sub

        Private Sub OnInsereOrdemOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsereOrdemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsereOrdemCompleted(Me, New InsereOrdemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same payload shape as InsereOrdem; only the operation name and action
        ''' distinguish them, so callers must choose the method deliberately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InsereOrdemAgendada", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function InsereOrdemAgendada(ByVal p_ordens() As String) As String
            ' The array is again wrapped as a single argument; its strings are sent in array
            ' order.
            Dim results() As Object = Me.Invoke("InsereOrdemAgendada", New Object() {p_ordens})
            Return CType(results(0), String)
        End Function

        Public Function BeginInsereOrdemAgendada(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InsereOrdemAgendada", New Object() {p_ordens}, callback, asyncState)
        End Function

        Public Function EndInsereOrdemAgendada(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub InsereOrdemAgendadaAsync(ByVal p_ordens() As String)
            Me.InsereOrdemAgendadaAsync(p_ordens, Nothing)
        End Sub

        Public Overloads Sub InsereOrdemAgendadaAsync(ByVal p_ordens() As String, ByVal userState As Object)
            If (Me.InsereOrdemAgendadaOperationCompleted Is Nothing) Then
                Me.InsereOrdemAgendadaOperationCompleted = AddressOf Me.OnInsereOrdemAgendadaOperationCompleted
            End If
            Me.InvokeAsync("InsereOrdemAgendada", New Object() {p_ordens}, Me.InsereOrdemAgendadaOperationCompleted, userState)
        End Sub

        Private Sub OnInsereOrdemAgendadaOperationCompleted(ByVal arg As Object)
            ' Guards the event as in the other callbacks; without a handler, the outcome of the
            ' insertion is discarded without notice.
            If (Not (Me.InsereOrdemAgendadaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsereOrdemAgendadaCompleted(Me, New InsereOrdemAgendadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocks the caller for the whole round trip, like the other synchronous members, and
        ''' throws on a fault instead of returning an error value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetOrdensAgendada", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetOrdensAgendada(ByVal p_params As String) As String
            Dim results() As Object = Me.Invoke("GetOrdensAgendada", New Object() {p_params})
            ' Returns the response text unchanged; any parsing of it is up to the caller.
            Return CType(results(0), String)
        End Function
    End Class
End Namespace
