' Calls remote SOAP operations over HTTP, each sending one string or one string array and
' returning one string, through the request and response plumbing of SoapHttpClientProtocol. Each
' operation is offered three ways: a blocking call, a Begin/End pair for the IAsyncResult pattern,
' and an event-based Async call whose result comes back through a Completed event. The blocking
' and Begin calls hand the operation name to the base class, which finds the method with that name
' and reads its SoapDocumentMethodAttribute to build the message. The Async calls share one lazily
' created completion delegate per operation, and that delegate turns the base class's completion
' arguments into the operation's own event.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace routing
    
    Partial Public Class ST4RouterSimple
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the call without blocking; the result arrives later through
        ''' ValidaPedOfertaPubCompleted, and userState comes back unchanged in the event arguments
        ''' so a caller with several calls in flight can tell them apart.
        ''' </summary>
        Public Overloads Sub ValidaPedOfertaPubAsync(ByVal p_validacao() As String, ByVal userState As Object)
            ' The completion delegate is built on first use only and reused afterwards, so
            ' repeated calls do not allocate a new delegate each time.
            If (Me.ValidaPedOfertaPubOperationCompleted Is Nothing) Then
                Me.ValidaPedOfertaPubOperationCompleted = AddressOf Me.OnValidaPedOfertaPubOperationCompleted
            End If
            ' The string array is wrapped inside a one-element Object array so that it travels as
            ' one parameter; passing the String() itself would, through array covariance, be read
            ' as one parameter per string, so an array of 2 strings would become 2 parameters.
            Me.InvokeAsync("ValidaPedOfertaPub", New Object() {p_validacao}, Me.ValidaPedOfertaPubOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the synchronization context captured when the call
        ''' was started, so a handler on a UI thread can touch controls directly.
        ''' </summary>
        Private Sub OnValidaPedOfertaPubOperationCompleted(ByVal arg As Object)
            ' The backing field of the event is Nothing while no handler is attached; the check
            ' skips building event arguments nobody would receive.
            If (Not (Me.ValidaPedOfertaPubCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so the cast
                ' cannot fail for completions it starts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments;
                ' when Error is set, Results holds no usable return value.
                RaiseEvent ValidaPedOfertaPubCompleted(Me, New ValidaPedOfertaPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string is the SOAPAction header value; Literal use with Wrapped style puts a
        ''' request element named after the operation, in the request namespace, around one child
        ''' element per parameter, so renaming p_desvalidacao changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/DesvalidaPedOfertaPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DesvalidaPedOfertaPub(ByVal p_desvalidacao() As String) As String
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' error, so no empty result is returned in those cases.
            Dim results() As Object = Me.Invoke("DesvalidaPedOfertaPub", New Object() {p_desvalidacao})
            ' results(0) holds the return value of the wrapped response; a missing or nil return
            ' element converts to Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Returns at once; the IAsyncResult must later be passed to EndDesvalidaPedOfertaPub, and
        ''' callback, when given, runs on a thread pool thread, not on the caller's context.
        ''' </summary>
        Public Function BeginDesvalidaPedOfertaPub(ByVal p_desvalidacao() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DesvalidaPedOfertaPub", New Object() {p_desvalidacao}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the call has not finished yet and throws any error that happened during it, so
        ''' failures surface here and not in Begin.
        ''' </summary>
        Public Function EndDesvalidaPedOfertaPub(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form that passes Nothing as userState, leaving the caller unable to tell
        ''' concurrent DesvalidaPedOfertaPub calls apart in the event.
        ''' </summary>
        Public Overloads Sub DesvalidaPedOfertaPubAsync(ByVal p_desvalidacao() As String)
            Me.DesvalidaPedOfertaPubAsync(p_desvalidacao, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as ValidaPedOfertaPubAsync: lazy delegate, then InvokeAsync with the array
        ''' wrapped as one parameter.
        ''' </summary>
        Public Overloads Sub DesvalidaPedOfertaPubAsync(ByVal p_desvalidacao() As String, ByVal userState As Object)
            If (Me.DesvalidaPedOfertaPubOperationCompleted Is Nothing) Then
                Me.DesvalidaPedOfertaPubOperationCompleted = AddressOf Me.OnDesvalidaPedOfertaPubOperationCompleted
            End If
            Me.InvokeAsync("DesvalidaPedOfertaPub", New Object() {p_desvalidacao}, Me.DesvalidaPedOfertaPubOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DesvalidaPedOfertaPubCompleted only when at least one handler is attached; with
        ''' none, the completion is dropped silently.
        ''' </summary>
        Private Sub OnDesvalidaPedOfertaPubOperationCompleted(ByVal arg As Object)
            If (Not (Me.DesvalidaPedOfertaPubCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DesvalidaPedOfertaPubCompleted(Me, New DesvalidaPedOfertaPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the other operations; p_validacao here is a single string, unlike the
        ''' array taken by the DesvalidaPedOfertaPub and ValidaPedOfertaPub calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ValidaLimPedOfrPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaLimPedOfrPub(ByVal p_validacao As String) As String
            ' The name passed to Invoke must match this method's own name, because the base class
            ' looks up the calling method by that name to read its attribute and parameters.
            Dim results() As Object = Me.Invoke("ValidaLimPedOfrPub", New Object() {p_validacao})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin and End must be paired per operation; passing this IAsyncResult to another
        ''' operation's End still returns that call's results, cast to String.
        ''' </summary>
        Public Function BeginValidaLimPedOfrPub(ByVal p_validacao As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ValidaLimPedOfrPub", New Object() {p_validacao}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling End a second time with the same IAsyncResult is not supported by the base class
        ''' and should be avoided.
        ''' </summary>
        Public Function EndValidaLimPedOfrPub(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the two-argument overload so the delegate setup lives in one place.
        ''' </summary>
        Public Overloads Sub ValidaLimPedOfrPubAsync(ByVal p_validacao As String)
            Me.ValidaLimPedOfrPubAsync(p_validacao, Nothing)
        End Sub
        
        ''' <summary>
        ''' A userState used for CancelAsync must be the same object passed here, since the base
        ''' class keys pending calls by it.
        ''' </summary>
        Public Overloads Sub ValidaLimPedOfrPubAsync(ByVal p_validacao As String, ByVal userState As Object)
            If (Me.ValidaLimPedOfrPubOperationCompleted Is Nothing) Then
                Me.ValidaLimPedOfrPubOperationCompleted = AddressOf Me.OnValidaLimPedOfrPubOperationCompleted
            End If
            Me.InvokeAsync("ValidaLimPedOfrPub", New Object() {p_validacao}, Me.ValidaLimPedOfrPubOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion into ValidaLimPedOfrPubCompleted; a cancelled call still
        ''' reaches this handler with Cancelled set.
        ''' </summary>
        Private Sub OnValidaLimPedOfrPubOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaLimPedOfrPubCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidaLimPedOfrPubCompleted(Me, New ValidaLimPedOfrPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response is read with the same namespace as the request; if the service answers in
        ''' another namespace, deserialization fails and Invoke throws.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InsereOferta", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsereOferta(ByVal p_oferta As String) As String
            ' The one-element Object array carries p_oferta as the only parameter; Nothing here is
            ' still sent, as an omitted or nil element.
            Dim results() As Object = Me.Invoke("InsereOferta", New Object() {p_oferta})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin does not capture a synchronization context, unlike InsereOfertaAsync, so UI code
        ''' must marshal back itself inside the callback.
        ''' </summary>
        Public Function BeginInsereOferta(ByVal p_oferta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InsereOferta", New Object() {p_oferta}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string from the first slot of the results, the same way InsereOferta does.
        ''' </summary>
        Public Function EndInsereOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Calls made through this overload share the Nothing userState.
        ''' </summary>
        Public Overloads Sub InsereOfertaAsync(ByVal p_oferta As String)
            Me.InsereOfertaAsync(p_oferta, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is shared by every InsereOfertaAsync call on this instance, so all
        ''' completions go through one handler and one event.
        ''' </summary>
        Public Overloads Sub InsereOfertaAsync(ByVal p_oferta As String, ByVal userState As Object)
            If (Me.InsereOfertaOperationCompleted Is Nothing) Then
                Me.InsereOfertaOperationCompleted = AddressOf Me.OnInsereOfertaOperationCompleted
            End If
            Me.InvokeAsync("InsereOferta", New Object() {p_oferta}, Me.InsereOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Every completed InsereOfertaAsync call, successful or failed, is reported through the
        ''' same InsereOfertaCompleted event.
        ''' </summary>
        Private Sub OnInsereOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsereOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsereOfertaCompleted(Me, New InsereOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as InsereOferta, one string element named p_oferta; only the action
        ''' and operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/AlteraOferta", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AlteraOferta(ByVal p_oferta As String) As String
            ' The operation name string is what selects this attribute's metadata; a copy-paste
            ' mismatch with InsereOferta would send the wrong action.
            Dim results() As Object = Me.Invoke("AlteraOferta", New Object() {p_oferta})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAlteraOferta(ByVal p_oferta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AlteraOferta", New Object() {p_oferta}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Errors raised on the server come back here as an exception, not as a returned string.
        ''' </summary>
        Public Function EndAlteraOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AlteraOfertaAsync(ByVal p_oferta As String)
            Me.AlteraOfertaAsync(p_oferta, Nothing)
        End Sub
        
        ''' <summary>
        ''' If the service's operation name changes, the string here, in AlteraOferta and in
        ''' BeginAlteraOferta must all change together with the attribute.
        ''' </summary>
        Public Overloads Sub AlteraOfertaAsync(ByVal p_oferta As String, ByVal userState As Object)
            If (Me.AlteraOfertaOperationCompleted Is Nothing) Then
                Me.AlteraOfertaOperationCompleted = AddressOf Me.OnAlteraOfertaOperationCompleted
            End If
            Me.InvokeAsync("AlteraOferta", New Object() {p_oferta}, Me.AlteraOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers attached after the call started still receive this completion, since the event
        ''' field is read only when the call ends.
        ''' </summary>
        Private Sub OnAlteraOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.AlteraOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AlteraOfertaCompleted(Me, New AlteraOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action header for ExcluiOferta is the service namespace followed by the operation
        ''' name, like every other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ExcluiOferta", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExcluiOferta(ByVal p_oferta As String) As String
            ' Blocks the calling thread for the whole round trip; on a UI thread the Async or
            ' Begin form keeps the interface responsive.
            Dim results() As Object = Me.Invoke("ExcluiOferta", New Object() {p_oferta})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginExcluiOferta(ByVal p_oferta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExcluiOferta", New Object() {p_oferta}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the first result to String; a non-string value in that slot would throw an
        ''' InvalidCastException here.
        ''' </summary>
        Public Function EndExcluiOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ExcluiOfertaAsync(ByVal p_oferta As String)
            Me.ExcluiOfertaAsync(p_oferta, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy delegate step appears in each Async method and depends on the field
        ''' starting as Nothing.
        ''' </summary>
        Public Overloads Sub ExcluiOfertaAsync(ByVal p_oferta As String, ByVal userState As Object)
            If (Me.ExcluiOfertaOperationCompleted Is Nothing) Then
                Me.ExcluiOfertaOperationCompleted = AddressOf Me.OnExcluiOfertaOperationCompleted
            End If
            Me.InvokeAsync("ExcluiOferta", New Object() {p_oferta}, Me.ExcluiOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The typed argument class wraps the results array; the string comes from its first
        ''' element, matching the blocking call.
        ''' </summary>
        Private Sub OnExcluiOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExcluiOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExcluiOfertaCompleted(Me, New ExcluiOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter element is named p_filtro on the wire, so the service must use that same
        ''' parameter name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetOfertas", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOfertas(ByVal p_filtro As String) As String
            ' GetOfertas returns whatever string the service builds for the given p_filtro; this
            ' client does not parse or check it.
            Dim results() As Object = Me.Invoke("GetOfertas", New Object() {p_filtro})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetOfertas(ByVal p_filtro As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetOfertas", New Object() {p_filtro}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult from BeginGetOfertas identifies which request's response is read.
        ''' </summary>
        Public Function EndGetOfertas(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetOfertasAsync(ByVal p_filtro As String)
            Me.GetOfertasAsync(p_filtro, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several GetOfertasAsync calls may be in flight together; give each a distinct userState
        ''' so they can be matched in the event.
        ''' </summary>
        Public Overloads Sub GetOfertasAsync(ByVal p_filtro As String, ByVal userState As Object)
            If (Me.GetOfertasOperationCompleted Is Nothing) Then
                Me.GetOfertasOperationCompleted = AddressOf Me.OnGetOfertasOperationCompleted
            End If
            Me.InvokeAsync("GetOfertas", New Object() {p_filtro}, Me.GetOfertasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GetOfertasAsync call.
        ''' </summary>
        Private Sub OnGetOfertasOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOfertasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOfertasCompleted(Me, New GetOfertasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes p_cnpj rather than a filter, but is sent and read the same way as the other
        ''' single-string operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetItemOferta", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItemOferta(ByVal p_cnpj As String) As String
            ' The value is passed through as given; any format check on p_cnpj happens on the
            ' service side, if at all.
            Dim results() As Object = Me.Invoke("GetItemOferta", New Object() {p_cnpj})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetItemOferta(ByVal p_cnpj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetItemOferta", New Object() {p_cnpj}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing when the service's return element is empty or absent.
        ''' </summary>
        Public Function EndGetItemOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetItemOfertaAsync(ByVal p_cnpj As String)
            Me.GetItemOfertaAsync(p_cnpj, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends p_cnpj through InvokeAsync the same way GetItemOferta sends it through Invoke.
        ''' </summary>
        Public Overloads Sub GetItemOfertaAsync(ByVal p_cnpj As String, ByVal userState As Object)
            If (Me.GetItemOfertaOperationCompleted Is Nothing) Then
                Me.GetItemOfertaOperationCompleted = AddressOf Me.OnGetItemOfertaOperationCompleted
            End If
            Me.InvokeAsync("GetItemOferta", New Object() {p_cnpj}, Me.GetItemOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no handler attached to GetItemOfertaCompleted, the call's result and any error are
        ''' lost.
        ''' </summary>
        Private Sub OnGetItemOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemOfertaCompleted(Me, New GetItemOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request namespace is split into two literals joined with the ampersand; the joined
        ''' value must stay identical to the response namespace and to the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetPedidoOferta", RequestNamespace:="http://localhost/ST4W"& _ 
            "sRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPedidoOferta(ByVal p_filtro As String) As String
            ' Same single-string call pattern as GetOfertas, but for the GetPedidoOferta
            ' operation.
            Dim results() As Object = Me.Invoke("GetPedidoOferta", New Object() {p_filtro})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetPedidoOferta(ByVal p_filtro As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPedidoOferta", New Object() {p_filtro}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Throws here if the request failed, whether it is called in the callback or later.
        ''' </summary>
        Public Function EndGetPedidoOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetPedidoOfertaAsync(ByVal p_filtro As String)
            Me.GetPedidoOfertaAsync(p_filtro, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync returns at once; the string result only reaches callers through
        ''' GetPedidoOfertaCompleted.
        ''' </summary>
        Public Overloads Sub GetPedidoOfertaAsync(ByVal p_filtro As String, ByVal userState As Object)
            If (Me.GetPedidoOfertaOperationCompleted Is Nothing) Then
                Me.GetPedidoOfertaOperationCompleted = AddressOf Me.OnGetPedidoOfertaOperationCompleted
            End If
            Me.InvokeAsync("GetPedidoOferta", New Object() {p_filtro}, Me.GetPedidoOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes invokeArgs.UserState through so handlers get back the object given to
        ''' GetPedidoOfertaAsync.
        ''' </summary>
        Private Sub OnGetPedidoOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPedidoOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPedidoOfertaCompleted(Me, New GetPedidoOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another request namespace split in two literals; when editing, check that the joined
        ''' value still matches the response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetItemPedOferta", RequestNamespace:="http://localhost/ST4"& _ 
            "WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItemPedOferta(ByVal p_filtro As String) As String
            ' The result is returned unchanged after the cast; a nil return gives Nothing.
            Dim results() As Object = Me.Invoke("GetItemPedOferta", New Object() {p_filtro})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetItemPedOferta(ByVal p_filtro As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetItemPedOferta", New Object() {p_filtro}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both End forms and the Completed event read the result from the same first slot.
        ''' </summary>
        Public Function EndGetItemPedOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetItemPedOfertaAsync(ByVal p_filtro As String)
            Me.GetItemPedOfertaAsync(p_filtro, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses one delegate for every call, so adding per-call state means going through
        ''' userState, not the delegate.
        ''' </summary>
        Public Overloads Sub GetItemPedOfertaAsync(ByVal p_filtro As String, ByVal userState As Object)
            If (Me.GetItemPedOfertaOperationCompleted Is Nothing) Then
                Me.GetItemPedOfertaOperationCompleted = AddressOf Me.OnGetItemPedOfertaOperationCompleted
            End If
            Me.InvokeAsync("GetItemPedOferta", New Object() {p_filtro}, Me.GetItemPedOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event handler's sender is this client instance.
        ''' </summary>
        Private Sub OnGetItemPedOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemPedOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemPedOfertaCompleted(Me, New GetItemPedOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' p_pdfoferta is sent as a plain string element in the XML body; nothing here reads a file
        ''' or encodes content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/AssociaPDFOferta", RequestNamespace:="http://localhost/ST4"& _ 
            "WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssociaPDFOferta(ByVal p_pdfoferta As String) As String
            ' Sends a single string parameter, so the whole value travels as one element of the
            ' request body.
            Dim results() As Object = Me.Invoke("AssociaPDFOferta", New Object() {p_pdfoferta})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginAssociaPDFOferta(ByVal p_pdfoferta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociaPDFOferta", New Object() {p_pdfoferta}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with BeginAssociaPDFOferta.
        ''' </summary>
        Public Function EndAssociaPDFOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AssociaPDFOfertaAsync(ByVal p_pdfoferta As String)
            Me.AssociaPDFOfertaAsync(p_pdfoferta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy setup as the other Async methods, here for AssociaPDFOfertaOperationCompleted.
        ''' </summary>
        Public Overloads Sub AssociaPDFOfertaAsync(ByVal p_pdfoferta As String, ByVal userState As Object)
            If (Me.AssociaPDFOfertaOperationCompleted Is Nothing) Then
                Me.AssociaPDFOfertaOperationCompleted = AddressOf Me.OnAssociaPDFOfertaOperationCompleted
            End If
            Me.InvokeAsync("AssociaPDFOferta", New Object() {p_pdfoferta}, Me.AssociaPDFOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completions are reported through AssociaPDFOfertaCompleted and nothing else.
        ''' </summary>
        Private Sub OnAssociaPDFOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssociaPDFOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AssociaPDFOfertaCompleted(Me, New AssociaPDFOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third operation with a split namespace literal; its parameter element on the wire is
        ''' p_resofr.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ResultadoOferta", RequestNamespace:="http://localhost/ST4W"& _ 
            "sRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResultadoOferta(ByVal p_resofr As String) As String
            ' Sync call for ResultadoOferta; a SOAP fault from the service is raised as an
            ' exception before any result is read.
            Dim results() As Object = Me.Invoke("ResultadoOferta", New Object() {p_resofr})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginResultadoOferta(ByVal p_resofr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ResultadoOferta", New Object() {p_resofr}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The string result is read the same way as in ResultadoOferta.
        ''' </summary>
        Public Function EndResultadoOferta(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ResultadoOfertaAsync(ByVal p_resofr As String)
            Me.ResultadoOfertaAsync(p_resofr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass the same userState to CancelAsync to abandon this call; the event then reports
        ''' Cancelled.
        ''' </summary>
        Public Overloads Sub ResultadoOfertaAsync(ByVal p_resofr As String, ByVal userState As Object)
            If (Me.ResultadoOfertaOperationCompleted Is Nothing) Then
                Me.ResultadoOfertaOperationCompleted = AddressOf Me.OnResultadoOfertaOperationCompleted
            End If
            Me.InvokeAsync("ResultadoOferta", New Object() {p_resofr}, Me.ResultadoOfertaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler in this part of the class; it follows the same check, cast and
        ''' raise steps as the others.
        ''' </summary>
        Private Sub OnResultadoOfertaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResultadoOfertaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should look at Error and Cancelled before reading the result from these
                ' arguments.
                RaiseEvent ResultadoOfertaCompleted(Me, New ResultadoOfertaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
