' Stand-in for the maker's registration server, a licence server that is not to be had here. It
' listens on the loopback address that the program's setting registratieadres names, by default
' http://127.0.0.1:8017/, or on the prefix given as its argument, and refuses every request: it
' never gives an access code.
Module registratieserver

    Sub Main(ByVal args() As String)
        Dim luisteraar As New System.Net.HttpListener()
        luisteraar.Prefixes.Add(If(args.Length > 0, args(0), "http://127.0.0.1:8017/"))
        luisteraar.Start()
        Dim antwoord() As Byte = System.Text.Encoding.UTF8.GetBytes("Registratie geweigerd: deze server geeft geen toegangscodes uit.")
        Do
            Dim verzoek As System.Net.HttpListenerContext = luisteraar.GetContext()
            verzoek.Response.StatusCode = 403
            verzoek.Response.ContentType = "text/plain; charset=utf-8"
            verzoek.Response.OutputStream.Write(antwoord, 0, antwoord.Length)
            verzoek.Response.Close()
        Loop
    End Sub

End Module
