' Calls remote SOAP operations that return strings, string arrays or signed-byte arrays, through
' the SoapHttpClientProtocol base. Each operation comes in three shapes: a blocking function, a
' Begin/End pair, and an event-based Async method whose completion raises a typed Completed event.
' Every shape passes the operation name and an object array of arguments into the same base class,
' so that name string and the argument order must agree with the attributed synchronous function.
' Each Async method creates its completion delegate once and keeps it in a field for reuse, and
' its results reach callers only through the event declared for that operation.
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
        ''' Completion events for the event-based Async calls, raised from the matching
        ''' On...OperationCompleted handlers. Subscription is checked when the call finishes, not
        ''' when it starts, so a handler attached after calling the Async method still receives the
        ''' result. Handlers get this client as sender plus an args object holding the results,
        ''' error, cancelled flag and user state.
        ''' </summary>
        Public Event GetCustodiaPapelClienteCompleted As GetCustodiaPapelClienteCompletedEventHandler
        
        ''' <summary>
        ''' For each of these declarations Visual Basic creates a hidden field named after the event
        ''' with Event appended. The completion handlers below test that field to learn whether
        ''' anyone has subscribed.
        ''' </summary>
        Public Event GetFinanceiroDisponivelClienteCompleted As GetFinanceiroDisponivelClienteCompletedEventHandler
        
        Public Event GetSaldoDisponivelClienteCompleted As GetSaldoDisponivelClienteCompletedEventHandler
        
        Public Event GetSubContasCompleted As GetSubContasCompletedEventHandler
        
        Public Event GetSubContasCompactadoCompleted As GetSubContasCompactadoCompletedEventHandler
        
        Public Event GetSubContasShortCompleted As GetSubContasShortCompletedEventHandler
        
        Public Event GetSubContasAssOrdCompleted As GetSubContasAssOrdCompletedEventHandler
        
        Public Event GetExecucoesOrdemCompleted As GetExecucoesOrdemCompletedEventHandler
        
        Public Event GetDetalhesOrdemCompleted As GetDetalhesOrdemCompletedEventHandler
        
        Public Event GetResumoOrdemCompleted As GetResumoOrdemCompletedEventHandler
        
        Public Event GetResumoOrdemBmfCompleted As GetResumoOrdemBmfCompletedEventHandler
        
        Public Event GetDicionarioPapelCompleted As GetDicionarioPapelCompletedEventHandler
        
        Public Event GetOfertasPubCompleted As GetOfertasPubCompletedEventHandler
        
        Public Event InserePedOfertaPubCompleted As InserePedOfertaPubCompletedEventHandler
        
        Public Event AlteraPedOfertaPubCompleted As AlteraPedOfertaPubCompletedEventHandler
        
        Public Event ExcluiPedOfertaPubCompleted As ExcluiPedOfertaPubCompletedEventHandler
        
        Public Event ValidaPedOfertaPubCompleted As ValidaPedOfertaPubCompletedEventHandler
        
        Public Event DesvalidaPedOfertaPubCompleted As DesvalidaPedOfertaPubCompletedEventHandler
        
        Public Event ValidaLimPedOfrPubCompleted As ValidaLimPedOfrPubCompletedEventHandler
        
        Public Event InsereOfertaCompleted As InsereOfertaCompletedEventHandler
        
        Public Event AlteraOfertaCompleted As AlteraOfertaCompletedEventHandler
        
        Public Event ExcluiOfertaCompleted As ExcluiOfertaCompletedEventHandler
        
        Public Event GetOfertasCompleted As GetOfertasCompletedEventHandler
        
        Public Event GetItemOfertaCompleted As GetItemOfertaCompletedEventHandler
        
        Public Event GetPedidoOfertaCompleted As GetPedidoOfertaCompletedEventHandler
        
        Public Event GetItemPedOfertaCompleted As GetItemPedOfertaCompletedEventHandler
        
        Public Event AssociaPDFOfertaCompleted As AssociaPDFOfertaCompletedEventHandler
        
        Public Event ResultadoOfertaCompleted As ResultadoOfertaCompletedEventHandler
        
        Public Event GetResultOfertasCompleted As GetResultOfertasCompletedEventHandler
        
        Public Event GetItemPDFOfertaCompleted As GetItemPDFOfertaCompletedEventHandler
        
        Public Event GetExecucoesClienteCompleted As GetExecucoesClienteCompletedEventHandler
        
        Public Event GetExecucoesDiaClienteCompleted As GetExecucoesDiaClienteCompletedEventHandler
        
        Public Event GetSaldoCompleted As GetSaldoCompletedEventHandler
        
        Public Event GetSaldoBMFCompleted As GetSaldoBMFCompletedEventHandler
        
        Public Event GetCustodiaPapelClienteBMFCompleted As GetCustodiaPapelClienteBMFCompletedEventHandler
        
        Public Event GetFaturaCompleted As GetFaturaCompletedEventHandler
        
        Public Event GetAssessoresCompleted As GetAssessoresCompletedEventHandler
        
        Public Event GetExtratoCompleted As GetExtratoCompletedEventHandler
        
        Public Event GetTravasCompleted As GetTravasCompletedEventHandler
        
        Public Event GetVencOpcCompleted As GetVencOpcCompletedEventHandler
        
        ''' <summary>
        ''' Starts InsereOfrEmprestimo without blocking and returns at once. The base InvokeAsync
        ''' reports completion through the SynchronizationContext captured at call time, so in a UI
        ''' application the event arrives on the calling UI thread. userState comes back unchanged
        ''' in the event args and is the value CancelAsync takes to cancel this particular call.
        ''' </summary>
        Public Overloads Sub InsereOfrEmprestimoAsync(ByVal p_ofertas As String, ByVal userState As Object)
            ' The delegate is created on first use and cached in the field for later calls. The
            ' test is only lazy initialization: it does not serialize calls, and several requests
            ' may be in flight at once, all sharing this one delegate.
            If (Me.InsereOfrEmprestimoOperationCompleted Is Nothing) Then
                Me.InsereOfrEmprestimoOperationCompleted = AddressOf Me.OnInsereOfrEmprestimoOperationCompleted
            End If
            ' The name string must match an attributed method on this class, because the base
            ' class finds the SOAP action and namespaces by that name. p_ofertas becomes the
            ' single wrapped parameter of the request.
            Me.InvokeAsync("InsereOfrEmprestimo", New Object() {p_ofertas}, Me.InsereOfrEmprestimoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes, whether it succeeded, failed with a
        ''' fault or network error, or was cancelled. arg is expected to be the
        ''' InvokeCompletedEventArgs describing that outcome.
        ''' </summary>
        Private Sub OnInsereOfrEmprestimoOperationCompleted(ByVal arg As Object)
            ' With no subscriber the backing field is Nothing, and the outcome is dropped without
            ' building a typed args object. A failed call with no handler therefore goes
            ' unnoticed.
            If (Not (Me.InsereOfrEmprestimoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the response, with the return value at
                ' index 0. Error carries the exception instead of throwing it, and Cancelled is
                ' set when CancelAsync stopped the call. All four values pass straight through to
                ' the typed args.
                RaiseEvent InsereOfrEmprestimoCompleted(Me, New InsereOfrEmprestimoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the request body is one element named after the
        ''' operation in the given request namespace, holding a p_papel child. Renaming the
        ''' parameter changes the element name on the wire, so the server would no longer find the
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetDadosPapel", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDadosPapel(ByVal p_papel As String) As String
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault surfaces
            ' here as a SoapException and transport failures as a WebException, so callers of the
            ' synchronous form must catch them.
            Dim results() As Object = Me.Invoke("GetDadosPapel", New Object() {p_papel})
            ' Invoke returns the return value first, followed by any out values. CType of Nothing
            ' gives Nothing, so an absent result returns Nothing, while a payload of another type
            ' would throw InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The callback runs on whatever thread completes the request, not on the caller's context.
        ''' The IAsyncResult returned here must be passed to EndGetDadosPapel to get the value.
        ''' </summary>
        Public Function BeginGetDadosPapel(ByVal p_papel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDadosPapel", New Object() {p_papel}, callback, asyncState)
        End Function
        
        Public Function EndGetDadosPapel(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not finished yet. It rethrows any exception from the
            ' call at this point, inside the caller's End call rather than in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Callers that need to tell concurrent calls apart, or cancel
        ''' one of them, should use the overload that takes a state object.
        ''' </summary>
        Public Overloads Sub GetDadosPapelAsync(ByVal p_papel As String)
            Me.GetDadosPapelAsync(p_papel, Nothing)
        End Sub
        
        Public Overloads Sub GetDadosPapelAsync(ByVal p_papel As String, ByVal userState As Object)
            ' Same lazy caching as the other Async methods; the delegate stays in the field for
            ' the lifetime of this client instance.
            If (Me.GetDadosPapelOperationCompleted Is Nothing) Then
                Me.GetDadosPapelOperationCompleted = AddressOf Me.OnGetDadosPapelOperationCompleted
            End If
            ' The argument array is matched by position against the parameters of GetDadosPapel,
            ' whose attribute supplies the action and namespaces for this async form as well.
            Me.InvokeAsync("GetDadosPapel", New Object() {p_papel}, Me.GetDadosPapelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDadosPapelOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to GetDadosPapelCompleted.
            If (Not (Me.GetDadosPapelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Example: GetDadosPapelAsync(p, token) ends here with UserState equal to token. A
                ' handler serving several concurrent lookups can use it to match each result to
                ' its request.
                RaiseEvent GetDadosPapelCompleted(Me, New GetDadosPapelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation: GetCustAberCli(c) becomes Invoke("GetCustAberCli", {c}), and
        ''' the first element of the reply is returned as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustAberCli", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustAberCli(ByVal p_codcli As String) As String
            Dim results() As Object = Me.Invoke("GetCustAberCli", New Object() {p_codcli})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustAberCli(ByVal p_codcli As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same name and argument array as the synchronous call, so both forms send
            ' identical requests.
            Return Me.BeginInvoke("GetCustAberCli", New Object() {p_codcli}, callback, asyncState)
        End Function
        
        Public Function EndGetCustAberCli(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustAberCliAsync(ByVal p_codcli As String)
            Me.GetCustAberCliAsync(p_codcli, Nothing)
        End Sub
        
        Public Overloads Sub GetCustAberCliAsync(ByVal p_codcli As String, ByVal userState As Object)
            ' Delegate cached per operation; each operation has its own field, so handlers for
            ' different operations never mix.
            If (Me.GetCustAberCliOperationCompleted Is Nothing) Then
                Me.GetCustAberCliOperationCompleted = AddressOf Me.OnGetCustAberCliOperationCompleted
            End If
            Me.InvokeAsync("GetCustAberCli", New Object() {p_codcli}, Me.GetCustAberCliOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustAberCliOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustAberCliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustAberCliCompleted(Me, New GetCustAberCliCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from GetCustAberCli only in the operation name and SOAP action. Arguments and
        ''' result type are the same, so the method called decides which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustAberCliBMF", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustAberCliBMF(ByVal p_codcli As String) As String
            Dim results() As Object = Me.Invoke("GetCustAberCliBMF", New Object() {p_codcli})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustAberCliBMF(ByVal p_codcli As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustAberCliBMF", New Object() {p_codcli}, callback, asyncState)
        End Function
        
        Public Function EndGetCustAberCliBMF(ByVal asyncResult As System.IAsyncResult) As String
            ' Returns Nothing if the response carried no value, as in the synchronous form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustAberCliBMFAsync(ByVal p_codcli As String)
            Me.GetCustAberCliBMFAsync(p_codcli, Nothing)
        End Sub
        
        Public Overloads Sub GetCustAberCliBMFAsync(ByVal p_codcli As String, ByVal userState As Object)
            If (Me.GetCustAberCliBMFOperationCompleted Is Nothing) Then
                Me.GetCustAberCliBMFOperationCompleted = AddressOf Me.OnGetCustAberCliBMFOperationCompleted
            End If
            ' Posts the request and returns. The outcome is reported only through
            ' GetCustAberCliBMFCompleted.
            Me.InvokeAsync("GetCustAberCliBMF", New Object() {p_codcli}, Me.GetCustAberCliBMFOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustAberCliBMFOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustAberCliBMFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustAberCliBMFCompleted(Me, New GetCustAberCliBMFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument operation. The array {p_assessor, p_papel} is serialized in this order
        ''' under these element names, so swapping the values at a call site sends each one under
        ''' the other name without any error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustAberAss", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustAberAss(ByVal p_assessor As String, ByVal p_papel As String) As String
            Dim results() As Object = Me.Invoke("GetCustAberAss", New Object() {p_assessor, p_papel})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustAberAss(ByVal p_assessor As String, ByVal p_papel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form builds the same two-element array; the order must stay identical to
            ' the synchronous function's parameters.
            Return Me.BeginInvoke("GetCustAberAss", New Object() {p_assessor, p_papel}, callback, asyncState)
        End Function
        
        Public Function EndGetCustAberAss(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustAberAssAsync(ByVal p_assessor As String, ByVal p_papel As String)
            Me.GetCustAberAssAsync(p_assessor, p_papel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both strings are captured into the array when the call starts; later changes to the
        ''' caller's variables do not affect the request already posted.
        ''' </summary>
        Public Overloads Sub GetCustAberAssAsync(ByVal p_assessor As String, ByVal p_papel As String, ByVal userState As Object)
            If (Me.GetCustAberAssOperationCompleted Is Nothing) Then
                Me.GetCustAberAssOperationCompleted = AddressOf Me.OnGetCustAberAssOperationCompleted
            End If
            Me.InvokeAsync("GetCustAberAss", New Object() {p_assessor, p_papel}, Me.GetCustAberAssOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustAberAssOperationCompleted(ByVal arg As Object)
            ' Nothing happens here unless GetCustAberAssCompleted has a subscriber at completion
            ' time.
            If (Not (Me.GetCustAberAssCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustAberAssCompleted(Me, New GetCustAberAssCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes both p_codcli and p_papel, unlike GetCustodiaPapelCliente below, which sends only
        ''' p_codcli.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustodiaPapel", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustodiaPapel(ByVal p_codcli As String, ByVal p_papel As String) As String
            Dim results() As Object = Me.Invoke("GetCustodiaPapel", New Object() {p_codcli, p_papel})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustodiaPapel(ByVal p_codcli As String, ByVal p_papel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Two arguments in the same order as the synchronous function, as the base class
            ' matches them by position.
            Return Me.BeginInvoke("GetCustodiaPapel", New Object() {p_codcli, p_papel}, callback, asyncState)
        End Function
        
        Public Function EndGetCustodiaPapel(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustodiaPapelAsync(ByVal p_codcli As String, ByVal p_papel As String)
            Me.GetCustodiaPapelAsync(p_codcli, p_papel, Nothing)
        End Sub
        
        Public Overloads Sub GetCustodiaPapelAsync(ByVal p_codcli As String, ByVal p_papel As String, ByVal userState As Object)
            If (Me.GetCustodiaPapelOperationCompleted Is Nothing) Then
                Me.GetCustodiaPapelOperationCompleted = AddressOf Me.OnGetCustodiaPapelOperationCompleted
            End If
            ' Concurrent calls share the cached delegate; each is told apart only by its
            ' userState.
            Me.InvokeAsync("GetCustodiaPapel", New Object() {p_codcli, p_papel}, Me.GetCustodiaPapelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustodiaPapelOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustodiaPapelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustodiaPapelCompleted(Me, New GetCustodiaPapelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument variant: the request holds just the p_codcli element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustodiaPapelCliente", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustodiaPapelCliente(ByVal p_codcli As String) As String
            Dim results() As Object = Me.Invoke("GetCustodiaPapelCliente", New Object() {p_codcli})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustodiaPapelCliente(ByVal p_codcli As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustodiaPapelCliente", New Object() {p_codcli}, callback, asyncState)
        End Function
        
        Public Function EndGetCustodiaPapelCliente(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustodiaPapelClienteAsync(ByVal p_codcli As String)
            Me.GetCustodiaPapelClienteAsync(p_codcli, Nothing)
        End Sub
        
        Public Overloads Sub GetCustodiaPapelClienteAsync(ByVal p_codcli As String, ByVal userState As Object)
            If (Me.GetCustodiaPapelClienteOperationCompleted Is Nothing) Then
                Me.GetCustodiaPapelClienteOperationCompleted = AddressOf Me.OnGetCustodiaPapelClienteOperationCompleted
            End If
            ' Returns immediately; errors from the remote call arrive in the event args rather
            ' than being thrown here.
            Me.InvokeAsync("GetCustodiaPapelCliente", New Object() {p_codcli}, Me.GetCustodiaPapelClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustodiaPapelClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustodiaPapelClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustodiaPapelClienteCompleted(Me, New GetCustodiaPapelClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a string array instead of a single string. The value may be Nothing or
        ''' zero-length, so callers should check both before indexing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetFinanceiroDisponivelCliente", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFinanceiroDisponivelCliente(ByVal p_codcli As String) As String()
            Dim results() As Object = Me.Invoke("GetFinanceiroDisponivelCliente", New Object() {p_codcli})
            ' The cast needs the first result to have been deserialized as a string array; it is
            ' typed Object until this point.
            Return CType(results(0),String())
        End Function
        
        Public Function BeginGetFinanceiroDisponivelCliente(ByVal p_codcli As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFinanceiroDisponivelCliente", New Object() {p_codcli}, callback, asyncState)
        End Function
        
        Public Function EndGetFinanceiroDisponivelCliente(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same array result through the Begin/End path, with the same Nothing or empty cases.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetFinanceiroDisponivelClienteAsync(ByVal p_codcli As String)
            Me.GetFinanceiroDisponivelClienteAsync(p_codcli, Nothing)
        End Sub
        
        Public Overloads Sub GetFinanceiroDisponivelClienteAsync(ByVal p_codcli As String, ByVal userState As Object)
            If (Me.GetFinanceiroDisponivelClienteOperationCompleted Is Nothing) Then
                Me.GetFinanceiroDisponivelClienteOperationCompleted = AddressOf Me.OnGetFinanceiroDisponivelClienteOperationCompleted
            End If
            Me.InvokeAsync("GetFinanceiroDisponivelCliente", New Object() {p_codcli}, Me.GetFinanceiroDisponivelClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFinanceiroDisponivelClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFinanceiroDisponivelClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array, so the string array is still
                ' inside Results at index 0.
                RaiseEvent GetFinanceiroDisponivelClienteCompleted(Me, New GetFinanceiroDisponivelClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' isAssessor is serialized as an xsd:boolean element, true or false, placed after
        ''' p_codcli.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSaldoDisponivelCliente", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaldoDisponivelCliente(ByVal p_codcli As String, ByVal isAssessor As Boolean) As String()
            ' The Boolean is boxed into the Object array alongside the string; the base class
            ' serializes it according to the parameter type of this function.
            Dim results() As Object = Me.Invoke("GetSaldoDisponivelCliente", New Object() {p_codcli, isAssessor})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginGetSaldoDisponivelCliente(ByVal p_codcli As String, ByVal isAssessor As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSaldoDisponivelCliente", New Object() {p_codcli, isAssessor}, callback, asyncState)
        End Function
        
        Public Function EndGetSaldoDisponivelCliente(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetSaldoDisponivelClienteAsync(ByVal p_codcli As String, ByVal isAssessor As Boolean)
            ' No default is assumed for isAssessor; even the short overload requires it and only
            ' fills in userState.
            Me.GetSaldoDisponivelClienteAsync(p_codcli, isAssessor, Nothing)
        End Sub
        
        Public Overloads Sub GetSaldoDisponivelClienteAsync(ByVal p_codcli As String, ByVal isAssessor As Boolean, ByVal userState As Object)
            If (Me.GetSaldoDisponivelClienteOperationCompleted Is Nothing) Then
                Me.GetSaldoDisponivelClienteOperationCompleted = AddressOf Me.OnGetSaldoDisponivelClienteOperationCompleted
            End If
            ' Boolean and string are sent together in declared order; reordering the array would
            ' mismatch the parameter types.
            Me.InvokeAsync("GetSaldoDisponivelCliente", New Object() {p_codcli, isAssessor}, Me.GetSaldoDisponivelClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSaldoDisponivelClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSaldoDisponivelClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSaldoDisponivelClienteCompleted(Me, New GetSaldoDisponivelClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetSubContas, GetSubContasCompactado and GetSubContasShort all take one p_gestor
        ''' argument. They differ in operation name and, for the Compactado variant, in result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSubContas", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSubContas(ByVal p_gestor As String) As String
            Dim results() As Object = Me.Invoke("GetSubContas", New Object() {p_gestor})
            ' A missing result yields Nothing, which callers must allow for before parsing.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetSubContas(ByVal p_gestor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSubContas", New Object() {p_gestor}, callback, asyncState)
        End Function
        
        Public Function EndGetSubContas(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetSubContasAsync(ByVal p_gestor As String)
            Me.GetSubContasAsync(p_gestor, Nothing)
        End Sub
        
        Public Overloads Sub GetSubContasAsync(ByVal p_gestor As String, ByVal userState As Object)
            If (Me.GetSubContasOperationCompleted Is Nothing) Then
                Me.GetSubContasOperationCompleted = AddressOf Me.OnGetSubContasOperationCompleted
            End If
            ' Starts the request; completion comes back through GetSubContasCompleted with the
            ' caller's userState.
            Me.InvokeAsync("GetSubContas", New Object() {p_gestor}, Me.GetSubContasOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSubContasOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSubContasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSubContasCompleted(Me, New GetSubContasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns SByte() because the xsd:byte schema type maps to signed bytes. A wire value of
        ''' 200 appears here as -56 (200 - 256), so code expecting Byte() must convert, for example
        ''' with Buffer.BlockCopy into a Byte array of the same length.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSubContasCompactado", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSubContasCompactado(ByVal p_gestor As String) As SByte()
            Dim results() As Object = Me.Invoke("GetSubContasCompactado", New Object() {p_gestor})
            ' Nothing comes back as Nothing, and a zero-length array stays empty. Either case
            ' should be checked before any conversion.
            Return CType(results(0),SByte())
        End Function
        
        Public Function BeginGetSubContasCompactado(ByVal p_gestor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSubContasCompactado", New Object() {p_gestor}, callback, asyncState)
        End Function
        
        Public Function EndGetSubContasCompactado(ByVal asyncResult As System.IAsyncResult) As SByte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same signed-byte result through the Begin/End path; the conversion note above
            ' applies here too.
            Return CType(results(0),SByte())
        End Function
        
        Public Overloads Sub GetSubContasCompactadoAsync(ByVal p_gestor As String)
            Me.GetSubContasCompactadoAsync(p_gestor, Nothing)
        End Sub
        
        Public Overloads Sub GetSubContasCompactadoAsync(ByVal p_gestor As String, ByVal userState As Object)
            If (Me.GetSubContasCompactadoOperationCompleted Is Nothing) Then
                Me.GetSubContasCompactadoOperationCompleted = AddressOf Me.OnGetSubContasCompactadoOperationCompleted
            End If
            ' Shares the p_gestor argument shape with the other GetSubContas operations; only the
            ' name string selects this one.
            Me.InvokeAsync("GetSubContasCompactado", New Object() {p_gestor}, Me.GetSubContasCompactadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSubContasCompactadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSubContasCompactadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw SByte array; handlers reading it need the same
                ' conversion as the synchronous caller.
                RaiseEvent GetSubContasCompactadoCompleted(Me, New GetSubContasCompactadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same p_gestor input as GetSubContas, returning a String under its own operation name and
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSubContasShort", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSubContasShort(ByVal p_gestor As String) As String
            Dim results() As Object = Me.Invoke("GetSubContasShort", New Object() {p_gestor})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetSubContasShort(ByVal p_gestor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must use the same name string as the attributed synchronous method so
            ' the base class finds its SOAP metadata.
            Return Me.BeginInvoke("GetSubContasShort", New Object() {p_gestor}, callback, asyncState)
        End Function
        
        Public Function EndGetSubContasShort(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetSubContasShortAsync(ByVal p_gestor As String)
            ' Convenience overload with no userState, suitable when the caller does not need to
            ' match or cancel individual calls.
            Me.GetSubContasShortAsync(p_gestor, Nothing)
        End Sub
        
        Public Overloads Sub GetSubContasShortAsync(ByVal p_gestor As String, ByVal userState As Object)
            If (Me.GetSubContasShortOperationCompleted Is Nothing) Then
                ' The cached delegate is bound to OnGetSubContasShortOperationCompleted, which
                ' builds the typed args for GetSubContasShortCompleted.
                Me.GetSubContasShortOperationCompleted = AddressOf Me.OnGetSubContasShortOperationCompleted
            End If
            ' Like the other Async methods, this returns before the response arrives; the result
            ' and any error come only through the completion delegate.
            Me.InvokeAsync("GetSubContasShort", New Object() {p_gestor}, Me.GetSubContasShortOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
