Imports DevExpress.LookAndFeel

''' <summary>
''' Shell jobs run from the main window against the Helios stand-in: settings, update,
''' message monitor, error window, alert panel, reconnect overlay,
''' status bar, exit, and every link of the menu tab reaching its window.
''' </summary>
Public Class ShellJobsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' The fixture is kept for its Host and for signing in again after the tests that change the
    ''' session or the settings.
    ''' </summary>
    Private ReadOnly Fx As HeliosServerFixture

    Public Sub New(ByVal fx As HeliosServerFixture)
        Me.Fx = fx
        SignIn(fx)
    End Sub

    ''' <summary>Pumps messages for the seconds given.</summary>
    Private Shared Sub Pump(ByVal seconds As Double)
        ' The wait is measured against the wall clock. Each 50 ms pass runs DoEvents, so timers
        ' and BeginInvoke callbacks keep firing; Pump(3) makes about 60 passes.
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        While Date.Now < limit
            Application.DoEvents()
            Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal window of type T, and does the job on it from the window's
    ''' message queue (Mono ends at once a message box shown inside a timer tick, so the job's boxes
    ''' are seen only this way); the job closes the window. A failure closes it and is rethrown.
    ''' </summary>
    Private Shared Sub Dialog(Of T As Form)(ByVal open As Action, ByVal job As Action(Of T))
        ' ran and failure are captured by the closures below and carry results out of the modal
        ' loop that open() runs.
        Dim failure As Exception = Nothing
        Dim ran As Boolean = False
        ' A Windows Forms timer ticks on the UI thread, including inside the modal loop. Every 150
        ' ms it looks for a visible form of type T.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler tm.Tick, Sub()
                                Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Exit Sub
                                ' The timer stops before the job is queued, so the job runs once
                                ' even if the window stays visible across later ticks.
                                tm.Stop()
                                ran = True
                                f.BeginInvoke(New Action(Sub()
                                                             Try
                                                                 job(f)
                                                             Catch ex As Exception
                                                                 failure = ex
                                                                 ' Closing the form on failure lets the modal call
                                                                 ' inside open() return. Otherwise the test would
                                                                 ' wait forever.
                                                                 f.Close()
                                                             End Try
                                                         End Sub))
                            End Sub
        tm.Start()
        Try
            ' open() does not return while the modal window is shown. It returns only after the
            ' job, or the failure handler, has closed the window.
            open()
        Finally
            ' The timer is disposed in Finally, so an exception from open() cannot leave it
            ' ticking into later tests.
            tm.Dispose()
        End Try
        ' The job's exception is rethrown on the test's own call path, with the original kept as
        ' InnerException.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        ' If ran is False, no visible T appeared before open() returned.
        Assert.True(ran, GetType(T).Name & " was not shown")
    End Sub

    <Fact>
    Public Sub Settings_SkinLanguageProxyAndDomains_SavedAndUsedAtTheNextSignIn()
        Dim s As SettingsClass = ModMain.SClass
        ' The skin, CultureUI and Domains values are kept here and written back in the Finally
        ' block.
        Dim saved As String() = {s.SkinName, s.CultureUI, s.Domains}
        Try
            Dim skin As String = Nothing
            Dialog(Of FrmSettings)(Sub() Request("FrmSettings"),
                                  Sub(f)
                                      ' The Finally block restores Domains, so the list holds only
                                      ' "demo" at the start of each run.
                                      Assert.Equal({"demo"}, f.ListViewDomains.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                                      ' The first skin that differs from the current one is
                                      ' chosen, so the change can be observed. First throws if the
                                      ' combo holds only the current skin.
                                      skin = f.CboSkins.Items.Cast(Of Object).Select(Function(x) CStr(x)).First(Function(x) x <> s.SkinName)
                                      f.CboSkins.Text = skin
                                      ' Setting the combo's Text applies the skin at once, before
                                      ' anything is saved.
                                      Assert.Equal(skin, UserLookAndFeel.Default.SkinName)
                                      ' Index 1 is read back below as CultureUI "en".
                                      f.CboCulture.SelectedIndex = 1
                                      f.chbEnable.Checked = True
                                      f.txtIP.Text = "127.0.0.1"
                                      f.nudPort.Value = 3128
                                      f.TxtDominio.Text = "demo-sul"
                                      f.TxtHostAddress.Text = Fx.Host
                                      ' The new domain is added to the list with the fixture's
                                      ' host before BtnGravar saves the settings and closes the
                                      ' window.
                                      Click(f.BtnAdicionar)
                                      Click(f.BtnGravar)
                                  End Sub)

            ' Read back as the program reads them when it starts again.
            ModMain.StartApplication()
            Assert.Equal(skin, ModMain.SClass.SkinName)
            Assert.Equal("en", ModMain.SClass.CultureUI)
            Assert.True(ModMain.SClass.Proxy)
            Assert.Equal("127.0.0.1", ModMain.SClass.ProxyAddress)
            Assert.Equal(3128, ModMain.SClass.ProxyPort)

            ' The next sign-in offers the new domain and signs in through its host, with the proxy
            ' set on the service's binding (Mono's WCF client does not route through it).
            Using frm As New FrmLogin
                ' The sign-in window is shown without a modal loop, so the test can drive it
                ' directly.
                frm.Show()
                Assert.Contains("demo-sul", frm.CboDominio.Items.Cast(Of String))
                frm.CboDominio.SelectedItem = "demo-sul"
                frm.TxtUsuario.Text = "gerente"
                frm.TxtSenha.Text = "gerente"
                frm.BtnEntrar.PerformClick()
                ' The live feed is stopped right after the sign-in, and again in Finally.
                ModMain.MClass.StopUpdateTcp()
                ' Without a session, closing the sign-in ends the program.
                If ModMain.SClass.SessionID = "" Then ModMain.SClass.SessionID = "-"
            End Using
            Assert.Equal("demo-sul", ModMain.SClass.Domain)
            ' The service URL is built from the chosen domain's host.
            Assert.Equal("http://" & Fx.Host & "/HeliosService.svc", ModMain.SClass.WSUrl)
            ' The session can only be "-" if the sign-in left it empty, so this checks that a
            ' session was obtained.
            Assert.NotEqual("-", ModMain.SClass.SessionID)
        Finally
            ModMain.MClass.StopUpdateTcp()
            ' Culture and CultureUI are both restored from saved(1), which held CultureUI.
            ModMain.SClass.SkinName = saved(0) : ModMain.SClass.Culture = saved(1) : ModMain.SClass.CultureUI = saved(1)
            ModMain.SClass.Domains = saved(2)
            ' The proxy is set back to off, with an empty address and port 8080, rather than to
            ' values read before the test.
            ModMain.SClass.Proxy = False : ModMain.SClass.ProxyAddress = "" : ModMain.SClass.ProxyPort = 8080
            ModMain.SClass.WriteSettings()
            ' Signing in through the fixture again points later tests back at its host.
            SignIn(Fx)
        End Try
    End Sub

    <Fact>
    Public Sub Settings_ProxyAddressNotAnIp_IsRefusedAndNothingSaved()
        ' A new SettingsClass instance is compared before and after the test, so the final check
        ' looks past ModMain.SClass in memory.
        Dim before As Boolean = New SettingsClass().Proxy
        Dim texts As List(Of String) = Nothing
        Dialog(Of FrmSettings)(Sub() Request("FrmSettings"),
                              Sub(f)
                                  f.chbEnable.Checked = True
                                  f.txtIP.Text = "proxy.local"
                                  ' After each refused save, Visible being True shows the window
                                  ' stayed open.
                                  texts = Boxes(Sub() Click(f.BtnGravar))
                                  Assert.True(f.Visible)
                                  ' An address with its port after it is refused too.
                                  f.txtIP.Text = "10.0.0.1:3128"
                                  texts.AddRange(Boxes(Sub() Click(f.BtnGravar)))
                                  Assert.True(f.Visible)
                                  ' A domain without its host is refused too.
                                  f.TxtDominio.Text = "outro"
                                  f.TxtHostAddress.Text = ""
                                  texts.AddRange(Boxes(Sub() Click(f.BtnAdicionar)))
                                  ' The list still holds just the one "demo" entry.
                                  Assert.Equal(1, f.ListViewDomains.Items.Count)
                                  ' BtnSair closes the window without saving, which ends the modal
                                  ' loop Dialog is waiting on.
                                  Click(f.BtnSair)
                              End Sub)
        ' There must be one box for each of the three refusals.
        Assert.Equal(3, texts.Count)
        Assert.Equal(before, New SettingsClass().Proxy)
        Assert.False(ModMain.SClass.Proxy)
    End Sub

    <Fact>
    Public Sub Update_ReadsTheListFromTheHostAndDownloadsThePackage()
        ' The program runs from its own folder, where it downloads and starts the installer.
        Dim oldDir As String = Environment.CurrentDirectory
        ' The current directory is switched so that relative paths resolve in the program's
        ' folder. The Finally block restores it.
        Environment.CurrentDirectory = Application.StartupPath
        Dim installer As String = Path.Combine(Application.StartupPath, "HeliosUpdate.exe")
        ' The installer is deleted first, so the comparison below proves the update wrote it.
        File.Delete(installer)
        Dim infos As New List(Of String)
        ' Each progress text is collected; the limit argument is ignored.
        Dim handler As ModUpdate.SetProgressInfoEventHandler = Sub(info, limit) infos.Add(info)
        AddHandler ModUpdate.SetProgressInfo, handler
        Try
            ModUpdate.GetHeliosUpdate()
            Assert.Equal({"Obtendo informações...", "Downloading HeliosUpdate.zip..."}, infos)
            ' The expected package lies five folders above the test's base directory. The
            ' installer must match it byte for byte.
            Dim package As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "HeliosServer", "HeliosUpdate", "HeliosUpdate.zip"))
            Assert.Equal(File.ReadAllBytes(package), File.ReadAllBytes(installer))
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "HeliosUpdate.zip")))
            Assert.Empty(Application.OpenForms.OfType(Of FrmUpdateApp).Where(Function(f) f.Visible))

            ' Started from another folder, the older installer (0.0.0.0) in the program's folder is
            ' the one checked and replaced, with no error.
            Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "vv-update-cwd")).FullName
            ' The overwrite flag is needed because the first part left the installer in place.
            File.Copy(GetType(ShellJobsTests).Assembly.Location, installer, True)
            ' An empty list of box texts means the update showed no error.
            Assert.Empty(Boxes(Sub() ModUpdate.GetHeliosUpdate()))
            Assert.Equal(File.ReadAllBytes(package), File.ReadAllBytes(installer))
        Finally
            RemoveHandler ModUpdate.SetProgressInfo, handler
            File.Delete(installer)
            Environment.CurrentDirectory = oldDir
        End Try
    End Sub

    <Fact>
    Public Sub TcpMonitor_MasterOnly_StartStopClear()
        Dim main As FrmMain = MainWindow()
        ' A ToolStripItem reports Visible as False while its parent drop-down is closed, so the
        ' menu is opened before visibility is read.
        main.GerenciarToolStripMenuItem.ShowDropDown()
        Assert.True(main.TcpMonitorToolStripMenuItem.Visible)
        main.GerenciarToolStripMenuItem.HideDropDown()
        main.TcpMonitorToolStripMenuItem.PerformClick()
        Dim frm As FrmTcpMonitor = ModMain.fMonitor
        Assert.NotNull(frm)
        Try
            ' Início twice still leaves one subscription, which Parar ends.
            Click(frm.BtnStart)
            Click(frm.BtnStart)
            ' The live feed is started so the monitor has traffic to log.
            ModMain.MClass.StartUpdateTcp()
            WaitFor(Function() frm.TxtLog.Text.Contains("IN : "), "monitor lines")
            ' Each outgoing line carries a yyyy/MM/dd HH:mm:ss timestamp followed by "EVENTS|".
            Assert.Matches("OUT : \d{4}/\d\d/\d\d \d\d:\d\d:\d\d : EVENTS\|", frm.TxtLog.Text)
            Assert.Contains("IN : ", frm.TxtLog.Text)

            Click(frm.BtnStop)
            Application.DoEvents()
            Click(frm.BtnClear)
            Assert.Equal("", frm.TxtLog.Text)
            ' The feed is still running during these three seconds, so an empty log shows that
            ' Parar ended the monitor's subscription.
            Pump(3)
            Assert.Equal("", frm.TxtLog.Text)
        Finally
            ' The feed and the monitor window are closed even if an assertion failed.
            ModMain.MClass.StopUpdateTcp()
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TcpMonitor_OtherUser_NotOffered()
        Dim main As FrmMain = MainWindow()
        Dim before As Integer = main.MdiChildren.OfType(Of FrmTcpMonitor).Count
        ' Only the in-memory user name changes. The Finally block sets it back to the fixture's
        ' user.
        ModMain.SClass.UsrName = "operador"
        Try
            main.GerenciarToolStripMenuItem.ShowDropDown()
            Assert.False(main.TcpMonitorToolStripMenuItem.Visible)
            main.GerenciarToolStripMenuItem.HideDropDown()
            ' PerformClick fires only for an available item, so the item is forced visible. This
            ' proves the click itself is refused.
            main.TcpMonitorToolStripMenuItem.Visible = True
            main.TcpMonitorToolStripMenuItem.PerformClick()
            Assert.Equal(before, main.MdiChildren.OfType(Of FrmTcpMonitor).Count)
        Finally
            ModMain.SClass.UsrName = HeliosServerFixture.User
        End Try
    End Sub

    <Fact>
    Public Sub ErrorWindow_ShowsTheErrorItsDetailsAndSendsTheReport()
        ' Signing in to a domain whose host is wrong fails; the report goes to the previous host.
        ModMain.SClass.Domains &= "|errado@" & Fx.Host.Split(":"c)(0) & ":99999"
        Dim texts As List(Of String) = Nothing
        Dim shown As String() = Nothing
        Using frm As New FrmLogin
            Dialog(Of FrmErrorWnd)(Sub()
                                       frm.Show()
                                       frm.CboDominio.SelectedItem = "errado"
                                       frm.TxtSenha.Text = "errado"
                                       frm.BtnEntrar.PerformClick()
                                   End Sub,
                                  Sub(f)
                                      Assert.NotEqual("", f.LblDescription.Text)
                                      ' The detail text stays hidden until BtnDetalhes is clicked.
                                      Assert.False(f.TxtMessage.Visible)
                                      Click(f.BtnDetalhes)
                                      Assert.True(f.TxtMessage.Visible)
                                      ' The caption and the detail text are kept so the stored
                                      ' report can be matched against them later.
                                      shown = {f.Text, f.TxtMessage.Text}
                                      texts = Boxes(Sub() Click(f.BtnEnviar))
                                  End Sub)
        End Using
        Assert.Contains("Enviado com sucesso.", Assert.Single(texts))
        Assert.False(ModMain.fErrorWnd.Visible)

        ' The service keeps the report.
        Dim ds As New DataSet
        ' The service's data file is named by the port, which is the part of Host after the colon.
        ds.ReadXml(Path.Combine(Path.GetTempPath(), "helios-" & Fx.Host.Split(":"c)(1) & ".xml"))
        ' Requiring shown(1) to be non-empty stops an empty detail text from matching trivially.
        Assert.Contains(ds.Tables("ExceptionLog").Rows.Cast(Of DataRow), Function(r) CStr(r("Source")) = shown(0) AndAlso CStr(r("Message")) = shown(1) AndAlso shown(1) <> "")
    End Sub

    <Fact>
    Public Sub TrocarUsuario_ClosesThePreviousUsersWindows()
        Request("FrmDominio")
        Dim dominio As FrmDominio = ModMain.fDominio
        ' A window of the current user must be open before the switch.
        Assert.True(dominio.Visible)
        Try
            Using New Driver(Of FrmLogin)(Sub(f)
                                              f.CboDominio.SelectedItem = HeliosServerFixture.Domain
                                              f.TxtUsuario.Text = "operador"
                                              f.TxtSenha.Text = "operador"
                                              Click(f.BtnEntrar)
                                          End Sub)
                MainWindow().TrocarUsuarioToolStripMenuItem.PerformClick()
            End Using
            ' DoEvents runs the pending closes before the window's state is checked.
            Application.DoEvents()
            Assert.Equal("operador", ModMain.SClass.UsrName)
            Assert.True(dominio.IsDisposed)
            Assert.DoesNotContain(MainWindow().MdiChildren, Function(f) TypeOf f Is FrmDominio)
        Finally
            SignIn(Fx)
        End Try
    End Sub

    <Fact>
    Public Sub AlertPanel_ShownWhilePendingAlerts_OpensAlerts_HiddenWhenClosed()
        Dim main As FrmMain = MainWindow()
        ' The panel must be hidden before the alerts window opens.
        Assert.False(main.CustomPanelAlertas.Visible)
        Request("FrmAlertas")
        Dim frm As FrmAlertas = ModMain.fAlertas
        WaitFor(Function() main.CustomPanelAlertas.Visible, "alert panel")
        Assert.True(main.CustomPanelAlertas.Visible)
        ' PlayAlert is private, so it is read by reflection with Instance and NonPublic.
        Dim playing As FieldInfo = GetType(FrmMain).GetField("PlayAlert", BindingFlags.Instance Or BindingFlags.NonPublic)
        Assert.True(CBool(playing.GetValue(main)))

        ' The link brings the alerts forward.
        Request("FrmDominio")
        ' Another window is made active first, so bringing the alerts forward can be observed.
        Assert.IsType(Of FrmDominio)(main.ActiveMdiChild)
        ' The link is enabled so that the click is not ignored.
        main.LblAlerta.Links(0).Enabled = True
        ' OnLinkClicked is protected, so it is invoked by reflection. This raises LinkClicked as a
        ' user's click would, with no mouse input.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main.LblAlerta, New Object() {New LinkLabelLinkClickedEventArgs(main.LblAlerta.Links(0))})
        Application.DoEvents()
        Assert.Same(frm, main.ActiveMdiChild)
        ' There is still a single FrmAlertas: the window was brought forward, not opened a second
        ' time.
        Assert.Equal(1, main.MdiChildren.OfType(Of FrmAlertas).Count)

        frm.Close()
        Application.DoEvents()
        Assert.False(main.CustomPanelAlertas.Visible)
        ' Closing the alerts hides the panel and sets PlayAlert back to False.
        Assert.False(CBool(playing.GetValue(main)))
    End Sub

    ''' <summary>Starts a stand-in of its own on the port and data file given; returns when it answers.</summary>
    Private Shared Function StartServer(ByVal port As Integer, ByVal data As String) As Process
        ' The server executable is found under the same root, five folders up, as the update
        ' package.
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "HeliosServer", "bin", "Debug", "net48", "HeliosServer.exe"))
        ' Mono is started directly with the URL and the data file as arguments. Both are quoted in
        ' case the paths contain spaces.
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ http://127.0.0.1:" & port & "/ """ & data & """") With {.UseShellExecute = False})
        ' Readiness is tested by opening a TCP connection. A SocketException means nothing is
        ' listening yet, and Using closes each probe.
        WaitFor(Function()
                    Try
                        Using c As New TcpClient("127.0.0.1", port)
                            Return True
                        End Using
                    Catch ex As SocketException
                        Return False
                    End Try
                End Function, "stand-in on " & port)
        Return p
    End Function

    <Fact>
    Public Sub LostService_OverlayWhileDown_SignedInAgainWhenBack()
        ' Binding to port 0 lets the system choose a free port. The listener is stopped at once so
        ' the new server can bind that port.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' The data file is named after the port and deleted in the Finally block.
        Dim data As String = Path.Combine(Path.GetTempPath(), "helios-j8-" & port & ".xml")
        Dim server As Process = StartServer(port, data)
        Try
            ModMain.SClass.HostAddress = "127.0.0.1:" & port
            ' SetWSUrl rebuilds the service URL from the new HostAddress before authenticating.
            ModMain.SClass.SetWSUrl()
            Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, HeliosServerFixture.User, HeliosServerFixture.Password))
            Dim main As FrmMain = MainWindow()
            ModMain.MClass.StartUpdateTcp()
            Dim session As String = ModMain.SClass.SessionID
            ' The Func searches the main window's controls on each call, so it sees the overlay
            ' once it has been added.
            Dim overlay As Func(Of FrmStatusWnd) = Function() main.Controls.OfType(Of FrmStatusWnd).FirstOrDefault

            ' The service stops: the next poll fails, and the overlay tells of the attempts.
            server.Kill()
            ' Waiting for the process to exit ensures the port is closed before the overlay is
            ' awaited.
            server.WaitForExit()
            WaitFor(Function() overlay() IsNot Nothing AndAlso overlay().Visible, "reconnect overlay")
            Assert.StartsWith("Reconectando ao servidor de dados. Tentativa #", overlay().LblDescription.Text)

            ' It starts again without the old session: signed in again, the overlay goes.
            server = StartServer(port, data)
            WaitFor(Function() Not overlay().Visible, "overlay hidden")
            ' After the restart, a new session ID shows that the client signed in again.
            Assert.NotEqual(session, ModMain.SClass.SessionID)
            Assert.True(ModMain.DClass.KeepSessionAlive())
        Finally
            EndLiveFeed()
            ' server may be the second process by now; it is killed only if still running.
            If Not server.HasExited Then server.Kill()
            server.WaitForExit()
            File.Delete(data)
        End Try
    End Sub

    <Fact>
    Public Sub StatusBar_DateTimeWindowAndSystemMessages()
        Dim main As FrmMain = MainWindow()
        WaitFor(Function() main.DateTimePanel.Text <> "", "clock")
        ' The clock text is parsed in the invariant culture and must be no more than 3 s behind
        ' now.
        Dim shown As Date = Date.ParseExact(main.DateTimePanel.Text, "yyyy/MM/dd HH:mm:ss", CultureInfo.InvariantCulture)
        Assert.InRange(shown, Date.Now.AddSeconds(-3), Date.Now)

        ' The open window's messages.
        Request("FrmEventos")
        ModMain.MClass.StartUpdateTcp()
        Try
            WaitFor(Function() main.WindowPanel.Text.EndsWith("eventos recebidos."), "window message")
            Assert.EndsWith("eventos recebidos.", main.WindowPanel.Text)
        Finally
            ModMain.MClass.StopUpdateTcp()
        End Try

        ' A lost session is told in the system panel while it is renewed.
        Dim texts As New List(Of String)
        ' Every text set on the system panel is recorded.
        AddHandler main.SystemPanel.TextChanged, Sub() texts.Add(main.SystemPanel.Text)
        ' An invalid session ID makes the next service call meet a lost session. Here that call
        ' comes from opening FrmDominio.
        ModMain.SClass.SessionID = "sessao-vencida"
        Request("FrmDominio")
        Assert.Contains(texts, Function(t) t.EndsWith("Reautenticando..."))
        ' After renewing, the panel is cleared again.
        Assert.Equal("", main.SystemPanel.Text)
        Assert.NotEqual("sessao-vencida", ModMain.SClass.SessionID)
        ' The domain grid loaded, so the call that met the lost session went through after the
        ' renewal.
        Assert.Contains("demo-sul", Column(ModMain.fDominio.GridViewDomain, "Domain").Select(Function(x) CStr(x)))

        ' Renewed by the live feed, it is told on the window's thread too (the feed's thread had set it).
        Dim threads As New List(Of Integer)
        ' This second handler records the thread of each change; the first handler is still
        ' attached.
        AddHandler main.SystemPanel.TextChanged, Sub() threads.Add(Thread.CurrentThread.ManagedThreadId)
        ModMain.SClass.SessionID = "sessao-vencida"
        ModMain.MClass.StartUpdateTcp()
        Try
            ' A renewal both sets and clears the panel, so at least two changes are awaited.
            WaitFor(Function() threads.Count >= 2, "feed's renewal told")
        Finally
            ModMain.MClass.StopUpdateTcp()
        End Try
        ' Every change must arrive on the test's thread, which is the UI thread.
        Assert.All(threads, Sub(t) Assert.Equal(Thread.CurrentThread.ManagedThreadId, t))
    End Sub

    <Fact>
    Public Sub Exit_AnsweredNo_KeepsTheProgramAndItsSession()
        Dim main As FrmMain = MainWindow()
        Dim session As String = ModMain.SClass.SessionID
        ' Answer replies No to the confirmation and returns the texts shown.
        Dim texts = Answer(DialogResult.No, Sub() main.SairToolStripMenuItem.PerformClick())
        Assert.Equal({"Deseja realmente fechar o programa?"}, texts)
        ' The window's close button asks the same.
        texts = Answer(DialogResult.No, Sub() main.Close())
        Assert.Single(texts)
        ' After both refusals the main window is neither disposed nor closing.
        Assert.False(main.IsDisposed)
        Assert.True(main.Visible)
        Assert.False(ModMain.IsAppClosing)
        Assert.Equal(session, ModMain.SClass.SessionID)
        ' The session must still be valid on the server, not just present on the client.
        Assert.True(ModMain.DClass.KeepSessionAlive())
    End Sub

    <Fact>
    Public Sub MenuLinks_EachOpensItsWindow()
        Dim main As FrmMain = MainWindow()
        main.MenuToolStripMenuItem.PerformClick()
        Dim menu As FrmMenu = ModMain.fMenu
        ' Requests for these names open modal windows. The closer timer below closes those
        ' windows.
        Dim modal As New Dictionary(Of String, Type) From {{"FrmSettings", GetType(FrmSettings)}, {"FrmLocalidades", GetType(FrmLocalidades)}, {"FrmLogin", GetType(FrmLogin)}}
        ' These request names do not match a form type name, such as the tab variants. All other
        ' names are resolved as "ValleVik." plus the name in the main assembly.
        Dim named As New Dictionary(Of String, Type) From {
            {"FrmGrupos", GetType(FrmUsuariosGrupos)}, {"FrmAtribuicoes", GetType(FrmAtribMonitoramento)},
            {"FrmVeiculos<Tab0>", GetType(FrmVeiculos)}, {"FrmVeiculos<Tab1>", GetType(FrmVeiculos)},
            {"FrmMotoristas<Tab0>", GetType(FrmMotoristas)}, {"FrmMotoristas<Tab1>", GetType(FrmMotoristas)},
            {"FrmTimeLineEstat", GetType(FrmTimeLineEstatisticas)}, {"FrmTimeLineReports", GetType(FrmTimeLineRptWizard)}}
        Dim requested As String = Nothing
        ' Each FormRequest records the name it carried; the last one wins.
        AddHandler menu.FormRequest, Sub(name) requested = name
        Dim failures As New List(Of String)
        ' Flatten walks every nested control to find all HyperLinkEdit links, leaving out
        ' HLEAtualizar.
        Dim links = menu.Controls.Cast(Of Control).SelectMany(Function(c) Flatten(c)).OfType(Of DevExpress.XtraEditors.HyperLinkEdit).Where(Function(l) l.Name <> "HLEAtualizar").ToList
        ' More than 40 links must be found, so an empty walk cannot pass.
        Assert.True(links.Count > 40)
        For Each link In links
            ' The name is reset for each link, so a link that raises no request is reported.
            requested = Nothing
            Dim opened As Form = Nothing
            Try
                Dim name As String = Nothing
                ' Modal windows are closed as soon as they show.
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 150}
                AddHandler closer.Tick, Sub()
                                            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                                If f.Visible AndAlso modal.Values.Contains(f.GetType) Then
                                                    opened = f
                                                    f.Close()
                                                End If
                                            Next
                                        End Sub
                closer.Start()
                ' PerformOpenLink runs inside Boxes, like the other calls in these tests that can
                ' show message boxes.
                Boxes(Sub() link.PerformOpenLink())
                closer.Dispose()
                name = requested
                If name Is Nothing Then failures.Add(link.Name & ": no request") : Continue For
                ' An unknown name makes Assembly.GetType return Nothing. The type check below then
                ' fails and records the link.
                Dim expected As Type = If(modal.ContainsKey(name), modal(name), If(named.ContainsKey(name), named(name), GetType(FrmMain).Assembly.GetType("ValleVik." & name)))
                If modal.ContainsKey(name) Then
                    If opened Is Nothing OrElse opened.GetType IsNot expected Then failures.Add(link.Name & " -> " & name & ": no dialog")
                Else
                    Dim child As Form = main.ActiveMdiChild
                    If child Is Nothing OrElse child.GetType IsNot expected Then
                        failures.Add(link.Name & " -> " & name & ": " & If(child Is Nothing, "nothing", child.GetType.Name))
                    ElseIf child.Text = "" OrElse main.XtraTabbedMdiManager1.Pages(child).Text <> child.Text Then
                        failures.Add(link.Name & " -> " & name & ": caption '" & child.Text & "'")
                    End If
                End If
            Catch ex As Exception
                ' Errors are collected per link so the loop checks every link, and all of them are
                ' reported together.
                failures.Add(link.Name & ": " & ex.Message)
            End Try
        Next
        Assert.Empty(failures)
    End Sub

    Private Shared Function Flatten(ByVal c As Control) As IEnumerable(Of Control)
        ' The control itself comes first, then all of its descendants, depth first.
        Return {c}.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Flatten(x)))
    End Function

End Class
