''' <summary>
''' Starts the MapLink stand-in (stubs/MapLink) on a free loopback port for the tests of a class and
''' points the MapLink client endpoints of the test configuration (App.config) at it; stops it after.
''' </summary>
Public Class MapLinkServerFixture
    Implements IDisposable

    Private ReadOnly Server As Process
    Private ReadOnly Saved As New List(Of KeyValuePair(Of System.ServiceModel.Configuration.ChannelEndpointElement, Uri))

    Public Sub New()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "MapLink", "bin", "Debug", "net48", "MapLinkServer.exe"))
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ http://127.0.0.1:" & port & "/")
        psi.UseShellExecute = False
        Server = Process.Start(psi)
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Exit For
                End Using
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next

        ' The clients read their endpoint from the configuration each time one is made.
        Dim client = CType(System.Configuration.ConfigurationManager.GetSection("system.serviceModel/client"), System.ServiceModel.Configuration.ClientSection)
        For Each ep As System.ServiceModel.Configuration.ChannelEndpointElement In client.Endpoints
            Saved.Add(New KeyValuePair(Of System.ServiceModel.Configuration.ChannelEndpointElement, Uri)(ep, ep.Address))
            ep.Address = New UriBuilder(ep.Address) With {.Port = port}.Uri
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ep In Saved
            ep.Key.Address = ep.Value
        Next
        Try
            If Not Server.HasExited Then Server.Kill()
            Server.WaitForExit(5000)
        Catch
        End Try
    End Sub
End Class
