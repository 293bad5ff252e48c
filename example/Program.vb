' What the trading front end does with the COM class: create it by its ProgId, point it at the
' server, log in, send two orders, read them back, cancel one and log out.
' Arguments: base URL, user, password (default http://127.0.0.1:8090 demo secret).
Module Program
    Sub Main(ByVal args() As String)
        Dim url As String = If(args.Length > 0, args(0), "http://127.0.0.1:8090")
        Dim router As Object = CreateObject("RotTG5.ComRouter")
        router.SetUrl(url)
        Dim sessao() As String = router.Login(If(args.Length > 1, args(1), "demo"), If(args.Length > 2, args(2), "secret"), "EXEMPLO")
        Console.WriteLine("Login: " & String.Join(", ", sessao))
        Dim numeros As String = router.InsereOrdem("PETR4 C 100 30.50|VALE3 V 200 61.20")
        Console.WriteLine("InsereOrdem: " & numeros)
        Console.WriteLine("GetOrdens: " & router.GetOrdens(""))
        Console.WriteLine("CancelaOrdem: " & router.CancelaOrdem(numeros.Split("|"c)(0)))
        Console.WriteLine("GetOrdens: " & router.GetOrdens(""))
        Console.WriteLine("Logout: " & router.Logout())
    End Sub
End Module
