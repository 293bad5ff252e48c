' Calls a set of remote SOAP operations over HTTP. Each operation has four ways in: a blocking
' method that waits on Invoke, a Begin/End pair that follows the IAsyncResult pattern, and two
' Async overloads that start InvokeAsync and report back through a private handler that raises a
' matching Completed event. All entry points of one operation send the same operation name and put
' the arguments in the same order, so the attribute and parameter list of the blocking method fix
' the shape of the request. Each operation keeps one completion delegate field, created on the
' first Async call and reused after that.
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
        ''' The attribute sets the SOAPAction header and a wrapped, literal document style. The
        ''' request is an element named GetResultOfertas in the given namespace, with p_filtro as a
        ''' child element named after the parameter, so renaming a parameter changes the XML that is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetResultOfertas", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResultOfertas(ByVal p_filtro As String) As String
            ' Invoke finds the operation by this string among the class's methods that carry the
            ' SOAP attribute, so the string must match the method name exactly. It then blocks
            ' until the response arrives and throws on a SOAP fault or a transport error.
            Dim results() As Object = Me.Invoke("GetResultOfertas", New Object() {p_filtro})
            ' The response array holds the return value at index 0, followed by any out
            ' parameters, and this operation has none. CType of a Nothing result yields Nothing
            ' rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the same request without blocking. The returned IAsyncResult must later go to
        ''' EndGetResultOfertas, and asyncState comes back through that result's AsyncState
        ''' property.
        ''' </summary>
        Public Function BeginGetResultOfertas(ByVal p_filtro As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetResultOfertas", New Object() {p_filtro}, callback, asyncState)
        End Function
        
        Public Function EndGetResultOfertas(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call has not finished yet. It rethrows any exception from the
            ' request, so errors on the Begin/End path show up here rather than in
            ' BeginGetResultOfertas.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion event cannot tell concurrent calls apart
        ''' by their state.
        ''' </summary>
        Public Overloads Sub GetResultOfertasAsync(ByVal p_filtro As String)
            Me.GetResultOfertasAsync(p_filtro, Nothing)
        End Sub
        
        Public Overloads Sub GetResultOfertasAsync(ByVal p_filtro As String, ByVal userState As Object)
            ' The delegate is created on the first call and stored in the field, so every later
            ' call reuses the same SendOrPostCallback instance.
            If (Me.GetResultOfertasOperationCompleted Is Nothing) Then
                Me.GetResultOfertasOperationCompleted = AddressOf Me.OnGetResultOfertasOperationCompleted
            End If
            ' InvokeAsync returns at once and later posts the delegate to the synchronization
            ' context that was current when the call started. userState is also the key that
            ' CancelAsync uses to cancel this call.
            Me.InvokeAsync("GetResultOfertas", New Object() {p_filtro}, Me.GetResultOfertasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs in the context captured by InvokeAsync. arg carries the InvokeCompletedEventArgs
        ''' that the base class builds from the finished request.
        ''' </summary>
        Private Sub OnGetResultOfertasOperationCompleted(ByVal arg As Object)
            ' The implicit backing field of the GetResultOfertasCompleted event is Nothing when no
            ' handler is attached. In that case the result, error and cancel flag are dropped, so
            ' a failed call that nobody listens to raises nothing.
            If (Not (Me.GetResultOfertasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into an args object for this
                ' operation, so handlers read the outcome through that type rather than through
                ' the raw object array.
                RaiseEvent GetResultOfertasCompleted(Me, New GetResultOfertasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped literal binding. The request element is GetItemPDFOferta with a
        ''' single child named p_cnpj.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetItemPDFOferta", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItemPDFOferta(ByVal p_cnpj As String) As String
            ' A one-element array matches the single parameter of this method. Its result at index
            ' 0 is the only value the response carries.
            Dim results() As Object = Me.Invoke("GetItemPDFOferta", New Object() {p_cnpj})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair. Each call returns its own IAsyncResult, so several requests can
        ''' be in flight on one proxy instance.
        ''' </summary>
        Public Function BeginGetItemPDFOferta(ByVal p_cnpj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetItemPDFOferta", New Object() {p_cnpj}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginGetItemPDFOferta, because EndInvoke reads the
        ''' outcome of that specific request from it.
        ''' </summary>
        Public Function EndGetItemPDFOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetItemPDFOfertaAsync(ByVal p_cnpj As String)
            Me.GetItemPDFOfertaAsync(p_cnpj, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy setup of the delegate applies here, and the field
        ''' GetItemPDFOfertaOperationCompleted is set at most once per proxy instance.
        ''' </summary>
        Public Overloads Sub GetItemPDFOfertaAsync(ByVal p_cnpj As String, ByVal userState As Object)
            If (Me.GetItemPDFOfertaOperationCompleted Is Nothing) Then
                Me.GetItemPDFOfertaOperationCompleted = AddressOf Me.OnGetItemPDFOfertaOperationCompleted
            End If
            ' The request is serialized and sent in the background. Any failure is delivered later
            ' through the completion args, not thrown here.
            Me.InvokeAsync("GetItemPDFOferta", New Object() {p_cnpj}, Me.GetItemPDFOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Checks for subscribers to GetItemPDFOfertaCompleted before it builds the typed args.
        ''' </summary>
        Private Sub OnGetItemPDFOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemPDFOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemPDFOfertaCompleted(Me, New GetItemPDFOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter operation. The wrapped request carries p_data and then p_cliente as child
        ''' elements in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetExecucoesCliente", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExecucoesCliente(ByVal p_data As String, ByVal p_cliente As String) As String
            ' The order of the array must follow the order of the method's parameters, because
            ' Invoke pairs values with parameters by position. Swapping the two strings would send
            ' the client value under the p_data element.
            Dim results() As Object = Me.Invoke("GetExecucoesCliente", New Object() {p_data, p_cliente})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Places the callback and asyncState after the two operation arguments. They are not sent
        ''' to the service.
        ''' </summary>
        Public Function BeginGetExecucoesCliente(ByVal p_data As String, ByVal p_cliente As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetExecucoesCliente", New Object() {p_data, p_cliente}, callback, asyncState)
        End Function
        
        Public Function EndGetExecucoesCliente(ByVal asyncResult As System.IAsyncResult) As String
            ' An exception raised during the request, such as a SoapException for a fault, is
            ' rethrown at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. A handler that checks UserState to match calls will see
        ''' Nothing for calls made this way.
        ''' </summary>
        Public Overloads Sub GetExecucoesClienteAsync(ByVal p_data As String, ByVal p_cliente As String)
            Me.GetExecucoesClienteAsync(p_data, p_cliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates to InvokeAsync with the same two-value array as the blocking method, so all
        ''' three paths send identical requests.
        ''' </summary>
        Public Overloads Sub GetExecucoesClienteAsync(ByVal p_data As String, ByVal p_cliente As String, ByVal userState As Object)
            If (Me.GetExecucoesClienteOperationCompleted Is Nothing) Then
                Me.GetExecucoesClienteOperationCompleted = AddressOf Me.OnGetExecucoesClienteOperationCompleted
            End If
            Me.InvokeAsync("GetExecucoesCliente", New Object() {p_data, p_cliente}, Me.GetExecucoesClienteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetExecucoesClienteCompleted only when a handler is attached, on the context
        ''' captured at the start of the call.
        ''' </summary>
        Private Sub OnGetExecucoesClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExecucoesClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExecucoesClienteCompleted(Me, New GetExecucoesClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four string parameters, sent as child elements in the order tipoConsulta, data, cliente,
        ''' tagHat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetExecucoesDiaCliente", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExecucoesDiaCliente(ByVal tipoConsulta As String, ByVal data As String, ByVal cliente As String, ByVal tagHat As String) As String
            ' With four parameters of the same type, the compiler cannot catch values that are out
            ' of order. For example, the value meant for cliente must be at index 2 of this array.
            Dim results() As Object = Me.Invoke("GetExecucoesDiaCliente", New Object() {tipoConsulta, data, cliente, tagHat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Carries the same four values in the same order, followed by the callback and state.
        ''' </summary>
        Public Function BeginGetExecucoesDiaCliente(ByVal tipoConsulta As String, ByVal data As String, ByVal cliente As String, ByVal tagHat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetExecucoesDiaCliente", New Object() {tipoConsulta, data, cliente, tagHat}, callback, asyncState)
        End Function
        
        Public Function EndGetExecucoesDiaCliente(ByVal asyncResult As System.IAsyncResult) As String
            ' The single return value sits at index 0 of the array that EndInvoke returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all four arguments unchanged and adds a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetExecucoesDiaClienteAsync(ByVal tipoConsulta As String, ByVal data As String, ByVal cliente As String, ByVal tagHat As String)
            Me.GetExecucoesDiaClienteAsync(tipoConsulta, data, cliente, tagHat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate lazily, as the other operations do, then starts the
        ''' request.
        ''' </summary>
        Public Overloads Sub GetExecucoesDiaClienteAsync(ByVal tipoConsulta As String, ByVal data As String, ByVal cliente As String, ByVal tagHat As String, ByVal userState As Object)
            If (Me.GetExecucoesDiaClienteOperationCompleted Is Nothing) Then
                Me.GetExecucoesDiaClienteOperationCompleted = AddressOf Me.OnGetExecucoesDiaClienteOperationCompleted
            End If
            ' The array built here must stay in step with the blocking and Begin versions of this
            ' operation, because each of them builds its own copy.
            Me.InvokeAsync("GetExecucoesDiaCliente", New Object() {tipoConsulta, data, cliente, tagHat}, Me.GetExecucoesDiaClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExecucoesDiaClienteOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the completed request leaves no trace, including any
            ' error.
            If (Not (Me.GetExecucoesDiaClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExecucoesDiaClienteCompleted(Me, New GetExecucoesDiaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, the response element is an array of strings rather than a
        ''' single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSaldo", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaldo(ByVal p_codcli As String) As String()
            ' Sends p_codcli as the only wrapped parameter.
            Dim results() As Object = Me.Invoke("GetSaldo", New Object() {p_codcli})
            ' The cast is to String(), the one-dimensional string array the serializer builds from
            ' the response. For example, three returned items give an array with Length 3 and an
            ' upper bound of 2, and a missing result gives Nothing.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Begin half of the array-returning operation. It works the same way as the
        ''' string-returning ones.
        ''' </summary>
        Public Function BeginGetSaldo(ByVal p_codcli As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSaldo", New Object() {p_codcli}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns String() to match the blocking GetSaldo. A cast to String here would fail at run
        ''' time.
        ''' </summary>
        Public Function EndGetSaldo(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetSaldoAsync(ByVal p_codcli As String)
            Me.GetSaldoAsync(p_codcli, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the GetSaldoOperationCompleted field, which is separate from the one for
        ''' GetSaldoBMF, so the completions of the two operations never share a handler.
        ''' </summary>
        Public Overloads Sub GetSaldoAsync(ByVal p_codcli As String, ByVal userState As Object)
            If (Me.GetSaldoOperationCompleted Is Nothing) Then
                Me.GetSaldoOperationCompleted = AddressOf Me.OnGetSaldoOperationCompleted
            End If
            Me.InvokeAsync("GetSaldo", New Object() {p_codcli}, Me.GetSaldoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The typed args wrap invokeArgs.Results, whose element 0 is the string array.
        ''' </summary>
        Private Sub OnGetSaldoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSaldoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSaldoCompleted(Me, New GetSaldoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as GetSaldo, with one string parameter and a string array result, but a
        ''' different operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSaldoBMF", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaldoBMF(ByVal p_codcli As String) As String()
            ' The operation name GetSaldoBMF picks this method's own serialization metadata, not
            ' that of GetSaldo.
            Dim results() As Object = Me.Invoke("GetSaldoBMF", New Object() {p_codcli})
            ' A result of Nothing is returned as Nothing, so callers must check for it before
            ' reading Length.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking.
        ''' </summary>
        Public Function BeginGetSaldoBMF(ByVal p_codcli As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSaldoBMF", New Object() {p_codcli}, callback, asyncState)
        End Function
        
        Public Function EndGetSaldoBMF(ByVal asyncResult As System.IAsyncResult) As String()
            ' Rethrows the request's exception, if there was one, before the cast is reached.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetSaldoBMFAsync(ByVal p_codcli As String)
            Me.GetSaldoBMFAsync(p_codcli, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the GetSaldoBMFOperationCompleted delegate after the first call.
        ''' </summary>
        Public Overloads Sub GetSaldoBMFAsync(ByVal p_codcli As String, ByVal userState As Object)
            If (Me.GetSaldoBMFOperationCompleted Is Nothing) Then
                Me.GetSaldoBMFOperationCompleted = AddressOf Me.OnGetSaldoBMFOperationCompleted
            End If
            Me.InvokeAsync("GetSaldoBMF", New Object() {p_codcli}, Me.GetSaldoBMFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSaldoBMFCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetSaldoBMFOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSaldoBMFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSaldoBMFCompleted(Me, New GetSaldoBMFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters, p_codCli and p_papel, with a single string result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetCustodiaPapelClienteBMF", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustodiaPapelClienteBMF(ByVal p_codCli As String, ByVal p_papel As String) As String
            ' Values are paired with parameters by position, so the client code comes first and
            ' the paper code second.
            Dim results() As Object = Me.Invoke("GetCustodiaPapelClienteBMF", New Object() {p_codCli, p_papel})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The two operation arguments come first, then the callback and state.
        ''' </summary>
        Public Function BeginGetCustodiaPapelClienteBMF(ByVal p_codCli As String, ByVal p_papel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustodiaPapelClienteBMF", New Object() {p_codCli, p_papel}, callback, asyncState)
        End Function
        
        Public Function EndGetCustodiaPapelClienteBMF(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits if the request has not finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetCustodiaPapelClienteBMFAsync(ByVal p_codCli As String, ByVal p_papel As String)
            Me.GetCustodiaPapelClienteBMFAsync(p_codCli, p_papel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate on first use, then starts the request.
        ''' </summary>
        Public Overloads Sub GetCustodiaPapelClienteBMFAsync(ByVal p_codCli As String, ByVal p_papel As String, ByVal userState As Object)
            If (Me.GetCustodiaPapelClienteBMFOperationCompleted Is Nothing) Then
                Me.GetCustodiaPapelClienteBMFOperationCompleted = AddressOf Me.OnGetCustodiaPapelClienteBMFOperationCompleted
            End If
            ' Sends the same two-value array as the blocking method.
            Me.InvokeAsync("GetCustodiaPapelClienteBMF", New Object() {p_codCli, p_papel}, Me.GetCustodiaPapelClienteBMFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when no handler is subscribed.
        ''' </summary>
        Private Sub OnGetCustodiaPapelClienteBMFOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustodiaPapelClienteBMFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustodiaPapelClienteBMFCompleted(Me, New GetCustodiaPapelClienteBMFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request mixes types: two strings followed by a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetFatura", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFatura(ByVal p_codCli As String, ByVal p_data As String, ByVal p_completo As Boolean) As String
            ' p_completo is boxed into the Object array and written as an xsd:boolean element
            ' whose text is true or false.
            Dim results() As Object = Me.Invoke("GetFatura", New Object() {p_codCli, p_data, p_completo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed in the same way on the Begin path.
        ''' </summary>
        Public Function BeginGetFatura(ByVal p_codCli As String, ByVal p_data As String, ByVal p_completo As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFatura", New Object() {p_codCli, p_data, p_completo}, callback, asyncState)
        End Function
        
        Public Function EndGetFatura(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns the deserialized outputs, and index 0 is the string result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all three values and adds a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetFaturaAsync(ByVal p_codCli As String, ByVal p_data As String, ByVal p_completo As Boolean)
            Me.GetFaturaAsync(p_codCli, p_data, p_completo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate on first use, as for the other operations.
        ''' </summary>
        Public Overloads Sub GetFaturaAsync(ByVal p_codCli As String, ByVal p_data As String, ByVal p_completo As Boolean, ByVal userState As Object)
            If (Me.GetFaturaOperationCompleted Is Nothing) Then
                Me.GetFaturaOperationCompleted = AddressOf Me.OnGetFaturaOperationCompleted
            End If
            ' The Boolean keeps position 2 in the array, matching the method signature.
            Me.InvokeAsync("GetFatura", New Object() {p_codCli, p_data, p_completo}, Me.GetFaturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the outcome into GetFaturaCompletedEventArgs for handlers.
        ''' </summary>
        Private Sub OnGetFaturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFaturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFaturaCompleted(Me, New GetFaturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters. The wrapped request element GetAssessores is sent empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetAssessores", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAssessores() As String
            ' New Object(-1) {} declares an upper bound of -1, which in Visual Basic gives an
            ' array of length 0, so no parameter values are serialized.
            Dim results() As Object = Me.Invoke("GetAssessores", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Only the callback and state are passed, because the operation takes no arguments.
        ''' </summary>
        Public Function BeginGetAssessores(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAssessores", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetAssessores(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetAssessoresAsync()
            Me.GetAssessoresAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate on first use.
        ''' </summary>
        Public Overloads Sub GetAssessoresAsync(ByVal userState As Object)
            If (Me.GetAssessoresOperationCompleted Is Nothing) Then
                Me.GetAssessoresOperationCompleted = AddressOf Me.OnGetAssessoresOperationCompleted
            End If
            ' Sends the same zero-length argument array as the blocking call.
            Me.InvokeAsync("GetAssessores", New Object(-1) {}, Me.GetAssessoresOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetAssessoresCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetAssessoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAssessoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAssessoresCompleted(Me, New GetAssessoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters in order: client code, start date, end date, and a Boolean flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetExtrato", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExtrato(ByVal p_codCli As String, ByVal p_dtIni As String, ByVal p_dtFim As String, ByVal p_completo As Boolean) As String
            ' Both dates travel as strings, so this method applies no date format or range check.
            ' Their format is whatever the caller passes in.
            Dim results() As Object = Me.Invoke("GetExtrato", New Object() {p_codCli, p_dtIni, p_dtFim, p_completo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Uses the same order as the blocking call, followed by the callback and state.
        ''' </summary>
        Public Function BeginGetExtrato(ByVal p_codCli As String, ByVal p_dtIni As String, ByVal p_dtFim As String, ByVal p_completo As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetExtrato", New Object() {p_codCli, p_dtIni, p_dtFim, p_completo}, callback, asyncState)
        End Function
        
        Public Function EndGetExtrato(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits if needed and rethrows a request failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all four values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetExtratoAsync(ByVal p_codCli As String, ByVal p_dtIni As String, ByVal p_dtFim As String, ByVal p_completo As Boolean)
            Me.GetExtratoAsync(p_codCli, p_dtIni, p_dtFim, p_completo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate on first use.
        ''' </summary>
        Public Overloads Sub GetExtratoAsync(ByVal p_codCli As String, ByVal p_dtIni As String, ByVal p_dtFim As String, ByVal p_completo As Boolean, ByVal userState As Object)
            If (Me.GetExtratoOperationCompleted Is Nothing) Then
                Me.GetExtratoOperationCompleted = AddressOf Me.OnGetExtratoOperationCompleted
            End If
            ' The four-value array must keep p_dtIni before p_dtFim. If they were swapped, the
            ' start and end values would be sent under each other's element names.
            Me.InvokeAsync("GetExtrato", New Object() {p_codCli, p_dtIni, p_dtFim, p_completo}, Me.GetExtratoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetExtratoCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetExtratoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExtratoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExtratoCompleted(Me, New GetExtratoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One string parameter named p_params. Whatever structure it carries is passed through
        ''' unchanged as the text of one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetTravas", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTravas(ByVal p_params As String) As String
            ' Sends p_params as the single wrapped child element.
            Dim results() As Object = Me.Invoke("GetTravas", New Object() {p_params})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking.
        ''' </summary>
        Public Function BeginGetTravas(ByVal p_params As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTravas", New Object() {p_params}, callback, asyncState)
        End Function
        
        Public Function EndGetTravas(ByVal asyncResult As System.IAsyncResult) As String
            ' The string result is at index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetTravasAsync(ByVal p_params As String)
            Me.GetTravasAsync(p_params, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate on first use.
        ''' </summary>
        Public Overloads Sub GetTravasAsync(ByVal p_params As String, ByVal userState As Object)
            If (Me.GetTravasOperationCompleted Is Nothing) Then
                Me.GetTravasOperationCompleted = AddressOf Me.OnGetTravasOperationCompleted
            End If
            Me.InvokeAsync("GetTravas", New Object() {p_params}, Me.GetTravasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetTravasCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetTravasOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTravasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTravasCompleted(Me, New GetTravasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters and returns one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetVencOpc", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVencOpc() As String
            ' A zero-length array, as in GetAssessores.
            Dim results() As Object = Me.Invoke("GetVencOpc", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Only the callback and state are passed.
        ''' </summary>
        Public Function BeginGetVencOpc(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetVencOpc", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetVencOpc(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure of the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetVencOpcAsync()
            Me.GetVencOpcAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegate on first use.
        ''' </summary>
        Public Overloads Sub GetVencOpcAsync(ByVal userState As Object)
            If (Me.GetVencOpcOperationCompleted Is Nothing) Then
                Me.GetVencOpcOperationCompleted = AddressOf Me.OnGetVencOpcOperationCompleted
            End If
            ' Sends an empty argument array.
            Me.InvokeAsync("GetVencOpc", New Object(-1) {}, Me.GetVencOpcOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetVencOpcCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetVencOpcOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVencOpcCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVencOpcCompleted(Me, New GetVencOpcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before the Uri constructor is reached. The second test
            ' compares references, not string contents.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or badly formed string,
            ' so such input fails here rather than returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port gives the scheme default when no port is written, which is 80 for http and
            ' 443 for https, so a URL with no explicit port falls below 1024.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
