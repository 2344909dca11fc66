''' <summary>
''' System jobs through their windows as the main window opens them, against the Helios stand-in:
''' sub-domains, the user activity log, vehicle groups.
''' </summary>
Public Class SystemJobsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' Every test signs in anew: TestUI.SignIn disposes earlier windows and authenticates, and each
    ''' test then opens its window as the menu does.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    ''' <summary>
    ''' Reads the Domain column of every data row in the order the grid shows them.
    ''' </summary>
    Private Shared Function Domains(ByVal frm As FrmDominio) As List(Of String)
        Return Column(frm.GridViewDomain, "Domain").Select(Function(x) CStr(x)).ToList
    End Function

    <Fact>
    Public Sub Dominio_ListsSubDomainsAndCreatesOne()
        Request("FrmDominio")
        ' Request opens the window; it is then reached through ModMain.fDominio.
        Dim frm As FrmDominio = ModMain.fDominio
        Assert.Equal("demo", frm.TxtDominio.Text)
        ' The seed holds domain "demo" with the single sub-domain "demo-sul".
        Assert.Equal({"demo-sul"}, Domains(frm))

        frm.TxtSubdominio.Text = "demo-norte"
        frm.ChkAllowSub.Checked = True
        ' Saving shows exactly one message box, and the new name shows in the grid at once, before
        ' Atualizar reloads it.
        Dim texts = Boxes(Sub() Click(frm.btnGravar))
        Assert.Single(texts)
        Assert.Contains("demo-norte", Domains(frm))
        ' Listed again from the service.
        Click(frm.BtnAtualizar)
        Assert.Contains("demo-norte", Domains(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Dominio_NameShorterThanTwoIsRefused()
        Request("FrmDominio")
        Dim frm As FrmDominio = ModMain.fDominio
        Dim before = Domains(frm)
        ' " x " is three characters with its spaces, yet it is refused with the "2 e 50" range, so
        ' the length is counted without them (1 < 2); reloading then shows an unchanged list.
        frm.TxtSubdominio.Text = " x "
        Dim texts = Boxes(Sub() Click(frm.btnGravar))
        Assert.Contains("2 e 50", Assert.Single(texts))
        Click(frm.BtnAtualizar)
        Assert.Equal(before, Domains(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub UsuariosLog_OneUserAndAllUsers_InPeriod_Prints()
        ' Usuários > Histórico (the menu tab has no link for it).
        MainWindow().HistoricoDeAcoesToolStripMenuItem.PerformClick()
        Dim frm As FrmUsuariosLog = ModMain.fUsuariosLog
        ' The period runs from 1 Jun 2025 00:00:00 to 2 Jun 23:59:59; Seeded compares the seed
        ' against these in UTC.
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim

        Dim all = Seeded("UserLog", "Date")
        ' The seed must hold log rows of more than one user in the period, or the one-user and
        ' all-user lists could not differ.
        Assert.True(all.Select(Function(r) CInt(r("UserID"))).Distinct.Count > 1)
        Dim uid As Integer = CInt(all(0)("UserID"))
        ' With the user list checked, Listar lists only the focused user's rows; IDs are compared
        ' sorted because the grid's order is not checked.
        frm.ChkListaUsuarios.Checked = True
        Focus(frm.ViewUsers, "UserID", uid)
        Click(frm.BtnListar)
        Assert.Equal(all.Where(Function(r) CInt(r("UserID")) = uid).Select(Function(r) CInt(r("ID"))).OrderBy(Function(x) x),
                     Column(frm.ViewLog, "ID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        Assert.True(FirstRowShown(frm.ViewLog))
        ' "Inativos" (the first entry) lists the inactive users.
        frm.CboUserStatus.SelectedIndex = 0
        Click(frm.BtnListaUsuarios)
        ' In the seed only user 4 is inactive.
        Assert.Equal({4}, Column(frm.ViewUsers, "UserID").Select(Function(x) CInt(x)))

        frm.ChkListaUsuarios.Checked = False
        ' Unchecked, Atualizar lists every user's rows in the period.
        Click(frm.BtnAtualizar)
        Assert.Equal(all.Select(Function(r) CInt(r("ID"))).OrderBy(Function(x) x),
                     Column(frm.ViewLog, "ID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        ' True only when the print preview opened within five seconds; it is closed either way.
        Assert.True(Printed(frm.BtnImprimir))
        frm.Close()
    End Sub

    <Fact>
    Public Sub UsuariosLog_PeriodBeforeTheLog_ListsNothing()
        ' Usuários > Histórico (the menu tab has no link for it).
        MainWindow().HistoricoDeAcoesToolStripMenuItem.PerformClick()
        Dim frm As FrmUsuariosLog = ModMain.fUsuariosLog
        ' The period ends before it starts.
        frm.DateEdit1.EditValue = Fim
        frm.DateEdit2.EditValue = Inicio
        frm.ChkListaUsuarios.Checked = False
        Click(frm.BtnAtualizar)
        ' The seed has log rows between Inicio and Fim, so an empty list shows the ends are not
        ' swapped.
        Assert.Equal(0, frm.ViewLog.DataRowCount)
        frm.Close()
    End Sub

    <Fact>
    Public Sub VeiculosGrupos_CreateEditDelete()
        Request("FrmVeiculosGrupos")
        Dim frm As FrmVeiculosGrupos = ModMain.fVeiculosGrupo
        Dim before As Integer = frm.ViewGroup.DataRowCount
        ' The seed must hold groups, since later steps focus group 1.
        Assert.True(before > 0)

        Press(frm.ToolBar1, frm.tbbNovo)
        frm.TxtGrupo.Text = "UTILITARIOS"
        frm.TxtAnot.Text = "Pick-ups"
        frm.CboFuso.SelectedIndex = 2
        ' The chosen zone is kept so its text can be compared after the reload.
        Dim zone As TimeZonesClass = DirectCast(frm.CboFuso.SelectedItem, TimeZonesClass)
        Assert.Single(Boxes(Sub() Press(frm.ToolBar1, frm.tbbGravar)))
        ' A successful save puts the new group's ID in TxtID.
        Dim id As Integer = CInt(frm.TxtID.Text)
        Click(frm.BtnAtualizar)
        ' Focusing a row loads its fields into the editors, the time zone shown as its TimeZone
        ' text.
        Focus(frm.ViewGroup, "RepositoryGroupID", id)
        Assert.Equal("UTILITARIOS", frm.TxtGrupo.Text)
        Assert.Equal(zone.TimeZone, frm.CboFuso.Text)

        ' A filter that leaves the group on the row of the one focused (Frota leve) shows it, and Salvar
        ' and Excluir act on it.
        Focus(frm.ViewGroup, "RepositoryGroupID", 1)
        frm.ViewGroup.ActiveFilterString = "[RepositoryGroup] LIKE '%UTILITARIOS%'"
        ' The filter moves focus to the group's row, so the editors hold it and Gravar updates it
        ' rather than group 1.
        Assert.Equal(CStr(id), frm.TxtID.Text)
        frm.TxtGrupo.Text = "UTILITARIOS LEVES"
        frm.CboFuso.SelectedIndex = 1
        Assert.Single(Boxes(Sub() Press(frm.ToolBar1, frm.tbbGravar)))
        frm.ViewGroup.ActiveFilterString = ""
        Click(frm.BtnAtualizar)
        ' After the filter is cleared and the list reloaded, focus is back on group 1, and
        ' focusing id shows the edit was saved.
        Assert.Equal("Frota leve", frm.TxtGrupo.Text)
        Focus(frm.ViewGroup, "RepositoryGroupID", id)
        Assert.Equal("UTILITARIOS LEVES", frm.TxtGrupo.Text)
        Assert.Equal(DirectCast(frm.CboFuso.Items(1), TimeZonesClass).TimeZone, frm.CboFuso.Text)

        Focus(frm.ViewGroup, "RepositoryGroupID", 1)
        frm.ViewGroup.ActiveFilterString = "[RepositoryGroup] LIKE '%UTILITARIOS%'"
        ' Deleting under the same filter, answered Yes, brings the count back to before and
        ' removes id.
        Answer(DialogResult.Yes, Sub() Press(frm.ToolBar1, frm.tbbExcluir))
        frm.ViewGroup.ActiveFilterString = ""
        Click(frm.BtnAtualizar)
        Assert.Equal(before, frm.ViewGroup.DataRowCount)
        Assert.True(frm.ViewGroup.LocateByValue("RepositoryGroupID", id) < 0)
        ' The deleted group had the largest ID: the next one created never takes it again.
        Press(frm.ToolBar1, frm.tbbNovo)
        frm.TxtGrupo.Text = "UTILITARIOS"
        frm.CboFuso.SelectedIndex = 2
        Assert.Single(Boxes(Sub() Press(frm.ToolBar1, frm.tbbGravar)))
        ' On failure the message shows both IDs.
        Assert.True(CInt(frm.TxtID.Text) > id, frm.TxtID.Text & " <= " & id)
        frm.Close()
    End Sub

    <Fact>
    Public Sub VeiculosGrupos_ShortNameRefused_DeleteAnsweredNoOrInUseKeepsGroup()
        Request("FrmVeiculosGrupos")
        Dim frm As FrmVeiculosGrupos = ModMain.fVeiculosGrupo
        Dim before As Integer = frm.ViewGroup.DataRowCount
        Press(frm.ToolBar1, frm.tbbNovo)
        frm.TxtGrupo.Text = " AB "
        frm.CboFuso.SelectedIndex = 1
        ' One message box and an empty TxtID mean nothing was saved.
        Assert.Single(Boxes(Sub() Press(frm.ToolBar1, frm.tbbGravar)))
        Assert.Equal("", frm.TxtID.Text)

        Focus(frm.ViewGroup, "RepositoryGroupID", 1)
        ' Answered No, the group stays.
        Answer(DialogResult.No, Sub() Press(frm.ToolBar1, frm.tbbExcluir))
        Click(frm.BtnAtualizar)
        Assert.Equal(before, frm.ViewGroup.DataRowCount)

        ' Frota leve holds vehicles: Excluir answered Yes is refused and the vehicles keep it.
        Dim inGroup = Function() DClass.GetVehicles.Where(Function(v) Not v.IsRepositoryGroupIDNull AndAlso v.RepositoryGroupID = 1).Count
        Dim vehicles As Integer = inGroup()
        Assert.True(vehicles > 0)
        Focus(frm.ViewGroup, "RepositoryGroupID", 1)
        ' Answer returns the texts of every box shown; one must contain "Registro em uso.".
        Assert.Contains(Answer(DialogResult.Yes, Sub() Press(frm.ToolBar1, frm.tbbExcluir)), Function(t) t.Contains("Registro em uso."))
        Click(frm.BtnAtualizar)
        Assert.Equal(before, frm.ViewGroup.DataRowCount)
        Assert.True(frm.ViewGroup.LocateByValue("RepositoryGroupID", 1) >= 0)
        Assert.Equal(vehicles, inGroup())
        frm.Close()
    End Sub

End Class
