' Stand-in for the Helios fleet-tracking service (the server that commands the tracking units), which
' can't be had here. It answers the SOAP 1.1 calls that the program's own HeliosServiceClient sends
' (BasicHttpBinding, contract HeliosWCF.IHeliosService, reply HeliosWCF.ReturnInfo) from a small fleet
' kept in one data file, and serves the self-update files under /HeliosUpdate/.
'
'   mono HeliosServer.exe [prefix] [data file]
'     prefix     loopback address to listen on, default http://127.0.0.1:8732/
'     data file  default HeliosData.xml beside the program; a path that does not exist yet starts as a
'                copy of that seed
'
' HeliosOps.tsv (beside the program) says how each operation is answered; HeliosReports.vb holds the
' operations worked out in code. Seeded users: domain "demo", MASTER/master and operador/operador;
' domain "demo-sul", gerente/gerente.
Module Program

    Public Store As HeliosStore
    Public Ops As HeliosDispatcher

    Function Main(ByVal args() As String) As Integer
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8732/")
        If Not prefix.EndsWith("/") Then prefix &= "/"
        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim seed As String = Path.Combine(baseDir, "HeliosData.xml")
        Dim dataFile As String = If(args.Length > 1, Path.GetFullPath(args(1)), seed)
        If Not File.Exists(dataFile) Then File.Copy(seed, dataFile)

        Store = New HeliosStore(dataFile)
        Ops = New HeliosDispatcher(Path.Combine(baseDir, "HeliosOps.tsv"))

        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("Helios stand-in listening on {0} (data: {1})", prefix, dataFile)

        Do
            Dim ctx As Net.HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Console.WriteLine(ex.Message)
                Exit Do
            End Try
            Try
                Handle(ctx, baseDir)
            Catch ex As Exception
                Console.WriteLine("{0} {1}: {2}", ctx.Request.HttpMethod, ctx.Request.Url, ex)
                Try
                    ctx.Response.StatusCode = 500
                    ctx.Response.Close()
                Catch
                End Try
            End Try
        Loop
        Return 0
    End Function

    Private Sub Handle(ByVal ctx As Net.HttpListenerContext, ByVal baseDir As String)
        Dim req = ctx.Request
        If req.HttpMethod = "GET" Then
            ServeUpdateFile(ctx, baseDir)
            Return
        End If

        Dim doc As New XmlDocument()
        doc.Load(req.InputStream)
        Dim body As XmlElement = Nothing
        For Each n As XmlNode In doc.DocumentElement.ChildNodes
            If TypeOf n Is XmlElement AndAlso n.LocalName = "Body" Then body = CType(n, XmlElement)
        Next
        Dim call_ As XmlElement = body.ChildNodes.OfType(Of XmlElement)().First()
        Dim op As String = call_.LocalName
        Dim p As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each e As XmlElement In call_.ChildNodes.OfType(Of XmlElement)()
            p(e.LocalName) = e.InnerText
        Next

        Dim result As Object = Ops.Execute(op, p)

        Dim res = ctx.Response
        res.ContentType = "text/xml; charset=utf-8"
        ' One call per connection: Mono's listener drops idle kept-alive connections that the
        ' client may still reuse, and that call would then hang until the client's timeout.
        res.KeepAlive = False
        Dim ms As New MemoryStream()
        Using w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartElement("s", "Envelope", "http://schemas.xmlsoap.org/soap/envelope/")
            w.WriteStartElement("s", "Body", "http://schemas.xmlsoap.org/soap/envelope/")
            w.WriteStartElement(op & "Response", "http://tempuri.org/")
            If TypeOf result Is Boolean Then
                w.WriteElementString(op & "Result", "http://tempuri.org/", If(CBool(result), "true", "false"))
            Else
                Dim dcs As New Runtime.Serialization.DataContractSerializer(GetType(HeliosWCF.ReturnInfo), op & "Result", "http://tempuri.org/")
                dcs.WriteObject(w, result)
            End If
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        res.ContentLength64 = ms.Length
        ms.Position = 0
        ms.CopyTo(res.OutputStream)
        res.Close()
    End Sub

    ' GET /HeliosUpdate/<file>: files of the HeliosUpdate folder beside the program. In the XML the
    ' text {host} becomes the host and port the request was sent to, so the link it gives comes back here.
    Private Sub ServeUpdateFile(ByVal ctx As Net.HttpListenerContext, ByVal baseDir As String)
        Dim res = ctx.Response
        Dim parts = ctx.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
        Dim file As String = Nothing
        If parts.Length = 2 AndAlso parts(0).Equals("HeliosUpdate", StringComparison.OrdinalIgnoreCase) AndAlso parts(1).IndexOf("..") < 0 Then
            file = Path.Combine(baseDir, "HeliosUpdate", Uri.UnescapeDataString(parts(1)))
        End If
        If file Is Nothing OrElse Not IO.File.Exists(file) Then
            res.StatusCode = 404
            res.Close()
            Return
        End If
        Dim data As Byte() = IO.File.ReadAllBytes(file)
        If file.EndsWith(".xml", StringComparison.OrdinalIgnoreCase) Then
            data = Encoding.UTF8.GetBytes(Encoding.UTF8.GetString(data).Replace("{host}", ctx.Request.Url.Authority))
            res.ContentType = "text/xml; charset=utf-8"
        Else
            res.ContentType = "application/octet-stream"
        End If
        res.ContentLength64 = data.Length
        res.OutputStream.Write(data, 0, data.Length)
        res.Close()
    End Sub

End Module
