''' <summary>
''' Unit jobs through their windows as the main window opens them, against the Helios stand-in:
''' bulk register and protocol profiles, attach and detach, move to a sub-domain.
''' </summary>
Public Class UnitJobsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' xUnit builds a new instance for every test, so SignIn runs before each one, while the
    ''' HeliosServerFixture and its data are shared by the whole class; that is why the tests use
    ''' their own unit IDs and compare counts against a "before" taken in the test rather than
    ''' against fixed totals.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    ''' <summary>
    ''' IDs of every unit GetAllUnits answers, used only to compare how many units exist before and
    ''' after a save.
    ''' </summary>
    Private Shared Function Units() As List(Of String)
        Return ModMain.DClass.GetAllUnits().Select(Function(r) r.UnitID).ToList
    End Function

    <Fact>
    Public Sub Cadastrar_RegistersEachLineUnderTheChosenSubDomainAndHardware()
        ' The window is read from the ModMain field right after Request, so the request is
        ' expected to create it and store it there, as the main window does.
        Request("FrmUnidadesCadastrar")
        Dim frm As FrmUnidadesCadastrar = ModMain.fUnidCadastrar
        ' The box starts on the signed-in domain; checking the sub-domain option and picking
        ' "demo-sul" must send the registration there instead.
        Assert.Equal("demo", frm.TxtDominio.Text)
        frm.RadSubdominio.Checked = True
        frm.lstDominio.SelectedIndex = frm.lstDominio.FindStringExact("demo-sul")
        frm.lstEquipamento.SelectedValue = 3
        frm.cboEstado.SelectedIndex = 0
        ' The list holds an empty line, a trailing line break and an ID padded with spaces;
        ' getting exactly the rows MXT9001 and MXT9002 proves blank lines are skipped and IDs
        ' trimmed.
        frm.txtUnidades.Text = "MXT9001" & vbCrLf & vbCrLf & " MXT9002 " & vbCrLf
        ' Boxes collects the texts of the message boxes shown while the click runs; exactly one is
        ' expected on full success, and the list box is then emptied.
        Assert.Single(Boxes(Sub() Click(frm.btnGravar)))
        Assert.Equal("", frm.txtUnidades.Text)

        ' GetAllUnitsReport reaches units of every domain, while GetUnitsReport lists only the
        ' signed-in domain's, which is why the next assertion finds none of the new units there.
        Dim rows = ModMain.DClass.GetAllUnitsReport().Where(Function(r) r.UnitID.StartsWith("MXT900")).OrderBy(Function(r) r.UnitID).ToList
        Assert.Equal({"MXT9001", "MXT9002"}, rows.Select(Function(r) r.UnitID))
        Assert.All(rows, Sub(r)
                             Assert.Equal(3, r.HardwareID)
                             Assert.Equal(0, r.UnitStatusID)
                         End Sub)
        ' Registered under the sub-domain, not the signed-in domain.
        Assert.DoesNotContain(ModMain.DClass.GetUnitsReport(), Function(r) r.UnitID.StartsWith("MXT900"))
        Try
            ' Signing in again switches the session used by ModMain.DClass; the Finally block
            ' restores the fixture's sign-in even when an assertion fails, so later tests never
            ' run under demo-sul.
            Assert.True(ModMain.DClass.Authenticate("demo-sul", "gerente", "gerente"))
            Assert.Equal(2, ModMain.DClass.GetUnitsReport().Where(Function(r) r.UnitID.StartsWith("MXT900")).Count)
        Finally
            Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, HeliosServerFixture.User, HeliosServerFixture.Password))
        End Try
        frm.Close()
    End Sub

    <Fact>
    Public Sub Cadastrar_EmptyListIsRefused_ExistingUnitComesBack()
        Request("FrmUnidadesCadastrar")
        Dim frm As FrmUnidadesCadastrar = ModMain.fUnidCadastrar
        frm.txtUnidades.Text = ""
        Assert.Single(Boxes(Sub() Click(frm.btnGravar)))
        ' Taken after the refused empty save, so the count below measures only the second attempt.
        Dim before = Units()

        ' A unit already registered is refused and stays in the box for another try.
        frm.lstEquipamento.SelectedValue = 1
        ' TK1001 is expected to exist already and TK9003 to be new: one box names TK1001, the last
        ' one reports that some units failed, only the refused line stays in the box, and the unit
        ' count grows by exactly one for TK9003.
        frm.txtUnidades.Text = "TK1001" & vbCrLf & "TK9003"
        Dim texts = Boxes(Sub() Click(frm.btnGravar))
        Assert.Contains("TK1001", texts(0))
        Assert.Contains("Alguns equipamentos", texts.Last)
        Assert.Equal("TK1001", frm.txtUnidades.Text)
        Assert.Equal(before.Count + 1, Units().Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Cadastrar_BlankLinesOnlyAreRefusedAsEmpty()
        Request("FrmUnidadesCadastrar")
        Dim frm As FrmUnidadesCadastrar = ModMain.fUnidCadastrar
        Dim before = Units()
        ' Lines of spaces only count as an empty list: a single "Preencha a lista" box and no unit
        ' added.
        frm.txtUnidades.Text = "  " & vbCrLf & " " & vbCrLf
        Dim texts = Boxes(Sub() Click(frm.btnGravar))
        Assert.Single(texts)
        Assert.Contains("Preencha a lista", texts(0))
        Assert.Equal(before.Count, Units().Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Personalizacao_EditsCommandEventAndParameterProfilesOfAProtocol()
        Request("FrmUnidadesCadastrar")
        Dim cad As FrmUnidadesCadastrar = ModMain.fUnidCadastrar
        ' Hardware 2 is expected to use protocol 2, whose equipment shows as "ST"; protocol is set
        ' by hand below to match it.
        cad.lstEquipamento.SelectedValue = 2
        Click(cad.BtnPerfilEventos)
        ' The profile window has no ModMain field, so it is found among the open forms; Single
        ' also checks that only one was opened.
        Dim frm As FrmPersonalizacao = Application.OpenForms.OfType(Of FrmPersonalizacao).Single
        Assert.Equal(1, frm.XtraTabControl1.SelectedTabPageIndex)
        Assert.Equal("ST", frm.cboEquipamento.Text)
        Dim protocol As Integer = 2
        Assert.Equal(ModMain.DClass.GetProtocolCommandsProfile(protocol).Count, frm.GridViewCmd.DataRowCount)

        Dim cmd As Integer = CInt(frm.GridViewCmd.GetRowCellValue(0, "CmdID"))
        ' The trailing spaces in "Bloquear motor " and later "Tensão " check that labels are saved
        ' trimmed, since the read-back compares without them.
        frm.GridViewCmd.SetRowCellValue(0, "CmdLabel", "Bloquear motor ")
        frm.GridViewCmd.SetRowCellValue(0, "CmdVisible", False)
        Click(frm.BtnGravarComandos)
        Dim evt As Integer = CInt(frm.GridViewEvt.GetRowCellValue(0, "EventID"))
        frm.GridViewEvt.SetRowCellValue(0, "EventLabel", "Pânico acionado")
        frm.GridViewEvt.SetRowCellValue(0, "SeverityID", 3)
        Click(frm.BtnGravarEventos)
        Dim par As Integer = CInt(frm.GridViewPar.GetRowCellValue(0, "ParID"))
        frm.GridViewPar.SetRowCellValue(0, "ParLabel", "Tensão ")
        ' The default typed into its cell, then Gravar Parâmetros clicked.
        frm.XtraTabControl1.SelectedTabPageIndex = 2
        ClickCell(frm.GridViewPar, 0, "ParDefault")
        Dim spin = GridOf(frm.GridViewPar).Controls.OfType(Of DevExpress.XtraEditors.SpinEdit).Single()
        spin.Controls.OfType(Of NumericUpDown).Single().Controls.OfType(Of TextBox).Single().Text = "1"
        frm.BtnGravarParametros.Focus()
        Click(frm.BtnGravarParametros)

        ' Each of the three saves is read back from the service by the command, event and
        ' parameter IDs captured before editing.
        Dim c = ModMain.DClass.GetProtocolCommandsProfile(protocol).Single(Function(r) r.CmdID = cmd)
        Assert.Equal("Bloquear motor", c.CmdLabel)
        Assert.False(c.CmdVisible)
        Dim e = ModMain.DClass.GetProtocolEventsProfile(protocol).Single(Function(r) r.EventID = evt)
        Assert.Equal("Pânico acionado", e.EventLabel)
        Assert.Equal(3, e.SeverityID)
        Dim p = ModMain.DClass.GetProtocolParametersProfile(protocol).Single(Function(r) r.ParID = par)
        Assert.Equal("Tensão", p.ParLabel)
        Assert.Equal("1", CStr(p.ParDefault))

        ' Another protocol's profile is untouched.
        frm.cboEquipamento.Text = "TK"
        Assert.Equal(ModMain.DClass.GetProtocolCommandsProfile(1).Count, frm.GridViewCmd.DataRowCount)
        Assert.DoesNotContain("Bloquear motor", Column(frm.GridViewCmd, "CmdLabel").Select(Function(x) CStr(x)))
        frm.Close()
        cad.Close()
    End Sub

    <Fact>
    Public Sub AtribEquipamentos_AttachesASpareUnitAndDetachesIt()
        Request("FrmAtribEquipamentos")
        Dim frm As FrmAtribEquipamentos = ModMain.fAtribEquip
        ' Lets the window finish loading its grids before their row counts are read.
        Application.DoEvents()
        Assert.Equal(Units().Count, frm.GridViewUnit.DataRowCount)
        Assert.True(frm.GridViewRep.DataRowCount > 0)
        Assert.True(FirstRowShown(frm.GridViewAtrib))

        Focus(frm.GridViewUnit, "UnitID", "TK1007")
        Focus(frm.GridViewRep, "RepositoryID", 6)
        ' Answer replies Yes to the confirmation box raised by the click; the unit's row in the
        ' attribution grid must then show repository 6.
        Answer(DialogResult.Yes, Sub() Click(frm.BtnAdicionar))
        Dim rh As Integer = frm.GridViewAtrib.LocateByValue("UnitID", "TK1007")
        Assert.Equal(6, CInt(frm.GridViewAtrib.GetRowCellValue(rh, "RepositoryID")))

        ' Answered No, nothing changes.
        Focus(frm.GridViewAtrib, "UnitID", "TK1007")
        Answer(DialogResult.No, Sub() Click(frm.BtnRemover))
        Assert.Equal(6, ModMain.DClass.GetAllUnits().Single(Function(r) r.UnitID = "TK1007").RepositoryID)

        Focus(frm.GridViewAtrib, "UnitID", "TK1007")
        Answer(DialogResult.Yes, Sub() Click(frm.BtnRemover))
        ' After the confirmed removal the unit has no repository both in the service
        ' (IsRepositoryIDNull) and in the grid row (DBNull).
        Assert.True(ModMain.DClass.GetAllUnits().Single(Function(r) r.UnitID = "TK1007").IsRepositoryIDNull)
        rh = frm.GridViewAtrib.LocateByValue("UnitID", "TK1007")
        Assert.True(IsDBNull(frm.GridViewAtrib.GetRowCellValue(rh, "RepositoryID")))

        ' With no vehicle or nothing selected (grids filtered to nothing), the service's answer is shown and no unit changes.
        Dim before = ModMain.DClass.GetAllUnits().Select(Function(r) r.UnitID & "=" & If(r.IsRepositoryIDNull, "", CStr(r.RepositoryID))).ToList
        frm.GridViewRep.ActiveFilterString = "RepositoryID = 0"
        Assert.Contains("Erro#: 3", Answer(DialogResult.Yes, Sub() Click(frm.BtnAdicionar)).Last)
        frm.GridViewUnit.ActiveFilterString = "UnitID = 'NENHUMA'"
        Assert.Contains("Erro#: 3", Answer(DialogResult.Yes, Sub() Click(frm.BtnAdicionar)).Last)
        frm.GridViewAtrib.ActiveFilterString = "UnitID = 'NENHUMA'"
        Assert.Contains("Erro#: 3", Answer(DialogResult.Yes, Sub() Click(frm.BtnRemover)).Last)
        Assert.Equal(before, ModMain.DClass.GetAllUnits().Select(Function(r) r.UnitID & "=" & If(r.IsRepositoryIDNull, "", CStr(r.RepositoryID))))
        frm.Close()
    End Sub

    <Fact>
    Public Sub UnidadesTransfer_MovesCheckedUnitsToTheSubDomainAndBack()
        Request("FrmUnidadesTransfer")
        Dim frm As FrmUnidadesTransfer = ModMain.fUnidTransfer
        Assert.True(frm.RadSubdominio.Enabled)
        Assert.Contains("HM6006", ModMain.DClass.GetUnitsReport().Select(Function(r) r.UnitID))

        ' Ticking the Selected cell marks HM6006 for the move; lstDominio value 2 picks the target
        ' sub-domain.
        frm.GridViewUnit.SetRowCellValue(frm.GridViewUnit.LocateByValue("UnitID", "HM6006"), "Selected", True)
        frm.RadSubdominio.Checked = True
        frm.lstDominio.SelectedValue = 2
        Answer(DialogResult.Yes, Sub() Click(frm.btnGravar))
        ' GetUnitsReport lists only the signed-in domain, so the moved unit must be gone from it.
        Assert.DoesNotContain("HM6006", ModMain.DClass.GetUnitsReport().Select(Function(r) r.UnitID))
        Assert.True(frm.GridViewUnit.DataRowCount > 0)

        ' Back to the primary domain.
        frm.GridViewUnit.SetRowCellValue(frm.GridViewUnit.LocateByValue("UnitID", "HM6006"), "Selected", True)
        frm.RadPrimario.Checked = True
        Answer(DialogResult.Yes, Sub() Click(frm.btnGravar))
        Assert.Contains("HM6006", ModMain.DClass.GetUnitsReport().Select(Function(r) r.UnitID))
        frm.Close()
    End Sub

    <Fact>
    Public Sub UnidadesTransfer_AnsweredNo_MovesNothing()
        Request("FrmUnidadesTransfer")
        Dim frm As FrmUnidadesTransfer = ModMain.fUnidTransfer
        ' Sorted lists of the domain's unit IDs are compared, so answering No must leave the
        ' domain's units exactly as they were.
        Dim before = ModMain.DClass.GetUnitsReport().Select(Function(r) r.UnitID).OrderBy(Function(x) x).ToList
        frm.GridViewUnit.SetRowCellValue(frm.GridViewUnit.LocateByValue("UnitID", "E34004"), "Selected", True)
        frm.RadSubdominio.Checked = True
        Answer(DialogResult.No, Sub() Click(frm.btnGravar))
        Assert.Equal(before, ModMain.DClass.GetUnitsReport().Select(Function(r) r.UnitID).OrderBy(Function(x) x).ToList)
        frm.Close()
    End Sub

End Class
