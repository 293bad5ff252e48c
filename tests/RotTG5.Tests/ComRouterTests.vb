Imports System.Net
Imports RotTG5
Imports Xunit

''' <summary>
''' Each test drives ComRouter against the stand-in server on 127.0.0.1 and a free port.
''' </summary>
Public Class ComRouterTests
    Implements IDisposable

    ''' <summary>
    ''' The server's Handle writes each call here as Operation(arg, ...) under a SyncLock on this
    ''' same writer. LogLines and the clear in the streamer test lock it too, so a read never
    ''' overlaps a write from the server thread.
    ''' </summary>
    ReadOnly log As New IO.StringWriter
    ReadOnly server As RouterStandIn.StandInServer
    ReadOnly url As String
    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets its own router,
    ''' its own server and a fresh order counter.
    ''' </summary>
    ReadOnly router As New ComRouter

    Public Sub New()
        ' The server is given url & "/" while the router gets url without the slash. The server
        ' only reads the host and port from its prefix.
        url = "http://127.0.0.1:" & FreePort()
        server = New RouterStandIn.StandInServer(url & "/", "demo", "secret")
        server.Log = log
        server.Start()
        router.SetUrl(url)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Shared Function FreePort() As Integer
        Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>
    ''' Splits on LF and trims the CR that WriteLine may leave. Empty entries are dropped, so an
    ''' empty log gives no lines.
    ''' </summary>
    Function LogLines() As String()
        SyncLock log
            Return log.ToString().Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim()).ToArray()
        End SyncLock
    End Function

    ''' <summary>
    ''' Turns "&lt;o&gt;1|A|aberta|T1&lt;/o&gt;&lt;o&gt;2|B|aberta|T2&lt;/o&gt;" into
    ''' {{"1","A","aberta","T1"},{"2","B","aberta","T2"}}, that is number, text, status and change
    ''' time. A '|' inside an order's text shifts its later fields.
    ''' </summary>
    Function Ordens(ByVal texto As String) As String()()
        Return texto.Replace("</o>", "").Split(New String() {"<o>"}, StringSplitOptions.RemoveEmptyEntries).Select(Function(o) o.Split("|"c)).ToArray()
    End Function

    <Fact>
    Public Sub LoginSharesTheSessionWithTheRouterAndRejectsAWrongPassword()
        Dim sessao() As String = router.Login("demo", "secret", "INTEG")
        ' The login result is user, integrator and session id, in that order.
        Assert.Equal({"demo", "INTEG"}, sessao.Take(2))
        Assert.Equal("GetStatusRoteador|demo|INTEG", router.GetStatusRoteador())
        ' The session cookie set by Logon.asmx must also be sent to ST4RouterSimple.asmx, which is
        ' how the router call above found the session.
        Assert.Equal(sessao(2), router.cookies.GetCookies(New Uri(url & "/ST4RouterSimple.asmx"))("ASP.NET_SessionId").Value)
        Dim outro As New ComRouter
        outro.SetUrl(url)
        ' A second router is used so that the failed login leaves the first one's cookies
        ' untouched.
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() outro.Login("demo", "errada", "INTEG"))
        Assert.Contains("Invalid user or password", ex.Message)
    End Sub

    <Fact>
    Public Sub LoginNewOpensASessionForTheRouter()
        Assert.Equal("demo", router.LoginNew("demo", "secret", "INTEG", "42")(0))
        Assert.Equal("GetStatusRoteadorBmf|demo|INTEG", router.GetStatusRoteadorBmf())
    End Sub

    <Fact>
    Public Sub LogoutAndLogoutNewEndTheSession()
        router.Login("demo", "secret", "INTEG")
        Assert.True(router.Logout())
        ' Once Logout has removed the session, any router call faults.
        Assert.Throws(Of Exception)(Function() router.GetTime())
        router.Login("demo", "secret", "INTEG")
        ' LogoutNew with a user other than the session's gives false and keeps the session. The
        ' GetTime call on the next line proves the session is still alive.
        Assert.False(router.LogoutNew("outro"))
        router.GetTime()
        Assert.True(router.LogoutNew("demo"))
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() router.GetTime())
        Assert.Contains("No live session", ex.Message)
    End Sub

    <Fact>
    Public Sub RouterCallBeforeLoginThrows()
        Assert.Throws(Of Exception)(Function() router.GetOrdens(""))
    End Sub

    <Fact>
    Public Sub OrdersAreInsertedListedCancelledAndChanged()
        router.Login("demo", "secret", "INTEG")
        ' Numbers come from the server's counter, which starts at zero, so the first two orders
        ' are 1 and 2.
        Assert.Equal("1|2", router.InsereOrdem("PETR4 C 100|VALE3 V 200"))
        Dim lista()() As String = Ordens(router.GetOrdens(""))
        Assert.Equal({"PETR4 C 100", "VALE3 V 200"}, lista.Select(Function(o) o(1)))
        Assert.Equal({"aberta", "aberta"}, lista.Select(Function(o) o(2)))
        router.CancelaOrdem("1")
        lista = Ordens(router.GetOrdens(""))
        Assert.Equal("cancelada", lista(0)(2))
        router.AlteraOrdem("2|VALE3 V 300")
        ' The date passed here is order 1's cancel time. Only orders changed strictly later are
        ' returned, so only order 2, altered after the cancel, comes back.
        lista = Ordens(router.GetOrdens(lista(0)(3)))
        Assert.Equal(1, lista.Length)
        Assert.Equal({"2", "VALE3 V 300", "alterada"}, lista(0).Take(3))
        ' Stop orders share the counter with plain orders, so this one is 3.
        Assert.Equal("3", router.InsereOrdemStop("PETR4 V 100 STOP 29"))
        router.CancelaOrdemStop("3")
        lista = Ordens(router.GetOrdensStop(""))
        Assert.Equal({"3", "PETR4 V 100 STOP 29", "cancelada"}, lista(0).Take(3))
        ' A number that isn't in the list makes the server fault, and the router throws.
        Assert.Throws(Of Exception)(Function() router.CancelaOrdem("99"))
    End Sub

    <Fact>
    Public Sub PassThroughCallsReachTheServerWithTheirArguments()
        router.Login("demo", "secret", "INTEG")
        ' The server echoes the operation, the session's user and integrator, then the arguments
        ' in order. A Boolean argument comes out as true or false.
        Assert.Equal("GetCustodiaPapelClienteTrava|demo|INTEG|123|PETR4|T", router.GetCustodiaPapelClienteTrava("123", "PETR4", "T"))
        Assert.Equal({"GetFinanceiroDisponivelCliente", "demo", "INTEG", "123"}, router.GetFinanceiroDisponivelCliente("123"))
        Assert.Equal("GetExtrato|demo|INTEG|123|01/12|15/12|true", router.GetExtrato("123", "01/12", "15/12", True))
        Assert.Equal("GetOfertasPub|demo|INTEG|false", router.GetOfertasPub())
    End Sub

    <Fact>
    Public Sub SetProxySendsBothServicesThroughTheProxy()
        router.SetUrl("http://rotas.invalid:" & FreePort())
        router.SetProxy("127.0.0.1", New Uri(url).Port)
        router.Login("demo", "secret", "INTEG")
        Assert.Equal("GetStatusRoteador|demo|INTEG", router.GetStatusRoteador())
    End Sub

    <Fact>
    Public Sub ThreadStreamerAsksForOrdersNewerThanTheNewestSeenAndOutlivesBadPollsAndOrders()
        ' Sharing router.cookies lets this client's polls use the session that router.Login
        ' creates later.
        Dim cliente As New routing.ST4RouterSimple With {.Url = url & "/ST4RouterSimple.asmx", .CookieContainer = router.cookies}
        ' The first poll fails, for there is no session yet; the thread must poll again.
        Dim streamer As New ThreadStreamer(cliente)
        Dim fim As DateTime = DateTime.Now.AddSeconds(15)
        ' Waits, for at most 15 seconds, until the first poll (made before login) has reached the
        ' server.
        Do Until LogLines().Length >= 1 OrElse DateTime.Now > fim
            Threading.Thread.Sleep(100)
        Loop
        router.Login("demo", "secret", "INTEG")
        ' A '|' in this order's text leaves it with no date in its fourth field.
        cliente.InsereOrdem(New String() {"VALE3 V 200|lote"})
        router.InsereOrdem("PETR4 C 100")
        router.InsereOrdem("VALE3 V 200")
        ' Index 2 is the last order inserted, so its fourth field is the newest change time among
        ' the listed orders.
        Dim novaHora As String = Ordens(router.GetOrdens(""))(2)(3)
        SyncLock log
            ' Clearing the log leaves only the polls made after these orders exist.
            log.GetStringBuilder().Clear()
        End SyncLock
        fim = DateTime.Now.AddSeconds(15)
        Do Until LogLines().Length >= 2 OrElse DateTime.Now > fim
            Threading.Thread.Sleep(100)
        Loop
        streamer.Finalizar()
        ' Reads the private connThread field by name, so that name must match ThreadStreamer's
        ' field.
        Dim thread As Threading.Thread = CType(GetType(ThreadStreamer).GetField("connThread", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(streamer), Threading.Thread)
        Assert.True(thread.Join(10000))
        ' "GetOrdens()" is how Handle logs an empty date. The second poll must then carry
        ' novaHora, the newest date seen.
        Assert.Equal({"GetOrdens()", "GetOrdens(" & novaHora & ")"}, LogLines().Take(2))
    End Sub

    <Fact>
    Public Sub GetOrdensAsyncRaisesItsCompletedEvent()
        router.Login("demo", "secret", "INTEG")
        router.InsereOrdem("PETR4 C 100")
        Dim cliente As New routing.ST4RouterSimple With {.Url = url & "/ST4RouterSimple.asmx", .CookieContainer = router.cookies}
        Dim resultado As String = Nothing
        Dim feito As New Threading.ManualResetEvent(False)
        AddHandler cliente.GetOrdensCompleted, Sub(s, e)
                                                   resultado = e.Result
                                                   feito.Set()
                                               End Sub
        cliente.GetOrdensAsync("")
        Assert.True(feito.WaitOne(10000))
        ' The completed event delivers the list as plain text, beginning with order 1.
        Assert.StartsWith("<o>1|PETR4 C 100|aberta|", resultado)
    End Sub
End Class
