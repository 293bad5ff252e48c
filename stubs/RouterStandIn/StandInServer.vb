' Plain stand-in for the broker's Logon.asmx and ST4RouterSimple.asmx, which can't be had here.
' It is not the broker's server: it answers SOAP 1.1 (document/literal, wrapped) only for the
' operations that RotTG5.ComRouter calls, and keeps its one user's sessions and orders in memory.
Imports System.Globalization
Imports System.Net
Imports System.Xml

Public Class StandInServer
    Const Ns As String = "http://localhost/ST4WsRouter"
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const CookieName As String = "ASP.NET_SessionId"
    Const Formato As String = "yyyy-MM-dd HH:mm:ss.fff"
    ' Router operations that only echo what they got; the first answers a String().
    Shared ReadOnly PassThrough() As String = ("GetFinanceiroDisponivelCliente GetStatusRoteador GetStatusRoteadorBmf GetDadosPapel " &
        "GetCustodiaPapelClienteTrava GetCustAberAss GetCustAberCli GetCustAberCliBMF GetCustodiaPapel GetCustodiaPapelCliente " &
        "GetCustodiaPapelClienteBMF InserePedOfertaPub GetPedidoOferta GetOfertasPub GetSubContas GetExecucoesOrdem GetDetalhesOrdem " &
        "GetResumoOrdem GetExecucoesCliente GetExtrato GetFatura GetContEmprestimo GetPedEmprestimo GetAssessores").Split(" "c)

    Class Session
        Public Id, User, Integrador As String
    End Class

    Class Order
        Public Numero As Integer
        Public Texto, Status As String
        Public Hora As DateTime
    End Class

    ReadOnly listener As Sockets.TcpListener
    ReadOnly user, password As String
    ReadOnly sessions As New Dictionary(Of String, Session)
    ' Plain orders under "", stop orders under "Stop".
    ReadOnly orders As New Dictionary(Of String, List(Of Order)) From {{"", New List(Of Order)}, {"Stop", New List(Of Order)}}
    Dim lastNumero As Integer
    Dim lastHora As DateTime
    ''' <summary>Each call is written here as Operation(arg, ...).</summary>
    Public Log As IO.TextWriter = IO.TextWriter.Null

    ''' <summary>
    ''' Listens on the prefix's address and port only. Plain HTTP on a TcpListener, so that a
    ''' request sent through a proxy (absolute URI, another Host) is served as well.
    ''' </summary>
    Public Sub New(ByVal prefix As String, ByVal user As String, ByVal password As String)
        Dim endereco As New Uri(prefix)
        listener = New Sockets.TcpListener(Dns.GetHostAddresses(endereco.Host)(0), endereco.Port)
        Me.user = user
        Me.password = password
    End Sub

    Shared Sub Main(ByVal args() As String)
        Dim server As New StandInServer(args(0), args(1), args(2))
        server.Log = Console.Out
        server.Start()
        Console.WriteLine("Stand-in listening on " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Sub Serve()
        Do
            Dim client As Sockets.TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            Using client
                Dim stream As IO.Stream = client.GetStream()
                Dim alvo As String = ReadLine(stream).Split(" "c)(1)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim linha As String = ReadLine(stream)
                Do While linha <> ""
                    Dim partes() As String = linha.Split(New Char() {":"c}, 2)
                    headers(partes(0).Trim()) = partes(1).Trim()
                    linha = ReadLine(stream)
                Loop
                If headers.ContainsKey("Expect") Then Write(stream, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                Dim corpo(CInt(If(headers.ContainsKey("Content-Length"), headers("Content-Length"), "0")) - 1) As Byte
                Dim lidos As Integer = 0
                Do While lidos < corpo.Length
                    lidos += stream.Read(corpo, lidos, corpo.Length - lidos)
                Loop
                Dim sessionId As String = Nothing
                For Each cookie As String In If(headers.ContainsKey("Cookie"), headers("Cookie"), "").Split(";"c)
                    Dim kv() As String = cookie.Trim().Split(New Char() {"="c}, 2)
                    If kv(0) = CookieName AndAlso kv.Length = 2 Then sessionId = kv(1)
                Next
                Dim setCookie As String = Nothing
                Dim status As String = "200 OK"
                Dim body As String
                Try
                    body = Handle(New Uri(New Uri("http://stand-in"), alvo).AbsolutePath, sessionId, corpo, setCookie)
                Catch ex As Exception
                    status = "500 Internal Server Error"
                    body = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
                End Try
                Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>" & body & "</soap:Body></soap:Envelope>")
                Write(stream, "HTTP/1.1 " & status & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf &
                      If(setCookie Is Nothing, "", "Set-Cookie: " & setCookie & vbCrLf) & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(bytes, 0, bytes.Length)
            End Using
        Loop
    End Sub

    Shared Function ReadLine(ByVal stream As IO.Stream) As String
        Dim linha As New Text.StringBuilder
        Do
            Dim b As Integer = stream.ReadByte()
            If b < 0 OrElse b = AscW(ControlChars.Lf) Then Return linha.ToString().TrimEnd(ControlChars.Cr)
            linha.Append(ChrW(b))
        Loop
    End Function

    Shared Sub Write(ByVal stream As IO.Stream, ByVal texto As String)
        Dim bytes() As Byte = Text.Encoding.ASCII.GetBytes(texto)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    Function Handle(ByVal path As String, ByVal sessionId As String, ByVal corpo() As Byte, ByRef setCookie As String) As String
        Dim doc As New XmlDocument
        doc.Load(New IO.MemoryStream(corpo))
        Dim op As XmlNode = doc.GetElementsByTagName("Body", SoapNs)(0).SelectSingleNode("*")
        Dim name As String = op.LocalName
        Dim args As New List(Of String)
        For Each a As XmlNode In op.SelectNodes("*")
            Dim itens As XmlNodeList = a.SelectNodes("*")
            args.Add(If(itens.Count = 0, a.InnerText, String.Join(",", itens.Cast(Of XmlNode).Select(Function(i) i.InnerText))))
        Next
        SyncLock Log
            Log.WriteLine(name & "(" & String.Join(", ", args) & ")")
        End SyncLock
        Dim s As Session = Nothing
        If sessionId IsNot Nothing Then sessions.TryGetValue(sessionId, s)

        If path.EndsWith("Logon.asmx", StringComparison.OrdinalIgnoreCase) Then
            Select Case name
                Case "Login", "LoginHB"
                    If args(0) <> user OrElse args(1) <> password Then Throw New Exception("Invalid user or password.")
                    s = New Session With {.Id = Guid.NewGuid().ToString("N"), .User = args(0), .Integrador = args(2)}
                    sessions(s.Id) = s
                    setCookie = CookieName & "=" & s.Id & "; path=/"
                    Return Reply(name, Items({s.User, s.Integrador, s.Id}))
                Case "Logout", "LogoutNew"
                    Dim ok As Boolean = s IsNot Nothing AndAlso (name = "Logout" OrElse args(0) = s.User)
                    If ok Then sessions.Remove(s.Id)
                    Return Reply(name, If(ok, "true", "false"))
            End Select
        ElseIf path.EndsWith("ST4RouterSimple.asmx", StringComparison.OrdinalIgnoreCase) Then
            If s Is Nothing Then Throw New Exception("No live session: log in first.")
            Dim lista As List(Of Order) = orders(If(name.EndsWith("Stop"), "Stop", ""))
            Dim numeros As New List(Of String)
            Select Case name
                Case "SetIntegrador"
                    s.Integrador = args(0)
                    Return "<SetIntegradorResponse xmlns=""" & Ns & """ />"
                Case "GetTime"
                    Return Reply(name, DateTime.Now.ToString(Formato))
                Case "InsereOrdem", "InsereOrdemStop"
                    For Each item As XmlNode In op.SelectSingleNode("*").SelectNodes("*")
                        lastNumero += 1
                        lista.Add(New Order With {.Numero = lastNumero, .Texto = item.InnerText, .Status = "aberta", .Hora = Stamp()})
                        numeros.Add(lastNumero.ToString())
                    Next
                    Return Reply(name, String.Join("|", numeros))
                Case "GetOrdens", "GetOrdensStop"
                    Dim desde As DateTime = DateTime.MinValue
                    If args.Count > 0 AndAlso args(0) <> "" Then desde = DateTime.Parse(args(0), CultureInfo.InvariantCulture)
                    Dim texto As New Text.StringBuilder
                    For Each o As Order In lista
                        If o.Hora > desde Then texto.Append("<o>" & o.Numero & "|" & o.Texto & "|" & o.Status & "|" & o.Hora.ToString(Formato) & "</o>")
                    Next
                    Return Reply(name, System.Security.SecurityElement.Escape(texto.ToString()))
                Case "CancelaOrdem", "CancelaOrdemStop"
                    For Each item As XmlNode In op.SelectSingleNode("*").SelectNodes("*")
                        Dim o As Order = Find(lista, item.InnerText)
                        o.Status = "cancelada"
                        o.Hora = Stamp()
                        numeros.Add(item.InnerText)
                    Next
                    Return Reply(name, String.Join("|", numeros))
                Case "AlteraOrdem"
                    Dim partes() As String = args(0).Split(New Char() {"|"c}, 2)
                    Dim o As Order = Find(lista, partes(0))
                    o.Texto = partes(1)
                    o.Status = "alterada"
                    o.Hora = Stamp()
                    Return Reply(name, partes(0))
            End Select
            If Array.IndexOf(PassThrough, name) >= 0 Then
                args.InsertRange(0, {name, s.User, s.Integrador})
                If name = PassThrough(0) Then Return Reply(name, Items(args))
                Return Reply(name, System.Security.SecurityElement.Escape(String.Join("|", args)))
            End If
        End If
        Throw New Exception("Operation not served: " & path & " " & name)
    End Function

    Shared Function Find(ByVal lista As List(Of Order), ByVal numero As String) As Order
        Dim o As Order = lista.Find(Function(x) x.Numero.ToString() = numero.Trim())
        If o Is Nothing Then Throw New Exception("Order not found: " & numero)
        Return o
    End Function

    ''' <summary>The clock to the millisecond, moved on by one where it would repeat the last change time.</summary>
    Function Stamp() As DateTime
        Dim agora As DateTime = DateTime.Now
        agora = agora.AddTicks(-(agora.Ticks Mod TimeSpan.TicksPerMillisecond))
        lastHora = If(agora > lastHora, agora, lastHora.AddMilliseconds(1))
        Return lastHora
    End Function

    Shared Function Reply(ByVal name As String, ByVal result As String) As String
        Return "<" & name & "Response xmlns=""" & Ns & """><" & name & "Result>" & result & "</" & name & "Result></" & name & "Response>"
    End Function

    Shared Function Items(ByVal values As IEnumerable(Of String)) As String
        Dim texto As New Text.StringBuilder
        For Each v As String In values
            texto.Append("<string>" & System.Security.SecurityElement.Escape(v) & "</string>")
        Next
        Return texto.ToString()
    End Function
End Class
