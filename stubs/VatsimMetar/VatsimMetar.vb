' Stand-in for VATSIM's METAR server, which can't be reached here. It answers
' GET /data/metar.php?id=<ICAO> on this machine's loopback, port 80 (the hosts line that
' stubs/metar.sh adds points usa-s1.vatsim.net there), with the report line of that station's
' file in the folder named by the first argument, and an empty body for a station it lacks.
Module VatsimMetar

    Sub Main(ByVal args() As String)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://usa-s1.vatsim.net:80/data/metar.php/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim station As String = Path.Combine(args(0), context.Request.QueryString("id") & ".TXT")
            Dim report As String = ""
            If File.Exists(station) Then report = File.ReadAllLines(station)(1)
            Dim body() As Byte = Text.Encoding.ASCII.GetBytes(report)
            context.Response.ContentType = "text/plain"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

End Module
