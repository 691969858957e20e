' Stand-in for the wagering back-end (the VELBERO web service at http://<cmy>.terminals.example/
' ws<CMY>.asmx), the report service (BELSAVIK, .../Service1.asmx) and the report PDF host
' (http://pdf.reportserver.example/Cmy/<cmy>/<file>). The program reaches it through the HTTP proxy
' setting, so requests arrive as proxy requests for those hosts and are routed by their path.
'
' Usage: mono Backend.exe [port] [seed file]   (port also from BACKEND_PORT, default 8080;
' report PDFs are written under BACKEND_PDF_DIR, default <temp>/backend-pdf)
Imports System.IO
Imports System.Net

Module Program

    Private state As State
    Private velbero As SoapEndpoint
    Private belsavik As SoapEndpoint
    Private pdfRoot As String

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), If(Environment.GetEnvironmentVariable("BACKEND_PORT"), "8080"))
        Dim seed = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml"))
        pdfRoot = If(Environment.GetEnvironmentVariable("BACKEND_PDF_DIR"), Path.Combine(Path.GetTempPath(), "backend-pdf"))
        state = New State(XDocument.Load(seed))
        Dim ops As New VelberoService(state)
        Dim reports As New ReportService(state, pdfRoot)
        velbero = New SoapEndpoint(GetType(LanmeRio.VELBERO.Service1),
                                   AddressOf ops.Run)
        belsavik = New SoapEndpoint(GetType(LanmeRio.BELSAVIK.Service1),
                                    Function(m, a) reports.Make(m.Name, m.GetParameters().Select(Function(p) p.Name).ToArray(), a))

        ' "+" accepts any Host header: proxied requests name the service's host, not this machine.
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://+:" & port & "/")
        listener.Start()
        Console.WriteLine("Backend stand-in for community " & state.Info.cmy & " listening on port " & port & ", PDFs in " & pdfRoot)
        Do
            Dim ctx = listener.GetContext()
            Try
                Route(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                Try
                    ctx.Response.StatusCode = 500
                Catch
                End Try
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Private Sub Route(ctx As HttpListenerContext)
        Dim url = ctx.Request.Url
        Dim file = Path.GetFileName(url.AbsolutePath)
        Console.WriteLine(ctx.Request.HttpMethod & " " & url.Host & url.AbsolutePath)
        If ctx.Request.HttpMethod = "POST" AndAlso file.Equals("Service1.asmx", StringComparison.OrdinalIgnoreCase) Then
            belsavik.Handle(ctx)
        ElseIf ctx.Request.HttpMethod = "POST" AndAlso file.Equals("ws" & state.Info.cmy & ".asmx", StringComparison.OrdinalIgnoreCase) Then
            velbero.Handle(ctx)
        ElseIf ctx.Request.HttpMethod = "GET" AndAlso url.AbsolutePath.StartsWith("/Cmy/", StringComparison.OrdinalIgnoreCase) Then
            ' /Cmy/<cmy>/<file>: the folder name is kept upper case, so any spelling of the community works.
            Dim parts = url.AbsolutePath.Split("/"c)
            Dim local = If(parts.Length = 4, Path.Combine(pdfRoot, "Cmy", parts(2).ToUpperInvariant(), Path.GetFileName(Uri.UnescapeDataString(parts(3)))), "")
            If local <> "" AndAlso IO.File.Exists(local) Then
                Dim bytes = IO.File.ReadAllBytes(local)
                ctx.Response.ContentType = "application/pdf"
                ctx.Response.ContentLength64 = bytes.Length
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            Else
                ctx.Response.StatusCode = 404
            End If
        Else
            ' Another community's service, or anything else: no such server here.
            ctx.Response.StatusCode = 404
        End If
    End Sub

End Module
