Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace routing
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ST4RouterSimpleSoap", [Namespace]:="http://localhost/ST4WsRouter")>  _
    Partial Public Class ST4RouterSimple
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field holds the SendOrPostCallback delegate for one web method's asynchronous form.
        ''' This is the delegate type that SoapHttpClientProtocol.InvokeAsync takes to report
        ''' completion through the caller's synchronization context. Each field is separate, so
        ''' completions of different operations stay apart.
        ''' </summary>
        Private SetIntegradorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field starts as Nothing and is filled on the first GetTimeAsync call. That one
        ''' delegate is then reused by every later asynchronous GetTime call on this proxy instance.
        ''' </summary>
        Private GetTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetZipDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is filled the same way by the first GetStatusRoteadorAsync call and reused
        ''' afterwards, so repeated calls do not create a new delegate each time.
        ''' </summary>
        Private GetStatusRoteadorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusRoteadorMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusRoteadorBmfOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusRoteadorBmfMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusRoteadorMsgLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusRoteadorBmfMsgLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSnapshotOrdensOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdensShortOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdensOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdensStopOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereOrdemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereOrdemAgendadaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdensAgendadaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelaOrdemAgendadaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereOrdemTravasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustodiaPapelClienteTravaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereOrdemStopOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelaOrdemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AlteraOrdemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AlteraOrdemStopOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelaOrdemStopOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetContEmprestimoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPedEmprestimoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereOfrEmprestimoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDadosPapelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustAberCliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustAberCliBMFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustAberAssOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustodiaPapelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustodiaPapelClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFinanceiroDisponivelClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSaldoDisponivelClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubContasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubContasCompactadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubContasShortOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSubContasAssOrdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExecucoesOrdemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDetalhesOrdemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResumoOrdemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResumoOrdemBmfOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDicionarioPapelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOfertasPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InserePedOfertaPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AlteraPedOfertaPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExcluiPedOfertaPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidaPedOfertaPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DesvalidaPedOfertaPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidaLimPedOfrPubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AlteraOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExcluiOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOfertasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPedidoOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemPedOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssociaPDFOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ResultadoOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResultOfertasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemPDFOfertaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExecucoesClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExecucoesDiaClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSaldoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSaldoBMFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustodiaPapelClienteBMFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFaturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAssessoresOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExtratoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTravasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVencOpcOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsereLogAdministrativoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLimiteBmfQuantitativosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLimiteBmfQuantitativoseFinanceiroOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFinanceiroDisponivelRetiradaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWsVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is False only while default credentials came from the constructor's local-address
        ''' rule. Once it is True, the Url setter leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' After construction, useDefaultCredentialsSetExplicitly is False only when the starting
        ''' address is a local file-system service. In that case default credentials stay on until
        ''' the Url setter moves to a non-local address or the caller assigns UseDefaultCredentials
        ''' itself.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so MyBase.Url already holds the base class's
            ' starting value when the shadowed Url setter below reads it for its comparison.
            MyBase.New
            ' This is assigned through Me.Url rather than MyBase.Url so the credential rule in the
            ' shadowed setter also applies to the starting address. At this point the flag is
            ' still False.
            Me.Url = "http://router.example/ST4RouterSimple.asmx"
            ' The check runs only after Url is assigned, because Url's own setter may already have
            ' switched default credentials off while moving away from the base class's starting
            ' URL.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which marks the credentials as explicitly
                ' chosen. The next line must stay after it to clear that mark again, or later Url
                ' changes would never revert the credentials.
                Me.UseDefaultCredentials = true
                ' Trace: a local starting address leaves UseDefaultCredentials True and the flag
                ' False. Setting Url to a non-local address afterwards turns default credentials
                ' off, while setting it to another local address keeps them on.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the choice is frozen at once, so no later change of Url
                ' will touch UseDefaultCredentials unless the caller sets it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member rather than overriding it. Code that reaches this object
        ''' through a SoapHttpClientProtocol or other base-typed reference sets MyBase.Url directly
        ''' and skips the credential rule below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter only reads the base value; the shadowing changes nothing about
                ' reading the address, only what happens to credentials when it is written.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when moving from a local file-system
                ' address to a non-local one, and only if nobody chose them on purpose. Moving
                ' from non-local to local never turns them on here.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase.UseDefaultCredentials instead of Me.UseDefaultCredentials
                    ' on purpose, because the shadowed setter would set
                    ' useDefaultCredentialsSetExplicitly to True and freeze this automatic choice
                    ' as if the caller had made it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base Url is written last because the test above compares the old MyBase.Url
                ' with the new value. Swapping the order would compare the new address with
                ' itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is also Shadows, so a base-typed reference that sets UseDefaultCredentials leaves
        ''' the flag untouched, and a later Url change may still clear the value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reading goes straight to the base property, so the value seen here is whatever
                ' was last written through either the shadowed property or the base class.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base property is written before the flag is set, but neither step reads the
                ' other, so a caller sees the new value and the frozen state together once the
                ' setter returns.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the value already held, counts as an explicit choice and
                ' stops the Url setter from overriding it from then on.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each operation has its own Completed event, typed by a handler delegate of matching
        ''' name. Renaming an operation means renaming its callback field, its event and its handler
        ''' type together.
        ''' </summary>
        Public Event SetIntegradorCompleted As SetIntegradorCompletedEventHandler
        
        ''' <summary>
        ''' GetTimeCompleted is raised from OnGetTimeOperationCompleted only when at least one
        ''' handler is attached. It carries GetTimeCompletedEventArgs built from the raw Results
        ''' array, so the string reply travels with the event rather than through a return value.
        ''' </summary>
        Public Event GetTimeCompleted As GetTimeCompletedEventHandler
        
        Public Event GetZipDataCompleted As GetZipDataCompletedEventHandler
        
        ''' <summary>
        ''' GetStatusRoteadorCompleted is the event the asynchronous GetStatusRoteador path is meant
        ''' to reach. Its handler type must match the name that the operation's completion method
        ''' raises.
        ''' </summary>
        Public Event GetStatusRoteadorCompleted As GetStatusRoteadorCompletedEventHandler
        
        Public Event GetStatusRoteadorMsgCompleted As GetStatusRoteadorMsgCompletedEventHandler
        
        Public Event GetStatusRoteadorBmfCompleted As GetStatusRoteadorBmfCompletedEventHandler
        
        Public Event GetStatusRoteadorBmfMsgCompleted As GetStatusRoteadorBmfMsgCompletedEventHandler
        
        Public Event GetStatusRoteadorMsgLoginCompleted As GetStatusRoteadorMsgLoginCompletedEventHandler
        
        Public Event GetStatusRoteadorBmfMsgLoginCompleted As GetStatusRoteadorBmfMsgLoginCompletedEventHandler
        
        Public Event GetSnapshotOrdensCompleted As GetSnapshotOrdensCompletedEventHandler
        
        Public Event GetOrdensShortCompleted As GetOrdensShortCompletedEventHandler
        
        Public Event GetOrdensCompleted As GetOrdensCompletedEventHandler
        
        Public Event GetOrdensStopCompleted As GetOrdensStopCompletedEventHandler
        
        Public Event InsereOrdemCompleted As InsereOrdemCompletedEventHandler
        
        Public Event InsereOrdemAgendadaCompleted As InsereOrdemAgendadaCompletedEventHandler
        
        Public Event GetOrdensAgendadaCompleted As GetOrdensAgendadaCompletedEventHandler
        
        Public Event CancelaOrdemAgendadaCompleted As CancelaOrdemAgendadaCompletedEventHandler
        
        Public Event InsereOrdemTravasCompleted As InsereOrdemTravasCompletedEventHandler
        
        Public Event GetCustodiaPapelClienteTravaCompleted As GetCustodiaPapelClienteTravaCompletedEventHandler
        
        Public Event InsereOrdemStopCompleted As InsereOrdemStopCompletedEventHandler
        
        Public Event CancelaOrdemCompleted As CancelaOrdemCompletedEventHandler
        
        Public Event AlteraOrdemCompleted As AlteraOrdemCompletedEventHandler
        
        Public Event AlteraOrdemStopCompleted As AlteraOrdemStopCompletedEventHandler
        
        Public Event CancelaOrdemStopCompleted As CancelaOrdemStopCompletedEventHandler
        
        Public Event GetContEmprestimoCompleted As GetContEmprestimoCompletedEventHandler
        
        Public Event GetPedEmprestimoCompleted As GetPedEmprestimoCompletedEventHandler
        
        Public Event InsereOfrEmprestimoCompleted As InsereOfrEmprestimoCompletedEventHandler
        
        Public Event GetDadosPapelCompleted As GetDadosPapelCompletedEventHandler
        
        Public Event GetCustAberCliCompleted As GetCustAberCliCompletedEventHandler
        
        Public Event GetCustAberCliBMFCompleted As GetCustAberCliBMFCompletedEventHandler
        
        Public Event GetCustAberAssCompleted As GetCustAberAssCompletedEventHandler
        
        Public Event GetCustodiaPapelCompleted As GetCustodiaPapelCompletedEventHandler
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service's binding exactly. With
        ''' literal, wrapped style, the argument is serialized as a child element named p_integrador
        ''' inside a SetIntegrador element, so renaming the parameter changes the message on the
        ''' wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/SetIntegrador", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetIntegrador(ByVal p_integrador As String)
            ' The string given to Invoke must equal this method's name, because the base class
            ' looks up the method of that name to read its SOAP attribute. The returned array is
            ' discarded since the operation sends back no value; a SOAP fault from the service
            ' surfaces as a SoapException thrown here.
            Me.Invoke("SetIntegrador", New Object() {p_integrador})
        End Sub
        
        ''' <summary>
        ''' The Begin/End pair follows the IAsyncResult pattern. The callback runs when the reply
        ''' arrives, and EndSetIntegrador must then be called with the same IAsyncResult to finish
        ''' the call and observe any failure.
        ''' </summary>
        Public Function BeginSetIntegrador(ByVal p_integrador As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetIntegrador", New Object() {p_integrador}, callback, asyncState)
        End Function
        
        Public Sub EndSetIntegrador(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke rethrows any exception that occurred during the asynchronous call, so
            ' skipping this call would hide errors from the caller.
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub SetIntegradorAsync(ByVal p_integrador As String)
            ' Forwarding Nothing as userState leaves the call without a token. A caller that needs
            ' to tell overlapping calls apart, or to cancel one through CancelAsync, should use
            ' the overload that takes a userState.
            Me.SetIntegradorAsync(p_integrador, Nothing)
        End Sub
        
        Public Overloads Sub SetIntegradorAsync(ByVal p_integrador As String, ByVal userState As Object)
            ' The delegate is created only when the field is still Nothing and is kept for later
            ' calls, which is why each operation has its own field rather than a shared one.
            If (Me.SetIntegradorOperationCompleted Is Nothing) Then
                Me.SetIntegradorOperationCompleted = AddressOf Me.OnSetIntegradorOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the stored delegate receives an
            ' InvokeCompletedEventArgs through the synchronization context that was current when
            ' this method ran, which is why OnSetIntegradorOperationCompleted can cast its
            ' argument to that type.
            Me.InvokeAsync("SetIntegrador", New Object() {p_integrador}, Me.SetIntegradorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetIntegradorOperationCompleted(ByVal arg As Object)
            ' SetIntegradorCompletedEvent is the backing field Visual Basic creates for the
            ' SetIntegradorCompleted event. Checking it for Nothing skips building event arguments
            ' when no handler is listening.
            If (Not (Me.SetIntegradorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because this operation returns nothing, plain AsyncCompletedEventArgs are used.
                ' Handlers must check Error and Cancelled before treating the call as successful,
                ' since both failure and cancellation also arrive through this event.
                RaiseEvent SetIntegradorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetTime takes no arguments, so the request body holds only an empty GetTime wrapper
        ''' element in the service namespace, and the reply's single child element becomes the first
        ''' entry of the results array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetTime", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTime() As String
            ' New Object(-1) {} declares an array whose upper bound is -1, which gives a length of
            ' 0. That empty array is how Invoke is told that the operation sends no parameters.
            Dim results() As Object = Me.Invoke("GetTime", New Object(-1) {})
            ' The first element of the results array holds the operation's return value. If the
            ' reply carries no value for it, CType of Nothing to String yields Nothing rather than
            ' throwing, so callers may receive Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The asynchronous form also sends an empty argument array. The asyncState object is
        ''' handed back unchanged on the IAsyncResult for the caller's own bookkeeping.
        ''' </summary>
        Public Function BeginGetTime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTime", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetTime(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke blocks until the reply is in if it has not arrived yet, and it rethrows
            ' any failure before the result is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTimeAsync()
            ' This overload passes Nothing as userState, so completion events from overlapping
            ' GetTimeAsync calls cannot be told apart by their UserState.
            Me.GetTimeAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetTimeAsync(ByVal userState As Object)
            If (Me.GetTimeOperationCompleted Is Nothing) Then
                Me.GetTimeOperationCompleted = AddressOf Me.OnGetTimeOperationCompleted
            End If
            ' InvokeAsync receives the same zero-length argument array as the synchronous path.
            ' The cached delegate routes completion to OnGetTimeOperationCompleted.
            Me.InvokeAsync("GetTime", New Object(-1) {}, Me.GetTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the SetIntegrador path, this passes invokeArgs.Results on to
                ' GetTimeCompletedEventArgs, so the handler receives the reply together with
                ' Error, Cancelled and UserState.
                RaiseEvent GetTimeCompleted(Me, New GetTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetStatusRoteador has the same no-argument, string-returning shape as GetTime, with its
        ''' own SOAP action under the same namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://localhost/ST4WsRouter/GetStatusRoteador", RequestNamespace:="http://localhost/ST4WsRouter", ResponseNamespace:="http://localhost/ST4WsRouter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusRoteador() As String
            ' The operation name string must again match this method's name for the base class to
            ' find its SOAP attribute.
            Dim results() As Object = Me.Invoke("GetStatusRoteador", New Object(-1) {})
            ' As with GetTime, a missing return element gives Nothing rather than an exception.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetStatusRoteador(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin call shares the empty argument array and leaves finishing the call to
            ' EndGetStatusRoteador.
            Return Me.BeginInvoke("GetStatusRoteador", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetStatusRoteador(ByVal asyncResult As System.IAsyncResult) As String
            ' Any fault or transport error from the asynchronous call is thrown from here, not
            ' from the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetStatusRoteadorAsync()
            ' Without a userState, the completion event cannot identify which of several pending
            ' GetStatusRoteadorAsync calls it belongs to.
            Me.GetStatusRoteadorAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetStatusRoteadorAsync(ByVal userState As Object)
            If (Me.GetStatusRoteadorOperationCompleted Is Nothing) Then
                ' The delegate is bound to OnGetStatusRoteadorOperationCompleted once and kept in
                ' the field for every later asynchronous call of this operation.
                Me.GetStatusRoteadorOperationCompleted = AddressOf Me.OnGetStatusRoteadorOperationCompleted
            End If
            ' Completion is reported through the stored delegate on the captured synchronization
            ' context, as for the other asynchronous operations in this class.
            Me.InvokeAsync("GetStatusRoteador", New Object(-1) {}, Me.GetStatusRoteadorOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
