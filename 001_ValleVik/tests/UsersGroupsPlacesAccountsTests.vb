''' <summary>
''' Users, groups, places, accounts and monitoring attributions,
''' each through its window as the main window opens it, against the Helios stand-in.
''' </summary>
Public Class UsersGroupsPlacesAccountsTests
    Implements IClassFixture(Of HeliosServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture)
        ' Signs in again before every test, as xUnit builds a new instance per test while the
        ' fixture's data is shared by the class.
        SignIn(fx)
    End Sub

    <Fact>
    Public Sub Users_CreateGiveGroupChangePassword_SignsInAsNewUser()
        Request("FrmUsuarios")
        Dim frm As FrmUsuarios = ModMain.fUsuarios
        ' Tool presses the toolbar button with the given caption; "Novo" clears the window for a
        ' new user.
        Tool(frm.ToolBar1, "Novo")
        ' The boxes take what the User columns hold: a longer login emptied the user list.
        Dim cols As New DSHelios.UserDataTable
        ' Each box's MaxLength must equal the MaxLength of its column in the typed DSHelios User
        ' table.
        Assert.Equal({cols.UserColumn.MaxLength, cols.NameColumn.MaxLength, cols.AddressColumn.MaxLength}, {frm.txtUsr.Properties.MaxLength, frm.TxtNome.MaxLength, frm.TxtEndereco.MaxLength})
        frm.txtUsr.Text = "teste12"
        frm.TxtNome.Text = "Usuário de teste"
        frm.CboConta.SelectedIndex = 0
        ' Answer closes the confirmation box with OK; the code box then holds the ID the service
        ' gave the new user, used for every read-back below.
        Answer(DialogResult.OK, Sub() Tool(frm.ToolBar1, "Gravar"))
        Dim id As Integer = CInt(frm.txtCod.Text)
        Assert.Equal("Usuário de teste", ModMain.DClass.GetUser(id)(0).Name)

        frm.CboGrupo.SelectedIndex = 0
        Click(frm.BtnAdicionar)
        Assert.Equal(1, frm.ViewUserGroups.DataRowCount)
        ' The group combo's SelectedValue is expected to be the GroupID the service stores for the
        ' user.
        Assert.Equal(CInt(frm.CboGrupo.SelectedValue), ModMain.DClass.GetUserGroups(id)(0).GroupID)

        ' Modal runs the first action, which opens FrmSenha as a modal window, and then the second
        ' action on that window; the label must show the login being edited and both password
        ' boxes must match.
        Modal(Of FrmSenha)(Sub() Click(frm.BtnSenha),
                            Sub(s)
                                Assert.Equal("teste12", s.lblUsuario.Text)
                                s.txtSenha1.Text = "senha12"
                                s.txtSenha2.Text = "senha12"
                                Click(s.btnGravar)
                            End Sub)
        ' The window is closed before signing in as the new user; the Finally block signs the
        ' fixture's user back in even when the first sign-in fails.
        frm.Close()
        Try
            Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, "teste12", "senha12"))
        Finally
            Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, HeliosServerFixture.User, HeliosServerFixture.Password))
        End Try
    End Sub

    <Fact>
    Public Sub Users_EditThenDelete()
        Request("FrmUsuarios")
        Dim frm As FrmUsuarios = ModMain.fUsuarios
        Tool(frm.ToolBar1, "Novo")
        frm.txtUsr.Text = "apagar12"
        frm.CboConta.SelectedIndex = 0
        Answer(DialogResult.OK, Sub() Tool(frm.ToolBar1, "Gravar"))
        Dim id As Integer = CInt(frm.txtCod.Text)

        ' With the code box already filled, this second Gravar updates the same user rather than
        ' creating another, as the read-back by id shows.
        frm.TxtFone.Text = "(11) 5555-1212"
        Answer(DialogResult.OK, Sub() Tool(frm.ToolBar1, "Gravar"))
        Assert.Equal("(11) 5555-1212", ModMain.DClass.GetUser(id)(0).Phone)

        ' After the confirmed delete the user is gone from the active list (status 1) and from the
        ' window's grid.
        Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Excluir"))
        Assert.DoesNotContain(id, ModMain.DClass.GetUsersByStatus(1).Select(Function(u) u.UserID))
        Assert.DoesNotContain(id, Column(frm.ViewUsers, "UserID").Select(Function(x) CInt(x)))
        ' "Inativo" lists the inactive users.
        frm.CboStatus.SelectedIndex = 1
        Click(frm.BtnAtualizar)
        Assert.Equal({4}, Column(frm.ViewUsers, "UserID").Select(Function(x) CInt(x)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Users_EmptyLoginIsRefused()
        Request("FrmUsuarios")
        Dim frm As FrmUsuarios = ModMain.fUsuarios
        Dim before As Integer = ModMain.DClass.GetUsersByStatus(1).Count
        Tool(frm.ToolBar1, "Novo")
        ' A login of spaces is refused: one box asking for at least 3 characters, no code assigned
        ' and no user added.
        frm.txtUsr.Text = "  "
        frm.CboConta.SelectedIndex = 0
        Dim texts = Boxes(Sub() Tool(frm.ToolBar1, "Gravar"))
        Assert.Contains("ao menos 3 caracteres", Assert.Single(texts))
        Assert.Equal("", frm.txtCod.Text)
        Assert.Equal(before, ModMain.DClass.GetUsersByStatus(1).Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Groups_CreateGrantAndRevokeRight()
        Request("FrmGrupos")
        ' The request name "FrmGrupos" opens the window kept in ModMain.fGrupos, whose type is
        ' FrmUsuariosGrupos.
        Dim frm As FrmUsuariosGrupos = ModMain.fGrupos
        Tool(frm.ToolBar1, "Novo")
        ' The boxes take what the Group columns hold: a longer one emptied the group list.
        Dim cols As New DSHelios.GroupDataTable
        Assert.Equal({cols.GroupColumn.MaxLength, cols.DescriptionColumn.MaxLength, cols.TypeColumn.MaxLength}, {frm.TxtGrupo.MaxLength, frm.TxtDescricao.MaxLength, frm.TxtTipo.MaxLength})
        frm.TxtGrupo.Text = "Auditores"
        frm.TxtDescricao.Text = "Somente leitura"
        Answer(DialogResult.OK, Sub() Tool(frm.ToolBar1, "Gravar"))
        Dim id As Integer = CInt(frm.TxtID.Text)
        Assert.Equal("Auditores", ModMain.DClass.GetGroup(id)(0).Group)

        ' Right 201 is focused in the list of available rights and granted with no confirmation;
        ' removing it from the group's rights asks for one, answered Yes.
        Focus(frm.ViewRights, "RightID", 201)
        Click(frm.BtnAdicionar)
        Assert.Equal({201}, ModMain.DClass.GetGroupRights(id).Select(Function(r) r.RightID).ToArray)

        Focus(frm.ViewGroupRights, "RightID", 201)
        Answer(DialogResult.Yes, Sub() Click(frm.BtnRemover))
        Assert.Empty(ModMain.DClass.GetGroupRights(id))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Places_CountryStateCityCreated()
        ' IDs of the new country, state and city, filled inside the modal window and checked after
        ' it closes.
        Dim ids(2) As Integer
        ' The places window opens modally from the request, so all steps run in the callback;
        ' BtnFechar closes it so Modal can return.
        Modal(Of FrmLocalidades)(Sub() Request("FrmLocalidades"),
                                  Sub(f)
                                      Click(f.BtnPaisNovo)
                                      f.TxtPais.Text = "Uruguai"
                                      f.TxtPaisSigla.Text = "UY"
                                      Click(f.BtnPaisGravar)
                                      ' Each Gravar fills the ID box of its level; the state is
                                      ' created under the country just saved and the city under
                                      ' that state, which the read-backs by ids(0) and ids(1)
                                      ' check.
                                      ids(0) = CInt(f.TxtPaisID.Text)
                                      Click(f.BtnEstadoNovo)
                                      f.TxtEstado.Text = "Canelones"
                                      f.TxtEstadoSigla.Text = "CA"
                                      Click(f.BtnEstadoGravar)
                                      ids(1) = CInt(f.TxtEstadoID.Text)
                                      Click(f.BtnCidadeNovo)
                                      f.TxtCidade.Text = "Las Piedras"
                                      Click(f.BtnCidadeGravar)
                                      ids(2) = CInt(f.TxtCidadeID.Text)
                                      Click(f.BtnFechar)
                                  End Sub)
        Assert.Equal("Uruguai", ModMain.DClass.GetCountries().First(Function(c) c.CountryID = ids(0)).Country)
        Assert.Equal("Canelones", ModMain.DClass.GetStatesByCountry(ids(0)).Single().State)
        Assert.Equal("Las Piedras", ModMain.DClass.GetCitiesByState(ids(1)).Single(Function(c) c.CityID = ids(2)).City)
    End Sub

    <Fact>
    Public Sub Accounts_CreateAndMoveAUnitIntoIt()
        Request("FrmContas")
        Dim frm As FrmContas = ModMain.fContas
        Tool(frm.ToolBar1, "Novo")
        frm.TxtConta.Text = "Conta Doze"
        frm.TxtNome.Text = "Conta Doze Ltda."
        Answer(DialogResult.OK, Sub() Tool(frm.ToolBar1, "Gravar"))
        Dim id As Integer = CInt(frm.TxtID.Text)
        ' A new account starts with no units.
        Assert.Equal(0, frm.ViewUnits.DataRowCount)

        Dim moved As String = Nothing
        Modal(Of FrmContasTransfer)(Sub() Click(frm.BtnTransferir),
                                     Sub(t)
                                         ' The first account is the source and the new account the
                                         ' target, picked by AccountID; DoEvents lets the unit
                                         ' list fill before its first entry is checked, and that
                                         ' entry's second column holds the repository ID compared
                                         ' below.
                                         t.CboContas.SelectedIndex = 0
                                         t.CboContas2.SelectedItem = t.CboContas2.Items.Cast(Of AccountClass).First(Function(a) a.AccountID = id)
                                         Application.DoEvents()
                                         t.LVUnidades.Items(0).Checked = True
                                         moved = t.LVUnidades.Items(0).SubItems(1).Text
                                         Click(t.BtnTransferir)
                                         ' The transfer window is closed inside the callback so
                                         ' Modal returns.
                                         t.Close()
                                     End Sub)
        ' The transfer window's events refreshed the account's list.
        Assert.Equal({CInt(moved)}, Column(frm.ViewUnits, "RepositoryID").Select(Function(x) CInt(x)).ToArray)
        Assert.Equal(CInt(moved), ModMain.DClass.GetAllRepositoriesByAccount(id).Single().RepositoryID)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Attributions_AddedThenRemoved()
        Request("FrmAtribuicoes")
        Dim frm As FrmAtribMonitoramento = ModMain.fAtribMonit
        ' Picks an active user other than the fixture's and a repository not yet attributed to
        ' that user, so adding it must raise the user's count by exactly one.
        Dim user As DSHelios.UserRow = ModMain.DClass.GetUsersByStatus(1).First(Function(u) u.User <> HeliosServerFixture.User)
        Dim had As Integer() = ModMain.DClass.GetTrackingAttributionsByUser(user.UserID).Select(Function(r) r.RepositoryID).ToArray
        Dim rep As DSHelios.RepositoriesRow = ModMain.DClass.GetAllRepositories().First(Function(r) Not had.Contains(r.RepositoryID))

        ClickCell(frm.GridViewUser, frm.GridViewUser.LocateByValue("UserID", user.UserID))
        ClickCell(frm.GridViewRep, frm.GridViewRep.LocateByValue("RepositoryID", rep.RepositoryID))
        Answer(DialogResult.Yes, Sub() Click(frm.BtnAdicionar))
        ' Checking by user shows the selected user's attributions; DoEvents lets the grid refresh
        ' before it is counted.
        frm.ChkPorUsuario.Checked = True
        Application.DoEvents()
        Assert.Equal(had.Length + 1, frm.GridViewAtrib.DataRowCount)

        Focus(frm.GridViewAtrib, "RepositoryID", rep.RepositoryID)
        Answer(DialogResult.Yes, Sub() Click(frm.BtnRemover))
        ' After the confirmed removal the grid is back to its first count and the service no
        ' longer holds the repository for that user.
        Assert.Equal(had.Length, frm.GridViewAtrib.DataRowCount)
        Assert.DoesNotContain(rep.RepositoryID, ModMain.DClass.GetTrackingAttributionsByUser(user.UserID).Select(Function(r) r.RepositoryID))
        frm.Close()
    End Sub

End Class
