''' <summary>
''' The layouts and texts the localizable forms read from their .resx: the main window, the menu and
''' one window of each kind open under Mono without a resource error, and the menus carry captions.
''' </summary>
Public Class ResourcesTests
    Implements IClassFixture(Of HeliosServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture)
        TestUI.SignIn(fx)
    End Sub

    <Fact>
    Public Sub MainWindowMenuAndOneFormOfEachKind_OpenWithTheirResources()
        Dim main As FrmMain = MainWindow()
        Dim items = main.MDIMenuStrip.Items.OfType(Of ToolStripMenuItem).ToList
        Dim all = items.Concat(items.SelectMany(Function(i) i.DropDownItems.OfType(Of ToolStripMenuItem))).ToList
        Assert.NotEmpty(items)
        Assert.Empty(all.Where(Function(i) String.IsNullOrWhiteSpace(i.Text)).Select(Function(i) i.Name))

        ' A form whose .resx is missing, or lacks a key its designer code needs (an image list's
        ' images, a typed value), throws while it is built; the windows that open it hide the error,
        ' so each must be found open.
        main.MenuToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Equal("Cadastro de Usuários", main.MdiChildren.OfType(Of FrmMenu).Single.HLEUsuarios.Text)

        Request("FrmDominio")                ' a plain form
        Request("FrmRotas")                  ' tabs and grids
        Request("FrmTimeLineReports")        ' the schedule reports wizard
        For Each t In {GetType(FrmDominio), GetType(FrmRotas), GetType(FrmTimeLineRptWizard)}
            Dim f As Form = main.MdiChildren.SingleOrDefault(Function(x) x.GetType Is t)
            Assert.True(f IsNot Nothing, t.Name & " did not open")
            Assert.False(String.IsNullOrEmpty(f.Text), t.Name & " has no caption")
        Next
        Assert.Equal("Lista", main.MdiChildren.OfType(Of FrmRotas).Single.XtraTabControl1.TabPages(0).Text)
    End Sub

End Class
