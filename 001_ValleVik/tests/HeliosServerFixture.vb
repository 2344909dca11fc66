<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the Helios stand-in on a free loopback port for the tests of a class, and stops it after.
''' The seeded domain, user and password are the stand-in's.
''' </summary>
Public Class HeliosServerFixture
    Implements IDisposable

    Public Const Domain As String = "demo"
    Public Const User As String = "MASTER"
    Public Const Password As String = "master"

    Public ReadOnly Host As String
    Private ReadOnly Server As Process
    Private ReadOnly DataFile As String

    Public Sub New()
        ' The program's saved settings (proxy, domains...) start from their defaults in every class.
        ValleVik.My.MySettings.Default.Reset()
        ' Connections are never closed as idle: Mono times that with a timer which, firing as the run
        ' ends, could meet the unloading of the tests' domain and hang it.
        ServicePointManager.MaxServicePointIdleTime = Timeout.Infinite
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Host = "127.0.0.1:" & port

        ' A data file of its own (started as a copy of the seed), so the tests never change the seed.
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "HeliosServer", "bin", "Debug", "net48", "HeliosServer.exe"))
        DataFile = Path.Combine(Path.GetTempPath(), "helios-" & port & ".xml")
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ http://" & Host & "/ """ & DataFile & """")
        psi.UseShellExecute = False
        Server = Process.Start(psi)

        ' Ready when the port answers.
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Exit For
                End Using
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndLiveFeed()
        Try
            If Not Server.HasExited Then Server.Kill()
            Server.WaitForExit(5000)
            File.Delete(DataFile)
        Catch
        End Try
    End Sub
End Class
