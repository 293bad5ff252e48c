' Exposes a set of remote SOAP web service operations as client methods. Each operation can be
' called in three ways: a blocking call, a Begin/End pair built on IAsyncResult, or an event-based
' Async call whose completion is raised as an event. Every path packs the arguments, in declared
' order, into an Object array and hands it to the SoapHttpClientProtocol base. The base sends them
' as a wrapped document/literal request and returns the reply as an Object array whose first
' element is the String result. The event-based path keeps one completion delegate per operation
' in a field, filled on first use and reused, plus a handler that turns the base class's
' InvokeCompletedEventArgs into the operation's own event arguments. Begin must be paired with End
' on the same IAsyncResult, while the Async path reports failures through the completion event
' instead of throwing.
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
        ''' Runs when the base class finishes an event-based GetSubContasShort call; the argument is
        ''' typed Object because InvokeAsync takes a SendOrPostCallback, whose single parameter is
        ''' Object.
        ''' </summary>
        Private Sub OnGetSubContasShortOperationCompleted(ByVal arg As Object)
            ' GetSubContasShortCompletedEvent is the hidden delegate field Visual Basic generates
            ' for the GetSubContasShortCompleted event; it is Nothing while no handler is
            ' attached, and then the result and any error are dropped without notice.
            If (Not (Me.GetSubContasShortCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are only reachable on the concrete
                ' InvokeCompletedEventArgs, so the Object argument has to be cast first; any other
                ' type would make CType throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, the error, the cancellation flag and the caller's
                ' userState unchanged into the new event arguments, with Me as sender.
                RaiseEvent GetSubContasShortCompleted(Me, New GetSubContasShortCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetSubContasAssOrd", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSubContasAssOrd(ByVal p_gestor As String, ByVal p_operbolsa As String, ByVal p_ordenacao As String) As String
            ' Blocks the calling thread until the reply arrives. The three strings go out in this
            ' order, and because the request is wrapped, the parameter names become the element
            ' names on the wire. Renaming or reordering them therefore changes the message the
            ' service receives.
            Dim results() As Object = Me.Invoke("GetSubContasAssOrd", New Object() {p_gestor, p_operbolsa, p_ordenacao})
            ' Invoke returns the return value first, followed by any out parameters, so index 0
            ' holds the service's String; a Nothing element passes through CType as Nothing rather
            ' than failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetSubContasAssOrd(ByVal p_gestor As String, ByVal p_operbolsa As String, ByVal p_ordenacao As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request and returns at once; the callback, if not Nothing, runs when the
            ' reply is in, and asyncState is carried to the returned IAsyncResult's AsyncState.
            Return Me.BeginInvoke("GetSubContasAssOrd", New Object() {p_gestor, p_operbolsa, p_ordenacao}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetSubContasAssOrd(ByVal asyncResult As System.IAsyncResult) As String
            ' Needs the IAsyncResult returned by BeginGetSubContasAssOrd; EndInvoke waits if the
            ' call is still running and rethrows any transport or SOAP fault here rather than at
            ' Begin time.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is unpacked exactly as in the blocking call, taking the String from
            ' element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSubContasAssOrdAsync(ByVal p_gestor As String, ByVal p_operbolsa As String, ByVal p_ordenacao As String)
            ' Forwards with a Nothing userState, so the completion event carries no caller token
            ' to tell overlapping calls apart.
            Me.GetSubContasAssOrdAsync(p_gestor, p_operbolsa, p_ordenacao, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSubContasAssOrdAsync(ByVal p_gestor As String, ByVal p_operbolsa As String, ByVal p_ordenacao As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and kept in a field, so
            ' later calls reuse one delegate instead of allocating a new one each time.
            If (Me.GetSubContasAssOrdOperationCompleted Is Nothing) Then
                ' Points the base class at OnGetSubContasAssOrdOperationCompleted, which rewraps
                ' the generic completion arguments.
                Me.GetSubContasAssOrdOperationCompleted = AddressOf Me.OnGetSubContasAssOrdOperationCompleted
            End If
            ' Queues the request and returns without waiting; the base class later invokes the
            ' stored delegate through the SynchronizationContext captured here, so in a Windows
            ' Forms app the event arrives on the UI thread. The same userState can be passed to
            ' CancelAsync to cancel this call.
            Me.InvokeAsync("GetSubContasAssOrd", New Object() {p_gestor, p_operbolsa, p_ordenacao}, Me.GetSubContasAssOrdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSubContasAssOrdOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetSubContasAssOrdCompleted the reply and any error are
            ' discarded.
            If (Not (Me.GetSubContasAssOrdCompletedEvent) Is Nothing) Then
                ' Reached only through the delegate stored by GetSubContasAssOrdAsync, so the
                ' argument is the base class's InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is Me, so one handler attached to several client instances can tell which
                ' one finished.
                RaiseEvent GetSubContasAssOrdCompleted(Me, New GetSubContasAssOrdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetExecucoesOrdem", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExecucoesOrdem(ByVal p_numOrdem As String) As String
            ' Sends a single string element named p_numOrdem; renaming the parameter renames that
            ' element in the wrapped request.
            Dim results() As Object = Me.Invoke("GetExecucoesOrdem", New Object() {p_numOrdem})
            ' Index 0 is the return value; this operation has no out parameters, so the array has
            ' nothing else to read.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetExecucoesOrdem(ByVal p_numOrdem As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only one argument is packed here, but it still has to be inside an Object array,
            ' since BeginInvoke matches array positions to method parameters.
            Return Me.BeginInvoke("GetExecucoesOrdem", New Object() {p_numOrdem}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetExecucoesOrdem(ByVal asyncResult As System.IAsyncResult) As String
            ' Call once per BeginGetExecucoesOrdem; faults raised during the request surface from
            ' this line.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The String result is taken from the first slot of the reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetExecucoesOrdemAsync(ByVal p_numOrdem As String)
            ' Nothing is passed as userState, leaving the event's UserState empty.
            Me.GetExecucoesOrdemAsync(p_numOrdem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetExecucoesOrdemAsync(ByVal p_numOrdem As String, ByVal userState As Object)
            ' The field stays Nothing until the first Async call, and is set here once for the
            ' lifetime of the instance.
            If (Me.GetExecucoesOrdemOperationCompleted Is Nothing) Then
                ' Binds the delegate to this instance's handler, so events are raised on the same
                ' object that started the call.
                Me.GetExecucoesOrdemOperationCompleted = AddressOf Me.OnGetExecucoesOrdemOperationCompleted
            End If
            ' Returns immediately; an error or cancellation later shows up on the
            ' GetExecucoesOrdemCompleted arguments instead of as an exception here.
            Me.InvokeAsync("GetExecucoesOrdem", New Object() {p_numOrdem}, Me.GetExecucoesOrdemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExecucoesOrdemOperationCompleted(ByVal arg As Object)
            ' Checks for attached handlers before doing any work, so an unobserved call costs only
            ' this test.
            If (Not (Me.GetExecucoesOrdemCompletedEvent) Is Nothing) Then
                ' Unpacks the generic completion data the base class produced for
                ' GetExecucoesOrdem.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed whole; the event arguments decide how the String is
                ' read from it.
                RaiseEvent GetExecucoesOrdemCompleted(Me, New GetExecucoesOrdemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetDetalhesOrdem", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDetalhesOrdem(ByVal p_data As String, ByVal p_numOrdem As String) As String
            ' Two strings, p_data first and p_numOrdem second; swapping them in this array would
            ' send each value under the other's element name.
            Dim results() As Object = Me.Invoke("GetDetalhesOrdem", New Object() {p_data, p_numOrdem})
            ' Cast back to String from the first reply element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDetalhesOrdem(ByVal p_data As String, ByVal p_numOrdem As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order here must match the blocking call and the Async call, since all three
            ' go to the same remote operation.
            Return Me.BeginInvoke("GetDetalhesOrdem", New Object() {p_data, p_numOrdem}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDetalhesOrdem(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the reply is in if the request is still running; call it exactly once
            ' for each Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same result extraction as GetDetalhesOrdem.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDetalhesOrdemAsync(ByVal p_data As String, ByVal p_numOrdem As String)
            ' Convenience overload; the caller gets no token back in the completion event.
            Me.GetDetalhesOrdemAsync(p_data, p_numOrdem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDetalhesOrdemAsync(ByVal p_data As String, ByVal p_numOrdem As String, ByVal userState As Object)
            ' First Async call on this instance creates the shared completion delegate; later
            ' calls skip this branch.
            If (Me.GetDetalhesOrdemOperationCompleted Is Nothing) Then
                Me.GetDetalhesOrdemOperationCompleted = AddressOf Me.OnGetDetalhesOrdemOperationCompleted
            End If
            ' The delegate passed here runs on the captured context when the reply, an error or a
            ' cancellation arrives.
            Me.InvokeAsync("GetDetalhesOrdem", New Object() {p_data, p_numOrdem}, Me.GetDetalhesOrdemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDetalhesOrdemOperationCompleted(ByVal arg As Object)
            ' A subscriber-free call ends here, losing both result and error.
            If (Not (Me.GetDetalhesOrdemCompletedEvent) Is Nothing) Then
                ' The base class supplies InvokeCompletedEventArgs, and the cast recovers its
                ' typed members.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries UserState through so a handler can match the event to the
                ' GetDetalhesOrdemAsync call that started it.
                RaiseEvent GetDetalhesOrdemCompleted(Me, New GetDetalhesOrdemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetResumoOrdem", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResumoOrdem(ByVal p_data As String, ByVal p_cliente As String) As String
            ' Sends p_data then p_cliente; GetResumoOrdemBmf takes the same two strings but names
            ' a different operation, so the method name string here picks which remote operation
            ' runs.
            Dim results() As Object = Me.Invoke("GetResumoOrdem", New Object() {p_data, p_cliente})
            ' First element of the reply is the return String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetResumoOrdem(ByVal p_data As String, ByVal p_cliente As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The method name must match the SoapDocumentMethod entry above it, because the base
            ' class looks up the call metadata by this name.
            Return Me.BeginInvoke("GetResumoOrdem", New Object() {p_data, p_cliente}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetResumoOrdem(ByVal asyncResult As System.IAsyncResult) As String
            ' Rethrows any failure from the asynchronous request; otherwise returns the reply
            ' array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Result extraction matches the other String-returning calls.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetResumoOrdemAsync(ByVal p_data As String, ByVal p_cliente As String)
            ' Supplies Nothing for userState.
            Me.GetResumoOrdemAsync(p_data, p_cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetResumoOrdemAsync(ByVal p_data As String, ByVal p_cliente As String, ByVal userState As Object)
            ' Delegate caching as in the other Async methods, keyed to GetResumoOrdem's own field.
            If (Me.GetResumoOrdemOperationCompleted Is Nothing) Then
                Me.GetResumoOrdemOperationCompleted = AddressOf Me.OnGetResumoOrdemOperationCompleted
            End If
            ' Completion is reported by GetResumoOrdemCompleted, not by a return value.
            Me.InvokeAsync("GetResumoOrdem", New Object() {p_data, p_cliente}, Me.GetResumoOrdemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResumoOrdemOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no error report.
            If (Not (Me.GetResumoOrdemCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and userState unchanged.
                RaiseEvent GetResumoOrdemCompleted(Me, New GetResumoOrdemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetResumoOrdemBmf", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResumoOrdemBmf(ByVal p_data As String, ByVal p_cliente As String) As String
            ' Same shape as GetResumoOrdem, but the name string routes to GetResumoOrdemBmf, a
            ' separate remote operation.
            Dim results() As Object = Me.Invoke("GetResumoOrdemBmf", New Object() {p_data, p_cliente})
            ' Index 0 holds the String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetResumoOrdemBmf(ByVal p_data As String, ByVal p_cliente As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keep this name identical to the blocking call's so both reach the same operation.
            Return Me.BeginInvoke("GetResumoOrdemBmf", New Object() {p_data, p_cliente}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetResumoOrdemBmf(ByVal asyncResult As System.IAsyncResult) As String
            ' Pair with BeginGetResumoOrdemBmf; the IAsyncResult from another operation's Begin
            ' does not belong here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the first reply element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetResumoOrdemBmfAsync(ByVal p_data As String, ByVal p_cliente As String)
            ' Adds a Nothing userState.
            Me.GetResumoOrdemBmfAsync(p_data, p_cliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetResumoOrdemBmfAsync(ByVal p_data As String, ByVal p_cliente As String, ByVal userState As Object)
            ' Uses its own cached field, so completions of GetResumoOrdem and GetResumoOrdemBmf
            ' never share a handler.
            If (Me.GetResumoOrdemBmfOperationCompleted Is Nothing) Then
                Me.GetResumoOrdemBmfOperationCompleted = AddressOf Me.OnGetResumoOrdemBmfOperationCompleted
            End If
            ' Queues the call; the answer comes back through GetResumoOrdemBmfCompleted.
            Me.InvokeAsync("GetResumoOrdemBmf", New Object() {p_data, p_cliente}, Me.GetResumoOrdemBmfOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResumoOrdemBmfOperationCompleted(ByVal arg As Object)
            ' Skips the wrap when no handler is attached.
            If (Not (Me.GetResumoOrdemBmfCompletedEvent) Is Nothing) Then
                ' Typed view of the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on this instance with the base class's results passed through.
                RaiseEvent GetResumoOrdemBmfCompleted(Me, New GetResumoOrdemBmfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetDicionarioPapel", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDicionarioPapel(ByVal p_papel As String, ByVal p_empresa As String, ByVal p_origem As String, ByVal p_ordenacao As String) As String
            ' Four strings, in the order p_papel, p_empresa, p_origem, p_ordenacao; the wrapped
            ' request uses these names as its element names.
            Dim results() As Object = Me.Invoke("GetDicionarioPapel", New Object() {p_papel, p_empresa, p_origem, p_ordenacao})
            ' Return String is at position 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetDicionarioPapel(ByVal p_papel As String, ByVal p_empresa As String, ByVal p_origem As String, ByVal p_ordenacao As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Array order matches the blocking call's, which is required for the request to line
            ' up with the operation's parameters.
            Return Me.BeginInvoke("GetDicionarioPapel", New Object() {p_papel, p_empresa, p_origem, p_ordenacao}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetDicionarioPapel(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for completion if needed and surfaces faults.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first element as String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDicionarioPapelAsync(ByVal p_papel As String, ByVal p_empresa As String, ByVal p_origem As String, ByVal p_ordenacao As String)
            ' Passes all four strings unchanged, plus a Nothing userState.
            Me.GetDicionarioPapelAsync(p_papel, p_empresa, p_origem, p_ordenacao, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDicionarioPapelAsync(ByVal p_papel As String, ByVal p_empresa As String, ByVal p_origem As String, ByVal p_ordenacao As String, ByVal userState As Object)
            ' The delegate is created lazily, once per instance.
            If (Me.GetDicionarioPapelOperationCompleted Is Nothing) Then
                Me.GetDicionarioPapelOperationCompleted = AddressOf Me.OnGetDicionarioPapelOperationCompleted
            End If
            ' Returns at once; GetDicionarioPapelCompleted fires later.
            Me.InvokeAsync("GetDicionarioPapel", New Object() {p_papel, p_empresa, p_origem, p_ordenacao}, Me.GetDicionarioPapelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDicionarioPapelOperationCompleted(ByVal arg As Object)
            ' Drops the outcome if nobody listens.
            If (Not (Me.GetDicionarioPapelCompletedEvent) Is Nothing) Then
                ' Cast to the concrete completion type before reading its members.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments get the raw reply array and status.
                RaiseEvent GetDicionarioPapelCompleted(Me, New GetDicionarioPapelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetOfertasPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOfertasPub(ByVal p_dtfimres As Boolean) As String
            ' The Boolean is boxed into the Object array and serialized as an XML boolean element
            ' named p_dtfimres.
            Dim results() As Object = Me.Invoke("GetOfertasPub", New Object() {p_dtfimres})
            ' The reply is still a String, read from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginGetOfertasPub(ByVal p_dtfimres As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Boxes the Boolean the same way as the blocking call.
            Return Me.BeginInvoke("GetOfertasPub", New Object() {p_dtfimres}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetOfertasPub(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes the call started by BeginGetOfertasPub.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' String result from the first slot.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOfertasPubAsync(ByVal p_dtfimres As Boolean)
            ' Default userState of Nothing.
            Me.GetOfertasPubAsync(p_dtfimres, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOfertasPubAsync(ByVal p_dtfimres As Boolean, ByVal userState As Object)
            ' Cached completion delegate, filled on the first Async call.
            If (Me.GetOfertasPubOperationCompleted Is Nothing) Then
                Me.GetOfertasPubOperationCompleted = AddressOf Me.OnGetOfertasPubOperationCompleted
            End If
            ' Result arrives through GetOfertasPubCompleted.
            Me.InvokeAsync("GetOfertasPub", New Object() {p_dtfimres}, Me.GetOfertasPubOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOfertasPubOperationCompleted(ByVal arg As Object)
            ' Returns silently without a subscriber.
            If (Not (Me.GetOfertasPubCompletedEvent) Is Nothing) Then
                ' Typed completion data from the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply through into GetOfertasPubCompletedEventArgs.
                RaiseEvent GetOfertasPubCompleted(Me, New GetOfertasPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/InserePedOfertaPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InserePedOfertaPub(ByVal p_pedido As String) As String
            ' Sends p_pedido as one string element; AlteraPedOfertaPub and ExcluiPedOfertaPub send
            ' the same single element, and only the operation name tells them apart.
            Dim results() As Object = Me.Invoke("InserePedOfertaPub", New Object() {p_pedido})
            ' The String answer comes from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginInserePedOfertaPub(ByVal p_pedido As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Operation name must stay "InserePedOfertaPub" to reach the same remote method as the
            ' blocking call.
            Return Me.BeginInvoke("InserePedOfertaPub", New Object() {p_pedido}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInserePedOfertaPub(ByVal asyncResult As System.IAsyncResult) As String
            ' Call once with the matching IAsyncResult; faults are thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First element, cast to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InserePedOfertaPubAsync(ByVal p_pedido As String)
            ' No userState is attached.
            Me.InserePedOfertaPubAsync(p_pedido, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InserePedOfertaPubAsync(ByVal p_pedido As String, ByVal userState As Object)
            ' Lazily creates the completion delegate once.
            If (Me.InserePedOfertaPubOperationCompleted Is Nothing) Then
                Me.InserePedOfertaPubOperationCompleted = AddressOf Me.OnInserePedOfertaPubOperationCompleted
            End If
            ' Completion is raised later through InserePedOfertaPubCompleted.
            Me.InvokeAsync("InserePedOfertaPub", New Object() {p_pedido}, Me.InserePedOfertaPubOperationCompleted, userState)
        End Sub
        
        Private Sub OnInserePedOfertaPubOperationCompleted(ByVal arg As Object)
            ' Without handlers the reply is discarded.
            If (Not (Me.InserePedOfertaPubCompletedEvent) Is Nothing) Then
                ' Reads the generic completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes it on unchanged as InserePedOfertaPubCompletedEventArgs.
                RaiseEvent InserePedOfertaPubCompleted(Me, New InserePedOfertaPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/AlteraPedOfertaPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AlteraPedOfertaPub(ByVal p_pedido As String) As String
            ' Same single-string payload as InserePedOfertaPub, sent to the AlteraPedOfertaPub
            ' operation.
            Dim results() As Object = Me.Invoke("AlteraPedOfertaPub", New Object() {p_pedido})
            ' Return String at position 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginAlteraPedOfertaPub(ByVal p_pedido As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts AlteraPedOfertaPub asynchronously with the same payload layout.
            Return Me.BeginInvoke("AlteraPedOfertaPub", New Object() {p_pedido}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAlteraPedOfertaPub(ByVal asyncResult As System.IAsyncResult) As String
            ' Ends the matching Begin call and rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Extracts the String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AlteraPedOfertaPubAsync(ByVal p_pedido As String)
            ' Userstate defaults to Nothing.
            Me.AlteraPedOfertaPubAsync(p_pedido, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AlteraPedOfertaPubAsync(ByVal p_pedido As String, ByVal userState As Object)
            ' Creates the delegate only on first use.
            If (Me.AlteraPedOfertaPubOperationCompleted Is Nothing) Then
                Me.AlteraPedOfertaPubOperationCompleted = AddressOf Me.OnAlteraPedOfertaPubOperationCompleted
            End If
            ' The outcome is delivered by AlteraPedOfertaPubCompleted.
            Me.InvokeAsync("AlteraPedOfertaPub", New Object() {p_pedido}, Me.AlteraPedOfertaPubOperationCompleted, userState)
        End Sub
        
        Private Sub OnAlteraPedOfertaPubOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.AlteraPedOfertaPubCompletedEvent) Is Nothing) Then
                ' Casts the completion argument to its concrete type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this instance; data is passed through.
                RaiseEvent AlteraPedOfertaPubCompleted(Me, New AlteraPedOfertaPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ExcluiPedOfertaPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExcluiPedOfertaPub(ByVal p_pedido As String) As String
            ' One string element sent to the ExcluiPedOfertaPub operation.
            Dim results() As Object = Me.Invoke("ExcluiPedOfertaPub", New Object() {p_pedido})
            ' First reply element as String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginExcluiPedOfertaPub(ByVal p_pedido As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Name string selects ExcluiPedOfertaPub on the service.
            Return Me.BeginInvoke("ExcluiPedOfertaPub", New Object() {p_pedido}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndExcluiPedOfertaPub(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and completes the matching Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExcluiPedOfertaPubAsync(ByVal p_pedido As String)
            ' Forwards with Nothing as userState.
            Me.ExcluiPedOfertaPubAsync(p_pedido, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExcluiPedOfertaPubAsync(ByVal p_pedido As String, ByVal userState As Object)
            ' The field is set once, then reused by later calls.
            If (Me.ExcluiPedOfertaPubOperationCompleted Is Nothing) Then
                Me.ExcluiPedOfertaPubOperationCompleted = AddressOf Me.OnExcluiPedOfertaPubOperationCompleted
            End If
            ' Completion is signalled by ExcluiPedOfertaPubCompleted.
            Me.InvokeAsync("ExcluiPedOfertaPub", New Object() {p_pedido}, Me.ExcluiPedOfertaPubOperationCompleted, userState)
        End Sub
        
        Private Sub OnExcluiPedOfertaPubOperationCompleted(ByVal arg As Object)
            ' The outcome is lost if no handler is attached.
            If (Not (Me.ExcluiPedOfertaPubCompletedEvent) Is Nothing) Then
                ' Typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwarded as ExcluiPedOfertaPubCompletedEventArgs.
                RaiseEvent ExcluiPedOfertaPubCompleted(Me, New ExcluiPedOfertaPubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/ValidaPedOfertaPub", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaPedOfertaPub(ByVal p_validacao() As String) As String
            ' The whole string array is one element of the Object array. If p_validacao were
            ' passed directly, array covariance would let it pass as Object(), and each string
            ' would be read as a separate parameter.
            Dim results() As Object = Me.Invoke("ValidaPedOfertaPub", New Object() {p_validacao})
            ' The array goes in and a single String comes back at index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginValidaPedOfertaPub(ByVal p_validacao() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is again wrapped as the only parameter, matching the blocking call.
            Return Me.BeginInvoke("ValidaPedOfertaPub", New Object() {p_validacao}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndValidaPedOfertaPub(ByVal asyncResult As System.IAsyncResult) As String
            ' Completes BeginValidaPedOfertaPub and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' String result from the first reply element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaPedOfertaPubAsync(ByVal p_validacao() As String)
            ' Forwards the array reference unchanged with a Nothing userState to the two-argument
            ' overload.
            Me.ValidaPedOfertaPubAsync(p_validacao, Nothing)
        End Sub
        
    End Class
    
End Namespace
