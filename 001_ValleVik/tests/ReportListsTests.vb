''' <summary>
''' The reports: alerts, commands, events, positions, parameters and text messages, each
''' through its window as the main window opens it, against the Helios stand-in. The rows expected
''' are counted in the stand-in's seed for the same period.
''' </summary>
Public Class ReportListsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test while the fixture is shared, so
    ''' calling SignIn here gives every test a fresh sign-in against the same server.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    <Fact>
    Public Sub Eventos_ChosenUnitAndEvent_ListsItsSeededEventsAndPrints()
        Request("FrmListaEventos")
        ' The form is read from ModMain.fListaEventos right after the request. The test therefore
        ' depends on Request("FrmListaEventos") having set that field.
        Dim frm As FrmListaEventos = ModMain.fListaEventos
        ' Every test in this class lists over the same Inicio to Fim period. The seeded rows are
        ' read with the matching date column, such as GPSDate here.
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        SelectOnly(frm.ViewUnidades, "RepositoryID", 1)
        ' Unchecking ChkEventos lets the selection in ViewEventos narrow the list. Only EventID 1
        ' is then selected.
        frm.ChkEventos.Checked = False
        SelectOnly(frm.ViewEventos, "EventID", 1)
        Click(frm.BtnListar)

        ' The expected rows are the seeded Event rows with RepositoryID 1 and EventID 1, reduced
        ' to sorted MsgIDs. Both sides are sorted, so the grid's own row order does not matter.
        Dim expected = Seeded("Event", "GPSDate").Where(Function(r) CInt(r("RepositoryID")) = 1 AndAlso CInt(r("EventID")) = 1).Select(Function(r) CInt(r("MsgID"))).OrderBy(Function(x) x).ToList
        ' Without this check, an empty seed and an empty grid would compare equal and the test
        ' would pass for nothing.
        Assert.NotEmpty(expected)
        Assert.Equal(expected, Column(frm.ViewLista, "MsgID").Select(Function(x) CInt(x)).OrderBy(Function(x) x).ToList)
        ' Printing is tried only after the list has been filled.
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub Alertas_AllUnits_ListsSeededAlertsWithTheirNotes()
        Request("FrmListaAlertas")
        Dim frm As FrmListaAlertas = ModMain.fListaAlertas
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        ' The units come from the window's own unit grid, with DBNull cells dropped before CInt,
        ' because CInt throws on DBNull. This covers whatever units the grid shows.
        Dim units As Integer() = Column(frm.ViewUnidades, "RepositoryID").Where(Function(x) Not IsDBNull(x)).Select(Function(x) CInt(x)).ToArray
        ' Integer() does not widen to Object() because value-type arrays are not covariant. The
        ' values are therefore boxed one by one with Cast(Of Object) before they are passed on.
        SelectOnly(frm.ViewUnidades, "RepositoryID", units.Cast(Of Object).ToArray)
        Click(frm.BtnListar)

        ' Alerts are the events of severity 2 and up (of the units the user's domain lists).
        Dim expected = Seeded("Event", "GPSDate").Where(Function(r) CInt(r("SeverityID")) >= 2 AndAlso units.Contains(CInt(r("RepositoryID")))).Select(Function(r) CInt(r("MsgID"))).OrderBy(Function(x) x).ToList
        Assert.NotEmpty(expected)
        Assert.Equal(expected, Column(frm.ViewLista, "MsgID").Select(Function(x) CInt(x)).OrderBy(Function(x) x).ToList)

        ' The first seeded note decides which alert is focused. Focusing its row is what ViewNotas
        ' is then checked against.
        Dim noted As DataRow = Seeded("EventNote", "Date").First
        Focus(frm.ViewLista, "MsgID", CInt(noted("MsgID")))
        ' All notes with that MsgID are compared as a sorted list, because one alert can carry
        ' several notes.
        Dim notes = Seeded("EventNote", "Date").Where(Function(r) CInt(r("MsgID")) = CInt(noted("MsgID"))).Select(Function(r) CStr(r("Note"))).OrderBy(Function(x) x).ToList
        Assert.Equal(notes, Column(frm.ViewNotas, "Note").Select(Function(x) CStr(x)).OrderBy(Function(x) x).ToList)
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub Comandos_OneUnit_ListsItsSeededCommandsAllOrChosen()
        Request("FrmListaComandos")
        Dim frm As FrmListaComandos = ModMain.fListaComandos
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        ' Here a single unit row is focused rather than selected. The list that follows is checked
        ' against that unit's commands.
        Focus(frm.ViewUnidades, "RepositoryID", 2)
        Click(frm.BtnListar)

        Dim rows = Seeded("Command", "CreatedDate").Where(Function(r) CInt(r("RepositoryID")) = 2).ToList
        ' More than one seeded command is required so that the first listing holds several rows.
        Assert.True(rows.Count > 1)
        Assert.Equal(rows.Select(Function(r) CInt(r("MsgID"))).OrderBy(Function(x) x), Column(frm.ViewLista, "MsgID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        ' Only the chosen command.
        Dim cmd As Integer = CInt(rows(0)("CommandID"))
        frm.ChkComandos.Checked = False
        SelectOnly(frm.ViewComandos, "CmdID", cmd)
        Click(frm.BtnListar)
        ' Neither side is sorted here, so this also asserts that the grid keeps the seed's order
        ' for that command.
        Assert.Equal(rows.Where(Function(r) CInt(r("CommandID")) = cmd).Select(Function(r) CInt(r("MsgID"))), Column(frm.ViewLista, "MsgID").Select(Function(x) CInt(x)))
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub Posicoes_TwoUnits_ListsTheirSeededPositions()
        Request("FrmListaPosicoes")
        Dim frm As FrmListaPosicoes = ModMain.fListaPosicoes
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        ' RepositoryIDs 1 and 3 are both selected. The expected filter below uses OrElse to match.
        SelectOnly(frm.ViewUnidades, "RepositoryID", 1, 3)
        Click(frm.BtnListar)

        Dim expected = Seeded("Event", "GPSDate").Where(Function(r) CInt(r("RepositoryID")) = 1 OrElse CInt(r("RepositoryID")) = 3).ToList
        Assert.NotEmpty(expected)
        Assert.Equal(expected.Select(Function(r) CInt(r("MsgID"))).OrderBy(Function(x) x), Column(frm.ViewLista, "MsgID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        ' The grid's first row is looked up in the seed by its MsgID, so Latitude is compared with
        ' the matching row whatever the grid order is. First throws if that MsgID is not seeded.
        Dim first As DataRow = expected.First(Function(r) CInt(r("MsgID")) = CInt(frm.ViewLista.GetRowCellValue(0, "MsgID")))
        Assert.Equal(CDbl(first("Latitude")), CDbl(frm.ViewLista.GetRowCellValue(0, "Latitude")))
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub Parametros_OneUnitOneParameter_ListsItsValuesInTheEvents()
        ' This window is opened through the main window's menu item. DoEvents runs the queued
        ' messages before ModMain.fListaParametros is read.
        MainWindow().RptParametrosToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmListaParametros = ModMain.fListaParametros
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        ' This window's unit grid is focused by the UnitID text "MXT3003", not by RepositoryID.
        Focus(frm.ViewUnidades, "UnitID", "MXT3003")
        frm.ChkParametros.Checked = False
        SelectOnly(frm.ViewParametros, "ParID", 3)
        ' The parameter's name is read from the row whose ParID is 3. That name is later used as
        ' the column name when each listed row's cell is read.
        Dim name As String = CStr(frm.ViewParametros.GetRowCellValue(frm.ViewParametros.LocateByValue("ParID", 3), "Parameter"))
        Click(frm.BtnListar)

        ' Each event keeps its parameters as P<ParID>=value.
        Dim expected = Seeded("Event", "GPSDate").Where(Function(r) CStr(r("UnitID")) = "MXT3003" AndAlso CStr(r("MsgSource")) = "UNIT").
            ToDictionary(Function(r) CInt(r("MsgID")), Function(r) CStr(r("Parameters")).Split(";"c).Select(Function(p) p.Split("="c)).Where(Function(p) p(0) = "P3").Select(Function(p) p(1)).DefaultIfEmpty("").First)
        Assert.NotEmpty(expected)
        ' The row counts must match. Then each grid row's MsgID is looked up, and a listed MsgID
        ' that is not expected throws KeyNotFoundException.
        Assert.Equal(expected.Count, frm.ViewLista.DataRowCount)
        For i As Integer = 0 To frm.ViewLista.DataRowCount - 1
            Assert.Equal(expected(CInt(frm.ViewLista.GetRowCellValue(i, "MsgID"))), CStr(frm.ViewLista.GetRowCellValue(i, name)))
        Next
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub Mensagens_UnitWithTerminal_ListsItsSeededMessages()
        Request("FrmListaMensagens")
        Dim frm As FrmListaMensagens = ModMain.fListaMensagens
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        Focus(frm.ViewUnidades, "RepositoryID", 3)
        Click(frm.BtnListar)

        ' Messages are compared by their text, sorted, for RepositoryID 3 only.
        Dim expected = Seeded("MessageTx", "Date").Where(Function(r) CInt(r("RepositoryID")) = 3).Select(Function(r) CStr(r("MessageTx"))).OrderBy(Function(x) x).ToList
        Assert.NotEmpty(expected)
        Assert.Equal(expected, Column(frm.ViewLista, "MessageTx").Select(Function(x) CStr(x)).OrderBy(Function(x) x).ToList)
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub Posicoes_ReversedPeriodOrNoUnit_IsRefused()
        Request("FrmListaPosicoes")
        Dim frm As FrmListaPosicoes = ModMain.fListaPosicoes
        ' The grid is emptied first, so the Null checks below show that the refused click loaded
        ' nothing.
        frm.GridLista.DataSource = Nothing
        ' The dates are swapped: the start is Fim and the end is Inicio.
        frm.DateEdit1.EditValue = Fim
        frm.DateEdit2.EditValue = Inicio
        SelectOnly(frm.ViewUnidades, "RepositoryID", 1)
        ' Exactly one box text may come from the refused click.
        Dim texts As List(Of String) = Boxes(Sub() Click(frm.BtnListar))
        Assert.Single(texts)
        Assert.Contains("A data final é anterior à data inicial.", texts(0))
        Assert.Null(frm.GridLista.DataSource)

        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        ' The period is now valid and no unit is selected, so only the second refusal applies.
        frm.ViewUnidades.ClearSelection()
        texts = Boxes(Sub() Click(frm.BtnListar))
        Assert.Single(texts)
        Assert.Contains("Selecione ao menos uma unidade.", texts(0))
        Assert.Null(frm.GridLista.DataSource)
    End Sub

End Class
