' Passes string and string-array arguments to operations of a SOAP web service, one family of
' methods per operation, all through the SoapHttpClientProtocol base class. Most operations come
' in three forms. The first is a blocking call through Invoke. The second is a Begin/End pair on
' the IAsyncResult pattern. The third is a pair of XxxAsync overloads that report through a
' XxxCompleted event. On that event path, a per-operation delegate field is created on first use
' and then reused as the callback for InvokeAsync, and a private OnXxxOperationCompleted handler
' turns the generic InvokeCompletedEventArgs into typed event args. Every shown reply is read as
' element 0 of the returned object array and cast to String.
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
        ''' Starts the request without blocking. The operation name string must match the name of
        ''' this class's method that carries the SoapDocumentMethodAttribute, because the protocol
        ''' looks up the SOAP action, namespaces and serializers by that name. Renaming that method
        ''' without changing this string makes the call fail.
        ''' </summary>
        Public Function BeginGetOrdensAgendada(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOrdensAgendada", New Object() {p_params}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the reply if it has not arrived yet. It rethrows any failure of the
        ''' call, such as a SoapException for a server fault, here rather than in Begin. Pass only
        ''' the IAsyncResult that BeginGetOrdensAgendada returned.
        ''' </summary>
        Public Function EndGetOrdensAgendada(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The array holds the return value first, followed by any out values. With a single
            ' string result, index 0 is the whole reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Such calls cannot be told apart in the completed event or
        ''' cancelled one by one with CancelAsync, so use the two-argument overload when several
        ''' calls may be pending at once.
        ''' </summary>
        Public Overloads Sub GetOrdensAgendadaAsync(ByVal p_params As String)
            Me.GetOrdensAgendadaAsync(p_params, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The outcome arrives later through GetOrdensAgendadaCompleted, raised on
        ''' the synchronization context that was current when this method was called, for example
        ''' the UI thread of a forms application.
        ''' </summary>
        Public Overloads Sub GetOrdensAgendadaAsync(ByVal p_params As String, ByVal userState As Object)
            ' The delegate is built on first use and stored in the field, so later calls reuse one
            ' instance instead of creating a new delegate each time.
            If (Me.GetOrdensAgendadaOperationCompleted Is Nothing) Then
                Me.GetOrdensAgendadaOperationCompleted = AddressOf Me.OnGetOrdensAgendadaOperationCompleted
            End If
            ' userState passes through unchanged into the completed event args, so a handler can
            ' match each reply to the request that produced it. The same object is what
            ' CancelAsync takes to cancel this call.
            Me.InvokeAsync("GetOrdensAgendada", New Object() {p_params}, Me.GetOrdensAgendadaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync hands this callback an InvokeCompletedEventArgs typed as Object, and the
        ''' cast below relies on that.
        ''' </summary>
        Private Sub OnGetOrdensAgendadaOperationCompleted(ByVal arg As Object)
            ' GetOrdensAgendadaCompletedEvent is the backing field that VB generates for the
            ' event. It is Nothing while no handler is attached, and in that case the outcome is
            ' dropped without building any event args.
            If (Not (Me.GetOrdensAgendadaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed args. Handlers
                ' should check Error and Cancelled before reading the reply.
                RaiseEvent GetOrdensAgendadaCompleted(Me, New GetOrdensAgendadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped style sends the parameters as child elements of one element
        ''' named after the operation, serialized by XmlSerializer without SOAP encoding. So the
        ''' parameter name p_ordens becomes the element name the server reads, and renaming the
        ''' parameter changes the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/CancelaOrdemAgendada", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelaOrdemAgendada(ByVal p_ordens() As String) As String
            ' Blocks the calling thread until the response arrives or the Timeout property
            ' expires. A server fault surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("CancelaOrdemAgendada", New Object() {p_ordens})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The array is wrapped as a single element of the argument list. Passed bare, the String()
        ''' would convert to Object() by array covariance, and each string would be taken as a
        ''' separate parameter.
        ''' </summary>
        Public Function BeginCancelaOrdemAgendada(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CancelaOrdemAgendada", New Object() {p_ordens}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply arrives as one string. Any structure inside it is left to the caller, since
        ''' nothing here parses it.
        ''' </summary>
        Public Function EndCancelaOrdemAgendada(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so only one such call should be pending if handlers need to
        ''' know which request finished.
        ''' </summary>
        Public Overloads Sub CancelaOrdemAgendadaAsync(ByVal p_ordens() As String)
            Me.CancelaOrdemAgendadaAsync(p_ordens, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup and context capture as the other Async methods, but
        ''' uses its own field. Completions of different operations therefore never reach each
        ''' other's handlers.
        ''' </summary>
        Public Overloads Sub CancelaOrdemAgendadaAsync(ByVal p_ordens() As String, ByVal userState As Object)
            If (Me.CancelaOrdemAgendadaOperationCompleted Is Nothing) Then
                Me.CancelaOrdemAgendadaOperationCompleted = AddressOf Me.OnCancelaOrdemAgendadaOperationCompleted
            End If
            Me.InvokeAsync("CancelaOrdemAgendada", New Object() {p_ordens}, Me.CancelaOrdemAgendadaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelaOrdemAgendadaOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to CancelaOrdemAgendadaCompleted, the outcome, including
            ' any error, goes unobserved.
            If (Not (Me.CancelaOrdemAgendadaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelaOrdemAgendadaCompleted(Me, New CancelaOrdemAgendadaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action differs for each operation, while the request and response namespaces
        ''' are shared by all of them. A server that dispatches on the SOAPAction header needs this
        ''' value to match its own declaration exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InsereOrdemTravas", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsereOrdemTravas(ByVal p_ordens() As String) As String
            ' The whole array travels as one parameter, and its strings are serialized in array
            ' order.
            Dim results() As Object = Me.Invoke("InsereOrdemTravas", New Object() {p_ordens})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginInsereOrdemTravas(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Reuses the metadata of the attributed InsereOrdemTravas method by name, so Begin,
            ' the sync call and InsereOrdemTravasAsync all send identical messages.
            Return Me.BeginInvoke("InsereOrdemTravas", New Object() {p_ordens}, callback, asyncState)
        End Function
        
        Public Function EndInsereOrdemTravas(ByVal asyncResult As System.IAsyncResult) As String
            ' Call this exactly once per Begin call. That single call is where both the result and
            ' any exception surface.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub InsereOrdemTravasAsync(ByVal p_ordens() As String)
            ' The single-argument overload delegates to the overload below. All setup happens
            ' there.
            Me.InsereOrdemTravasAsync(p_ordens, Nothing)
        End Sub
        
        Public Overloads Sub InsereOrdemTravasAsync(ByVal p_ordens() As String, ByVal userState As Object)
            ' The null test is not synchronized. Two threads making the first call together may
            ' each create a delegate, and both delegates point at the same handler.
            If (Me.InsereOrdemTravasOperationCompleted Is Nothing) Then
                Me.InsereOrdemTravasOperationCompleted = AddressOf Me.OnInsereOrdemTravasOperationCompleted
            End If
            Me.InvokeAsync("InsereOrdemTravas", New Object() {p_ordens}, Me.InsereOrdemTravasOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsereOrdemTravasOperationCompleted(ByVal arg As Object)
            ' Raised on the captured context, so a handler attached from a UI thread can touch
            ' controls directly.
            If (Not (Me.InsereOrdemTravasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsereOrdemTravasCompleted(Me, New InsereOrdemTravasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes three separate string parameters. Each one is serialized as its own
        ''' child element, named p_codcli, p_papel and p_trava.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustodiaPapelClienteTrava", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustodiaPapelClienteTrava(ByVal p_codcli As String, ByVal p_papel As String, ByVal p_trava As String) As String
            ' The order inside the object array must follow the parameter order of the attributed
            ' method, because Invoke maps the values positionally onto that signature.
            Dim results() As Object = Me.Invoke("GetCustodiaPapelClienteTrava", New Object() {p_codcli, p_papel, p_trava})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustodiaPapelClienteTrava(ByVal p_codcli As String, ByVal p_papel As String, ByVal p_trava As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keeps the same three-value order as the sync call, then appends the callback and
            ' state that BeginInvoke takes separately.
            Return Me.BeginInvoke("GetCustodiaPapelClienteTrava", New Object() {p_codcli, p_papel, p_trava}, callback, asyncState)
        End Function
        
        Public Function EndGetCustodiaPapelClienteTrava(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casting to String fails if the reply element holds anything else. With Option Strict
            ' Off, CType still performs the conversion at run time.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustodiaPapelClienteTravaAsync(ByVal p_codcli As String, ByVal p_papel As String, ByVal p_trava As String)
            ' Forwards all three arguments plus Nothing as userState.
            Me.GetCustodiaPapelClienteTravaAsync(p_codcli, p_papel, p_trava, Nothing)
        End Sub
        
        Public Overloads Sub GetCustodiaPapelClienteTravaAsync(ByVal p_codcli As String, ByVal p_papel As String, ByVal p_trava As String, ByVal userState As Object)
            If (Me.GetCustodiaPapelClienteTravaOperationCompleted Is Nothing) Then
                Me.GetCustodiaPapelClienteTravaOperationCompleted = AddressOf Me.OnGetCustodiaPapelClienteTravaOperationCompleted
            End If
            ' The argument array is built anew on each call, so changing the caller's strings
            ' afterwards cannot alter a request already sent.
            Me.InvokeAsync("GetCustodiaPapelClienteTrava", New Object() {p_codcli, p_papel, p_trava}, Me.GetCustodiaPapelClienteTravaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustodiaPapelClienteTravaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustodiaPapelClienteTravaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the same four values as every other operation's args. Only
                ' the event and args type differ.
                RaiseEvent GetCustodiaPapelClienteTravaCompleted(Me, New GetCustodiaPapelClienteTravaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and parameter name here must match the server's definition. Any mismatch
        ''' is reported as a fault or an empty parameter on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InsereOrdemStop", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsereOrdemStop(ByVal p_ordens() As String) As String
            ' Sends the array of strings as the single p_ordens parameter.
            Dim results() As Object = Me.Invoke("InsereOrdemStop", New Object() {p_ordens})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginInsereOrdemStop(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors InsereOrdemStop exactly, differing only in when the caller waits for the
            ' result.
            Return Me.BeginInvoke("InsereOrdemStop", New Object() {p_ordens}, callback, asyncState)
        End Function
        
        Public Function EndInsereOrdemStop(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks if the request is still running. Call it from the callback passed to Begin to
            ' avoid tying up a thread.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub InsereOrdemStopAsync(ByVal p_ordens() As String)
            Me.InsereOrdemStopAsync(p_ordens, Nothing)
        End Sub
        
        Public Overloads Sub InsereOrdemStopAsync(ByVal p_ordens() As String, ByVal userState As Object)
            ' Assigns the delegate once per proxy instance and reuses it for every later
            ' InsereOrdemStopAsync call.
            If (Me.InsereOrdemStopOperationCompleted Is Nothing) Then
                Me.InsereOrdemStopOperationCompleted = AddressOf Me.OnInsereOrdemStopOperationCompleted
            End If
            Me.InvokeAsync("InsereOrdemStop", New Object() {p_ordens}, Me.InsereOrdemStopOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsereOrdemStopOperationCompleted(ByVal arg As Object)
            ' The completed event is raised only when at least one subscriber exists.
            If (Not (Me.InsereOrdemStopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsereOrdemStopCompleted(Me, New InsereOrdemStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its request shape with CancelaOrdemAgendada and CancelaOrdemStop, a single
        ''' string-array parameter named p_ordens, but each is a distinct operation with its own
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/CancelaOrdem", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelaOrdem(ByVal p_ordens() As String) As String
            ' The array must be wrapped so the service sees one parameter.
            Dim results() As Object = Me.Invoke("CancelaOrdem", New Object() {p_ordens})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCancelaOrdem(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback is invoked when the reply arrives. asyncState comes back as the AsyncState
            ' of the IAsyncResult.
            Return Me.BeginInvoke("CancelaOrdem", New Object() {p_ordens}, callback, asyncState)
        End Function
        
        Public Function EndCancelaOrdem(ByVal asyncResult As System.IAsyncResult) As String
            ' Any transport or SOAP failure of BeginCancelaOrdem is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CancelaOrdemAsync(ByVal p_ordens() As String)
            Me.CancelaOrdemAsync(p_ordens, Nothing)
        End Sub
        
        Public Overloads Sub CancelaOrdemAsync(ByVal p_ordens() As String, ByVal userState As Object)
            ' Creates the completion delegate lazily, as the other operations do.
            If (Me.CancelaOrdemOperationCompleted Is Nothing) Then
                Me.CancelaOrdemOperationCompleted = AddressOf Me.OnCancelaOrdemOperationCompleted
            End If
            Me.InvokeAsync("CancelaOrdem", New Object() {p_ordens}, Me.CancelaOrdemOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelaOrdemOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.CancelaOrdemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelaOrdemCompleted(Me, New CancelaOrdemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the cancel and insert operations, this one takes a single string named p_ordem
        ''' instead of an array. Callers must send one order per call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/AlteraOrdem", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AlteraOrdem(ByVal p_ordem As String) As String
            ' One string goes in and one string comes back through element 0.
            Dim results() As Object = Me.Invoke("AlteraOrdem", New Object() {p_ordem})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAlteraOrdem(ByVal p_ordem As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same operation name as the sync call, so both share the attribute's action and
            ' namespaces.
            Return Me.BeginInvoke("AlteraOrdem", New Object() {p_ordem}, callback, asyncState)
        End Function
        
        Public Function EndAlteraOrdem(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows the failure of the call, if there was one, when the result is collected.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AlteraOrdemAsync(ByVal p_ordem As String)
            Me.AlteraOrdemAsync(p_ordem, Nothing)
        End Sub
        
        Public Overloads Sub AlteraOrdemAsync(ByVal p_ordem As String, ByVal userState As Object)
            ' Reuses the stored delegate after the first call.
            If (Me.AlteraOrdemOperationCompleted Is Nothing) Then
                Me.AlteraOrdemOperationCompleted = AddressOf Me.OnAlteraOrdemOperationCompleted
            End If
            Me.InvokeAsync("AlteraOrdem", New Object() {p_ordem}, Me.AlteraOrdemOperationCompleted, userState)
        End Sub
        
        Private Sub OnAlteraOrdemOperationCompleted(ByVal arg As Object)
            ' Skips building the args when no handler is attached.
            If (Not (Me.AlteraOrdemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AlteraOrdemCompleted(Me, New AlteraOrdemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-string operation, like AlteraOrdem, but bound to its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/AlteraOrdemStop", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AlteraOrdemStop(ByVal p_ordem As String) As String
            ' Sends p_ordem as the only child element of the wrapper.
            Dim results() As Object = Me.Invoke("AlteraOrdemStop", New Object() {p_ordem})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAlteraOrdemStop(ByVal p_ordem As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call and returns the handle that EndAlteraOrdemStop needs.
            Return Me.BeginInvoke("AlteraOrdemStop", New Object() {p_ordem}, callback, asyncState)
        End Function
        
        Public Function EndAlteraOrdemStop(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AlteraOrdemStopAsync(ByVal p_ordem As String)
            ' Forwards with Nothing as the state.
            Me.AlteraOrdemStopAsync(p_ordem, Nothing)
        End Sub
        
        Public Overloads Sub AlteraOrdemStopAsync(ByVal p_ordem As String, ByVal userState As Object)
            ' Initialized once per proxy, like the other operation delegates.
            If (Me.AlteraOrdemStopOperationCompleted Is Nothing) Then
                Me.AlteraOrdemStopOperationCompleted = AddressOf Me.OnAlteraOrdemStopOperationCompleted
            End If
            Me.InvokeAsync("AlteraOrdemStop", New Object() {p_ordem}, Me.AlteraOrdemStopOperationCompleted, userState)
        End Sub
        
        Private Sub OnAlteraOrdemStopOperationCompleted(ByVal arg As Object)
            ' No event args are built when nothing listens.
            If (Not (Me.AlteraOrdemStopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AlteraOrdemStopCompleted(Me, New AlteraOrdemStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an array, as CancelaOrdem does, but targets a different SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/CancelaOrdemStop", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelaOrdemStop(ByVal p_ordens() As String) As String
            ' The array is sent as one parameter.
            Dim results() As Object = Me.Invoke("CancelaOrdemStop", New Object() {p_ordens})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginCancelaOrdemStop(ByVal p_ordens() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CancelaOrdemStop", New Object() {p_ordens}, callback, asyncState)
        End Function
        
        Public Function EndCancelaOrdemStop(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns the string reply or rethrows the call's failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CancelaOrdemStopAsync(ByVal p_ordens() As String)
            Me.CancelaOrdemStopAsync(p_ordens, Nothing)
        End Sub
        
        Public Overloads Sub CancelaOrdemStopAsync(ByVal p_ordens() As String, ByVal userState As Object)
            ' The delegate field is set only on the first call.
            If (Me.CancelaOrdemStopOperationCompleted Is Nothing) Then
                Me.CancelaOrdemStopOperationCompleted = AddressOf Me.OnCancelaOrdemStopOperationCompleted
            End If
            Me.InvokeAsync("CancelaOrdemStop", New Object() {p_ordens}, Me.CancelaOrdemStopOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelaOrdemStopOperationCompleted(ByVal arg As Object)
            ' The completion is raised only to existing subscribers.
            If (Not (Me.CancelaOrdemStopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelaOrdemStopCompleted(Me, New CancelaOrdemStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string parameter named p_params. The service reads that element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetContEmprestimo", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContEmprestimo(ByVal p_params As String) As String
            ' Blocks until the service replies with the string in element 0.
            Dim results() As Object = Me.Invoke("GetContEmprestimo", New Object() {p_params})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetContEmprestimo(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The non-blocking start of the same operation.
            Return Me.BeginInvoke("GetContEmprestimo", New Object() {p_params}, callback, asyncState)
        End Function
        
        Public Function EndGetContEmprestimo(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and returns the reply. Exceptions from the call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetContEmprestimoAsync(ByVal p_params As String)
            Me.GetContEmprestimoAsync(p_params, Nothing)
        End Sub
        
        Public Overloads Sub GetContEmprestimoAsync(ByVal p_params As String, ByVal userState As Object)
            ' Builds the callback delegate lazily on first use.
            If (Me.GetContEmprestimoOperationCompleted Is Nothing) Then
                Me.GetContEmprestimoOperationCompleted = AddressOf Me.OnGetContEmprestimoOperationCompleted
            End If
            Me.InvokeAsync("GetContEmprestimo", New Object() {p_params}, Me.GetContEmprestimoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetContEmprestimoOperationCompleted(ByVal arg As Object)
            ' The event fires only if at least one handler is attached.
            If (Not (Me.GetContEmprestimoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetContEmprestimoCompleted(Me, New GetContEmprestimoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same single p_params string shape as GetContEmprestimo, but uses its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetPedEmprestimo", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPedEmprestimo(ByVal p_params As String) As String
            ' Sends p_params and reads the string reply at index 0.
            Dim results() As Object = Me.Invoke("GetPedEmprestimo", New Object() {p_params})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetPedEmprestimo(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin/End form for callers that manage their own IAsyncResult.
            Return Me.BeginInvoke("GetPedEmprestimo", New Object() {p_params}, callback, asyncState)
        End Function
        
        Public Function EndGetPedEmprestimo(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the call started by BeginGetPedEmprestimo and returns its string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetPedEmprestimoAsync(ByVal p_params As String)
            Me.GetPedEmprestimoAsync(p_params, Nothing)
        End Sub
        
        Public Overloads Sub GetPedEmprestimoAsync(ByVal p_params As String, ByVal userState As Object)
            ' Initializes the delegate once and then reuses it.
            If (Me.GetPedEmprestimoOperationCompleted Is Nothing) Then
                Me.GetPedEmprestimoOperationCompleted = AddressOf Me.OnGetPedEmprestimoOperationCompleted
            End If
            Me.InvokeAsync("GetPedEmprestimo", New Object() {p_params}, Me.GetPedEmprestimoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPedEmprestimoOperationCompleted(ByVal arg As Object)
            ' Discards the outcome when nobody has subscribed.
            If (Not (Me.GetPedEmprestimoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPedEmprestimoCompleted(Me, New GetPedEmprestimoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the order insert operations, this one takes a single string named p_ofertas
        ''' rather than an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InsereOfrEmprestimo", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsereOfrEmprestimo(ByVal p_ofertas As String) As String
            ' Passes p_ofertas as the only parameter and returns the string reply.
            Dim results() As Object = Me.Invoke("InsereOfrEmprestimo", New Object() {p_ofertas})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginInsereOfrEmprestimo(ByVal p_ofertas As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking the caller.
            Return Me.BeginInvoke("InsereOfrEmprestimo", New Object() {p_ofertas}, callback, asyncState)
        End Function
        
        Public Function EndInsereOfrEmprestimo(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits if needed, then returns the reply or rethrows the failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub InsereOfrEmprestimoAsync(ByVal p_ofertas As String)
            ' Delegates with Nothing as userState. Completion is reported through the two-argument
            ' overload's callback path, like every other Async method.
            Me.InsereOfrEmprestimoAsync(p_ofertas, Nothing)
        End Sub
        
    End Class
    
End Namespace
