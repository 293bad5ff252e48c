' Wraps two generated SOAP client proxies, one for a logon service and one for a routing service,
' behind a COM-visible class. A second class polls the routing client on its own thread. Callers
' set the base URL and an optional proxy, then log in. Login stores the session cookie in the
' shared container and hands that same container to the routing client. Every routing method
' reassigns the shared cookies, forwards its arguments, and rethrows any failure as a plain
' Exception whose message is the full text of the original. The polling class asks every three
' seconds for orders newer than the latest timestamp it has seen.
Imports System.Xml.Serialization
Imports System.Web.Services
Imports System.Web.Services.Description
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.Xml
Imports System.Xml.XPath
Imports GarbeRio.Xml
Imports System.Net
Imports System.Windows.Forms
Imports Microsoft.Web.Services2
Imports Microsoft.Web.Services2.Configuration
Imports Microsoft.Web.Services2.Dime
Imports Microsoft.Web.Services2.Security
Imports Microsoft.Web.Services2.Security.Tokens
Imports Microsoft.Web.Services2.Security.X509
Imports System.Threading

<ComClass(ComRouter.ClassId, ComRouter.InterfaceId, ComRouter.EventsId)> _
Public Class ComRouter


    ''' <summary>
    ''' The three GUIDs feed the ComClass attribute, so the class, its default interface and its
    ''' event interface keep fixed COM identities.
    ''' </summary>
    Public Const ClassId As String = "05FCB4EF-7E7A-445C-8703-1FE169ACE84E"
    Public Const InterfaceId As String = "FC393171-FA23-49BA-B6DE-56712E3761B8"
    Public Const EventsId As String = "56D16C4C-1316-4FDE-B727-2990199F7731"

    ''' <summary>
    ''' This public container is shared by both clients and is reassigned before each call, so a
    ''' container swapped in by the caller is used from the next call on.
    ''' </summary>
    Public cookies As New System.Net.CookieContainer
    Dim objWSE As New routing.ST4RouterSimple
    Dim objWSEProd As New routing.ST4RouterSimple

    Dim objLogonWSE As New Logon.Logon
    Dim proxyHostName As String
    Dim proxyPort As Integer
    Dim urlRot As String
    Dim integrador As String
    Dim sifc As New SoapInputFilterCollection
    Sub New()
        Try

            ' The filter collection comes from the WSE filter configuration, and the security
            ' input filter type is removed from it. A failure here shows a message box instead of
            ' propagating, so the object is still created.
            sifc = Configuration.WebServicesConfiguration.FilterConfiguration.InputFilters
            sifc.Remove(GetType(Security.SecurityInputFilter))
            ' An infinite timeout makes these clients wait indefinitely, so a hung server blocks
            ' the calling thread.
            objLogonWSE.Timeout = Timeout.Infinite
            objWSE.Timeout = Timeout.Infinite
        Catch e As Exception

            MessageBox.Show("Erro na criação RotTG5: " & e.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' One WebProxy instance is built and shared by the routing and logon clients. It affects only
    ''' calls made after SetProxy.
    ''' </summary>
    Public Sub SetProxy(ByVal p_proxyHostName As String, ByVal p_proxyPort As Integer)
        proxyHostName = p_proxyHostName
        proxyPort = p_proxyPort
        Dim objWP As New WebProxy(proxyHostName, proxyPort)
        objWSE.Proxy = objWP
        objLogonWSE.Proxy = objWP
    End Sub

    ''' <summary>
    ''' Both endpoints are built by appending a fixed path to the base. A base ending in a slash
    ''' therefore yields a double slash in both URLs.
    ''' </summary>
    Public Sub SetUrl(ByVal p_url As String)
        urlRot = p_url
        objWSE.Url = urlRot & "/ST4RouterSimple.asmx?wsdl"
        objLogonWSE.Url = urlRot & "/Logon.asmx?wsdl"
    End Sub

    ''' <summary>
    ''' Order matters here. The container goes onto the logon client before Login so the session
    ''' cookie lands in it, and it is passed to the routing client before SetIntegrador so that call
    ''' carries the session.
    ''' </summary>
    Public Function Login(ByVal p_usuario As String, ByVal p_senha As String, ByVal p_integrador As String) As String()
        Try
            integrador = p_integrador
            Dim ret() As String
            objLogonWSE.CookieContainer = cookies
            ret = objLogonWSE.Login(p_usuario, p_senha, p_integrador)
            objWSE.CookieContainer = objLogonWSE.CookieContainer
            objWSE.SetIntegrador(p_integrador)
            Return ret
        Catch ex As Exception
            ' Rewrapping loses the original exception type; only its ToString text, including the
            ' stack trace, survives as the message.
            Throw New Exception(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' This follows the same cookie and integrator sequence as Login, but calls LoginHB with the
    ''' fixed value "TRADER_GRAFICO", empty strings for three other arguments, and the caller's
    ''' p_idnum last.
    ''' </summary>
    Public Function LoginNew(ByVal p_usuario As String, ByVal p_senha As String, ByVal p_integrador As String, ByVal p_idnum As String) As String()
        Try
            integrador = p_integrador
            Dim ret() As String
            objLogonWSE.CookieContainer = cookies
            ret = objLogonWSE.LoginHB(p_usuario, p_senha, p_integrador, "", "TRADER_GRAFICO", "", "", p_idnum)
            objWSE.CookieContainer = objLogonWSE.CookieContainer
            objWSE.SetIntegrador(p_integrador)
            Return ret
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Public Function Logout() As Boolean

        ' The cookies are assigned before the Try, so the logout request carries the session
        ' obtained at login.
        objLogonWSE.CookieContainer = cookies
        Try

            Return objLogonWSE.Logout

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' This is the same as Logout, except that the user name is sent to the service's LogoutNew.
    ''' </summary>
    Public Function LogoutNew(ByVal p_usuario As String) As Boolean

        objLogonWSE.CookieContainer = cookies
        Try

            Return objLogonWSE.LogoutNew(p_usuario)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Public Function GetTime() As String

        ' From here on, each routing wrapper follows this pattern: attach the shared cookies, call
        ' the routing client, and return its result unchanged.
        objWSE.CookieContainer = cookies
        Try

            Return objWSE.GetTime

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Public Function GetStatusRoteador() As String

        objWSE.CookieContainer = cookies
        Try

            Return objWSE.GetStatusRoteador

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Public Function GetStatusRoteadorBmf() As String

        objWSE.CookieContainer = cookies
        Try

            Return objWSE.GetStatusRoteadorBmf

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Public Function GetOrdens(ByVal p_params As String) As String
        ' The empty default is never returned on failure, because every exception is rethrown. The
        ' service's string comes back as-is.
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetOrdens(p_params)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetOrdensStop(ByVal p_params As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetOrdensStop(p_params)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function InsereOrdem(ByVal p_ordens As String) As String
        Dim str As String = ""
        Dim strOrds() As String
        objWSE.CookieContainer = cookies
        Try
            ' Pipe-delimited text becomes a string array, one element per segment. For example,
            ' "A|B|C" gives three elements, "A||B" gives an empty middle element, and an empty
            ' string gives a one-element array holding "". Nothing input throws inside the Try and
            ' is rewrapped.
            strOrds = p_ordens.Split(New Char() {"|"c})
            str = objWSE.InsereOrdem(strOrds)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function InsereOrdemStop(ByVal p_ordens As String) As String
        Dim str As String = ""
        Dim strOrds() As String
        objWSE.CookieContainer = cookies
        Try
            ' This uses the same pipe splitting as InsereOrdem before calling the stop-order
            ' insert.
            strOrds = p_ordens.Split(New Char() {"|"c})
            str = objWSE.InsereOrdemStop(strOrds)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function CancelaOrdem(ByVal p_ordens As String) As String
        Dim str As String = ""
        Dim strOrds() As String
        objWSE.CookieContainer = cookies
        Try
            ' Cancellation takes the same pipe-split array form as insertion.
            strOrds = p_ordens.Split(New Char() {"|"c})
            str = objWSE.CancelaOrdem(strOrds)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function CancelaOrdemStop(ByVal p_ordens As String) As String
        Dim str As String = ""
        Dim strOrds() As String
        objWSE.CookieContainer = cookies
        Try
            ' Stop cancellations are split on pipes the same way.
            strOrds = p_ordens.Split(New Char() {"|"c})
            str = objWSE.CancelaOrdemStop(strOrds)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetDadosPapel(ByVal p_papel As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetDadosPapel(p_papel)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function AlteraOrdem(ByVal p_ordem As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            ' Unlike insert and cancel, the change request is forwarded as one unsplit string.
            str = objWSE.AlteraOrdem(p_ordem)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetFinanceiroDisponivelCliente(ByVal p_codCli As String) As String()
        objWSE.CookieContainer = cookies
        Try

            ' The service's string array is returned directly, with no local default.
            Return objWSE.GetFinanceiroDisponivelCliente(p_codCli)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Public Function GetCustodiaPapelClienteTrava(ByVal p_codCli As String, ByVal p_papel As String, ByVal p_trava As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustodiaPapelClienteTrava(p_codCli, p_papel, p_trava)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetCustAberAss(ByVal p_codCli As String, ByVal p_papel As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustAberAss(p_codCli, p_papel)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetCustAberCli(ByVal p_codCli As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustAberCli(p_codCli)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetCustAberCliBMF(ByVal p_codCli As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustAberCliBMF(p_codCli)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetCustodiaPapel(ByVal p_codCli As String, ByVal p_papel As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustodiaPapel(p_codCli, p_papel)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetCustodiaPapelCliente(ByVal p_codCli As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustodiaPapelCliente(p_codCli)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetCustodiaPapelClienteBMF(ByVal p_codCli As String, ByVal p_papel As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetCustodiaPapelClienteBMF(p_codCli, p_papel)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function InserePedOfertaPub(ByVal p_pedido As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.InserePedOfertaPub(p_pedido)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str

    End Function

    Public Function GetPedidoOferta(ByVal p_filtro As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetPedidoOferta(p_filtro)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str

    End Function

    Public Function GetOfertasPub() As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            ' The single argument is always False, and callers of this wrapper cannot change it.
            str = objWSE.GetOfertasPub(False)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetSubContas(ByVal p_gestor As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetSubContas(p_gestor)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetExecucoesOrdem(ByVal p_numOrdem As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetExecucoesOrdem(p_numOrdem)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetDetalhesOrdem(ByVal p_data As String, ByVal p_numOrdem As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetDetalhesOrdem(p_data, p_numOrdem)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetResumoOrdem(ByVal p_data As String, ByVal p_cliente As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetResumoOrdem(p_data, p_cliente)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetExecucoesCliente(ByVal p_data As String, ByVal p_cliente As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetExecucoesCliente(p_data, p_cliente)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetExtrato(ByVal p_codCli As String, ByVal p_dtIni As String, ByVal p_dtFim As String, ByVal p_completo As Boolean) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            ' Date bounds pass through as text with no parsing or validation, so their format is
            ' whatever the service expects.
            str = objWSE.GetExtrato(p_codCli, p_dtIni, p_dtFim, p_completo)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetFatura(ByVal p_codCli As String, ByVal p_data As String, ByVal p_completo As Boolean) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetFatura(p_codCli, p_data, p_completo)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str
    End Function

    Public Function GetContEmprestimo(ByVal p_params As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetContEmprestimo(p_params)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str

    End Function

    Public Function GetPedEmprestimo(ByVal p_params As String) As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetPedEmprestimo(p_params)

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str

    End Function

    Public Function GetAssessores() As String
        Dim str As String = ""
        objWSE.CookieContainer = cookies
        Try
            str = objWSE.GetAssessores()

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
        Return str

    End Function

End Class

''' <summary>
''' Background poller that repeatedly fetches orders through a routing client supplied by its
''' creator and tracks the latest order timestamp seen.
''' </summary>
Public Class ThreadStreamer
    Dim connThread As Thread
    ''' <summary>
    ''' This stop flag is set by Finalizar and checked once per loop pass.
    ''' </summary>
    Dim termina As Boolean
    ''' <summary>
    ''' This is the high-water mark sent to GetOrdens as its filter. It starts as Nothing, and
    ''' IsNullOrEmpty treats Nothing and "" alike as no prior timestamp.
    ''' </summary>
    Dim maiorDataHora As String
    Dim objWSE As routing.ST4RouterSimple
    Dim retorno As String
    Dim ordem As String
    ''' <summary>
    ''' Clearing the mark makes the next poll send "" and treats the stored value as
    ''' DateTime.MinValue, so the first dated order received becomes the new mark.
    ''' </summary>
    Public Sub ResetaMaiorDataHora()
        maiorDataHora = ""
    End Sub

    ''' <summary>
    ''' The thread starts as soon as the object is built and uses the caller's client, so that
    ''' client's URL, proxy, cookies and timeout apply. A new Thread is foreground by default, so it
    ''' keeps the process alive until Finalizar ends the loop.
    ''' </summary>
    Public Sub New(ByVal obj As routing.ST4RouterSimple)
        objWSE = obj
        connThread = New Thread(New ThreadStart(AddressOf Me.Executa))
        connThread.Start()
        termina = False
    End Sub

    Public Sub Executa()

        Do Until termina
            ' The sleep comes before each request, so the first poll happens three seconds after
            ' construction.
            System.Threading.Thread.Sleep(3000)
            ' A failed request or an unreadable reply is dropped, and the next cycle asks again.
            Try
                ' Wrapping the reply in an <ords> root lets the sequence of <o> elements parse as
                ' one XML document for the reader.
                retorno = "<ords>" & objWSE.GetOrdens(maiorDataHora) & "</ords>"

                Dim x As New GarbeRio.Xml.STXmlReader(retorno, False)
                Dim numOrds As Integer
                Dim a As Integer
                ' Orders are counted by their "o" tag and then read one by one by index. A reply
                ' with no <o> elements skips the loop.
                numOrds = x.getCountTagPai("o")
                For a = 0 To numOrds - 1
                    ordem = x.getConteudoTag("", "o", a, "")
                    If Not "" = ordem Then
                        ' Field 4 (index 3) of each pipe-separated order is parsed as a date with
                        ' the current culture. It replaces the stored value only when strictly
                        ' later. An order with fewer than 4 fields, or an unparsable date, is
                        ' skipped.
                        Try
                            If DateTime.Compare(DateTime.Parse(ordem.Split(New Char() {"|"c})(3)), If(String.IsNullOrEmpty(maiorDataHora), DateTime.MinValue, DateTime.Parse(maiorDataHora))) > 0 Then
                                ' The raw text is stored, not the parsed value, so the service
                                ' gets its own format back and each later comparison parses it
                                ' again. If a reply holds times t1 and then a later t2, the mark
                                ' ends at t2, and it also ends at t2 when they arrive in the other
                                ' order.
                                maiorDataHora = ordem.Split(New Char() {"|"c})(3)
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
            Catch ex As Exception
            End Try
        Loop
    End Sub
    ''' <summary>
    ''' Finalizar only sets the flag and does not wait. The thread exits after its current sleep and
    ''' any pending request finish, which can take three seconds plus the request's duration.
    ''' </summary>
    Public Sub Finalizar()
        termina = True
    End Sub
End Class
