<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRanking
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Frees the designer's component container only when called with disposing True. The base
        ' class then disposes the form and its controls.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Sets how many of the nearest units Rank keeps. Results whose rank is above its value are
    ''' dropped.
    ''' </summary>
    Friend WithEvents SpinNum As DevExpress.XtraEditors.SpinEdit

    ''' <summary>
    ''' Raised with one line of status text. This can be the ranking summary, the notice that no
    ''' unit has a position, or the details of the focused ranking row.
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' Unit or reference picked in the drop-down lists (row handles of their views).
    ''' </summary>
    Private focusedUnitHandle As Integer = Integer.MinValue
    ''' <summary>
    ''' Integer.MinValue means no reference has been picked. GetReferences sets it back after a
    ''' reload so that a stale handle is not refocused.
    ''' </summary>
    Private focusedRefHandle As Integer = Integer.MinValue
    ''' <summary>
    ''' Created on first use by ShowProgressWindow and then reused. It is hidden between uses.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
    ''' <summary>
    ''' Sorter for the geocoding list. It is created on the first column click and reused on every
    ''' later click.
    ''' </summary>
    Private cw As ListViewItemSorterClass

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Entrada"

    ''' <summary>
    ''' Ranks the units nearest to the given unit (RepositoryID as text), as FrmMain and the
    ''' schedule window ask for it.
    ''' </summary>
    Public Sub SetRepositoryToRank(ByVal UnitID As String)
        Dim row As DSHelios.TrackingGridRow
        Try
            ' The grid is loaded first if it is empty, so the lookup below can find the unit even
            ' if the unit drop-down was never opened.
            If DSHelios.TrackingGrid.Rows.Count = 0 Then GetTrackingGrid()
            ' CInt throws on text that is not a number, and the Catch below reports it. An ID that
            ' is not in the grid leaves the form unchanged.
            row = DSHelios.TrackingGrid.FindByRepositoryID(CInt(UnitID))
            If row Is Nothing Then Exit Try
            ' Remembers the unit's row handle, searching from row 0, so the unit popup refocuses
            ' this unit when it opens again.
            focusedUnitHandle = GridViewUnidades.LocateByValue(0, colRepositoryID, row.RepositoryID)
            DropDownBtnUnidade.Text = row.Repository
            ' RankUnidade returns as soon as Rank starts waiting for distances, so the ranking
            ' grid fills in later.
            RankUnidade(row)
        Catch ex As Exception
            ' The error is shown only when bShowError is set. Otherwise it is swallowed, as in
            ' every handler on this form.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetRepositoryToRank", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Listas"

    Private Sub GetTrackingGrid()
        Dim dt As DSHelios.TrackingGridDataTable
        Try
            ' The progress window stays up during the fetch. The Finally hides it on success and
            ' on failure.
            ShowProgressWindow("Aguarde", "Obtendo lista de unidades...")
            dt = DClass.GetTrackingGrid
            ' Old rows are cleared before the merge, so a Nothing result leaves the list empty
            ' rather than stale.
            DSHelios.TrackingGrid.Clear()
            If Not dt Is Nothing Then DSHelios.TrackingGrid.Merge(dt)
            ' Row handles of the old list no longer match the new rows, so the remembered unit is
            ' forgotten.
            focusedUnitHandle = Integer.MinValue
            GridControlUnidades.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetTrackingGrid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub GetReferences()
        Dim dt As DSHelios.ReferenceDataTable
        Try
            ShowProgressWindow("Aguarde", "Obtendo pontos de referência...")
            dt = DClass.GetReferences
            DSHelios.Reference.Clear()
            If Not dt Is Nothing Then DSHelios.Reference.Merge(dt)
            focusedRefHandle = Integer.MinValue
            GridControlReferencias.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetReferences", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

#End Region

#Region "Ranking"

    Private Sub RankUnidade(ByVal row As DSHelios.TrackingGridRow)
        ' A unit without a latitude or longitude cannot be a target. The user is told, and nothing
        ' is ranked.
        If row.IsLatitudeNull OrElse row.IsLongitudeNull Then
            MessageBox.Show(Me, "A unidade selecionada não tem posição.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The unit's own RepositoryID is passed as ExcludeID so that the unit is not ranked
        ' against itself.
        Rank(row.Latitude, row.Longitude, row.Repository, row.RepositoryID)
    End Sub

    ''' <summary>
    ''' Ranks the units of the tracking grid by driving time to the point and keeps the first
    ''' SpinNum of them. ExcludeID leaves out the unit the ranking is centred on.
    ''' </summary>
    Private Async Sub Rank(ByVal Latitude As Double, ByVal Longitude As Double, ByVal Target As String, Optional ByVal ExcludeID As Integer = -1)
        ' Origins are keyed by RepositoryID so that each distance row can be matched back to its
        ' tracking row through dm.Id.
        Dim origins As New Dictionary(Of Integer, MapAPI.LatLng)
        Dim result As List(Of MapAPI.DistanceMatrixRow)
        Dim tr As DSHelios.TrackingGridRow
        Dim rr As DSHelios.RankingRow
        Try
            ' Loads the unit list if it is empty, because a ranking by address or reference can
            ' run before any unit list was fetched.
            If DSHelios.TrackingGrid.Rows.Count = 0 Then GetTrackingGrid()
            ' Previous results are cleared first, so any early exit below leaves the ranking grid
            ' empty.
            DSHelios.Ranking.Clear()

            For Each tr In DSHelios.TrackingGrid.Rows
                ' Units without a position are left out, and so is ExcludeID. Address and
                ' reference rankings leave ExcludeID at its default of -1.
                If tr.RepositoryID <> ExcludeID AndAlso Not (tr.IsLatitudeNull OrElse tr.IsLongitudeNull) Then
                    ' RepositoryID is the key that FindByRepositoryID searches, so Add gets no
                    ' duplicate key. Coordinates are narrowed to Single for MapAPI.LatLng.
                    origins.Add(tr.RepositoryID, New MapAPI.LatLng(CSng(tr.Latitude), CSng(tr.Longitude)))
                End If
            Next
            ' With no origin there is nothing to send to the distance service. The panel reports
            ' this and the grid stays empty.
            If origins.Count = 0 Then
                RaiseEvent ShowWindowPanel("Nenhuma unidade com posição.")
                Exit Try
            End If

            ShowProgressWindow("Aguarde", "Calculando distâncias...")
            ' All the origins go in one driving-mode request to the target point. The Await
            ' releases the UI thread while the answer is pending.
            result = Await MapAPI.DistanceMatrix.GetDistanceMatrix(origins, New MapAPI.LatLng(CSng(Latitude), CSng(Longitude)), MapAPI.DistanceMatrix.Mode.driving, SClass.CultureUI)
            ' Hidden right after the await returns. If the call throws instead, the Catch hides
            ' it.
            HideProgressWindow()

            ' A Nothing result is treated as a failed request.
            If result Is Nothing Then
                MessageBox.Show(Me, "Falha no cálculo das distâncias.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Try
            End If

            ' How many units are listed; the editor starts below its own minimum until one is chosen.
            Dim n As Integer = CInt(Math.Max(SpinNum.Value, SpinNum.Properties.MinValue))
            For Each dm As MapAPI.DistanceMatrixRow In result
                ' Rows are filtered by their Rank value, not by their position in result. For
                ' example, with n = 5 only ranks 1 to 5 are kept, whatever order result has.
                If dm.Rank > n Then Continue For
                ' dm.Id is looked up as a RepositoryID, the key given for each origin, so the
                ' unit's data can be copied into the ranking row.
                tr = DSHelios.TrackingGrid.FindByRepositoryID(dm.Id)
                rr = DSHelios.Ranking.NewRankingRow
                rr.Rank = dm.Rank
                rr.Distance = dm.Distance
                ' Duration is in seconds. TimeSpan text turns 3725 into 01:02:05.
                rr.TravTime = TimeSpan.FromSeconds(dm.Duration).ToString()
                rr.RepositoryID = tr.RepositoryID
                rr.Repository = tr.Repository
                ' Optional columns are copied only when they are set, because reading a null field
                ' of a typed row throws.
                If Not tr.IsAccountIDNull Then rr.AccountID = tr.AccountID
                If Not tr.IsAccountNull Then rr.Account = tr.Account
                If Not tr.IsGPSDateNull Then rr.GPSDate = tr.GPSDate
                rr.Latitude = tr.Latitude
                rr.Longitude = tr.Longitude
                ' A missing address becomes empty text, which ObterEnderecos later treats as still
                ' to be filled.
                rr.Address = If(tr.IsAddressNull, "", tr.Address)
                If Not tr.IsGSMStatusNull Then rr.GSMStatus = tr.GSMStatus
                If Not tr.IsSATStatusNull Then rr.SATStatus = tr.SATStatus
                DSHelios.Ranking.AddRankingRow(rr)
            Next
            ' Commits the rows as loaded. ObterEnderecos does the same for each address it fills
            ' in.
            DSHelios.Ranking.AcceptChanges()
            GridControlRanking.RefreshDataSource()
            ' Reports the target's label and the number of units kept. This can be fewer than
            ' SpinNum when fewer ranks come back.
            RaiseEvent ShowWindowPanel(String.Format("Unidades mais próximas de {0}: {1}", Target, DSHelios.Ranking.Rows.Count))

        Catch ex As Exception
            ' The progress window may still be showing if the distance request threw.
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Rank", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Geocodes the address typed in the address popup. One match is ranked at once; several are
    ''' listed so that one can be picked and ranked with BtnRankConcluir.
    ''' </summary>
    Private Async Sub RankEndereco()
        Dim result As MapAPI.GeocoderResponse
        Try
            ListViewGeocoding.Items.Clear()
            ' Stops only when both street and city are empty. Every other field is optional.
            If TxtRua.Text.Trim = "" And TxtCidade.Text.Trim = "" Then
                MessageBox.Show(Me, My.Resources.Resource.frmpdifind_endereco, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Try
            End If

            ' The wait cursor covers the geocoding request. It is reset after the request and
            ' again in the Catch.
            Cursor.Current = Cursors.WaitCursor
            result = Await MapAPI.Geocoder.Geocode(TxtRua.Text.Trim, TxtNum.Text.Trim, TxtCidade.Text.Trim, TxtCEP.Text.Trim, TxtEstado.Text.Trim, TxtPais.Text.Trim)
            Cursor.Current = Cursors.Default

            ' Nothing, a status other than OK, or an empty address list all count as failure. The
            ' message shows the status, or ERROR when there was no response at all.
            If result Is Nothing OrElse result.Status <> MapAPI.Geocoder.StatusCode.OK OrElse result.Addresses Is Nothing OrElse result.Addresses.Count = 0 Then
                MessageBox.Show(Me, "Falha na obtenção de endereço: " & If(result Is Nothing, MapAPI.Geocoder.StatusCode.ERROR, result.Status), My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Try
            End If

            ' Each match becomes an item whose text is the street. Its subitems, in order, are
            ' code, region, city, state, country, latitude and longitude, and RankConcluir reads
            ' them back by these positions.
            For Each ad As MapAPI.Address In result.Addresses
                Dim item As New ListViewItem
                item.Text = ad.Street
                item.SubItems.Add(ad.Code)
                item.SubItems.Add(ad.Region)
                item.SubItems.Add(ad.City)
                item.SubItems.Add(ad.State)
                item.SubItems.Add(ad.Country)
                item.SubItems.Add(ad.Lat)
                item.SubItems.Add(ad.Lng)
                ListViewGeocoding.Items.Add(item)
            Next
            ' At least one item exists here. Selecting the first one gives RankConcluir a
            ' selection to read.
            ListViewGeocoding.Items(0).Selected = True

            ' A single match is ranked at once. With several matches the list stays open so the
            ' user can choose one and press BtnRankConcluir.
            If ListViewGeocoding.Items.Count = 1 Then RankConcluir()

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RankEndereco", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RankConcluir()
        Dim item As ListViewItem
        Try
            ' Nothing is selected when the list is empty or the user has cleared the selection.
            If ListViewGeocoding.SelectedItems.Count = 0 Then Exit Try
            item = ListViewGeocoding.SelectedItems(0)
            ' Closes the address popup before the ranking starts.
            DropDownBtnEndereco.HideDropDown()
            ' Subitems 6 and 7 hold latitude and longitude, parsed with the invariant culture so
            ' that a point is the decimal separator. The label is the street followed by ", city"
            ' when the city is not empty; street X in city Y gives "X, Y". No ExcludeID is passed.
            Rank(Double.Parse(item.SubItems(6).Text, Globalization.CultureInfo.InvariantCulture), _
                 Double.Parse(item.SubItems(7).Text, Globalization.CultureInfo.InvariantCulture), _
                 item.Text & If(item.SubItems(3).Text <> "", ", " & item.SubItems(3).Text, ""))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RankConcluir", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RankReferencia()
        Dim row As DSHelios.ReferenceRow
        Try
            ' A negative handle means no data row is focused, so nothing is ranked.
            If GridViewReferencias.FocusedRowHandle < 0 Then Exit Try
            row = CType(GridViewReferencias.GetDataRow(GridViewReferencias.FocusedRowHandle), DSHelios.ReferenceRow)
            If row Is Nothing Then Exit Try
            DropDownBtnReferencia.Text = row.Reference
            DropDownBtnReferencia.HideDropDown()
            ' The reference's own point is the target, and no unit is excluded.
            Rank(row.Latitude, row.Longitude, row.Reference)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RankReferencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RankUnidadeSelecionada()
        Dim row As DSHelios.TrackingGridRow
        Try
            If GridViewUnidades.FocusedRowHandle < 0 Then Exit Try
            row = CType(GridViewUnidades.GetDataRow(GridViewUnidades.FocusedRowHandle), DSHelios.TrackingGridRow)
            If row Is Nothing Then Exit Try
            DropDownBtnUnidade.Text = row.Repository
            DropDownBtnUnidade.HideDropDown()
            ' RankUnidade checks that the unit has a position and excludes it from its own
            ' ranking.
            RankUnidade(row)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RankUnidadeSelecionada", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the address of the ranking rows that have none (only the focused one, or all).
    ''' </summary>
    Private Async Sub ObterEnderecos(ByVal Todos As Boolean)
        Dim rows As New List(Of DSHelios.RankingRow)
        Dim response As MapAPI.ReverseGeocoderResponse
        Try
            ' The rows are copied into a list first, so the loop below walks a fixed set while
            ' rows are edited across awaits.
            If Todos Then
                For Each r As DSHelios.RankingRow In DSHelios.Ranking.Rows
                    rows.Add(r)
                Next
            ElseIf GridViewRanking.FocusedRowHandle >= 0 Then
                ' GetDataRow can return Nothing. The loop below skips it.
                rows.Add(CType(GridViewRanking.GetDataRow(GridViewRanking.FocusedRowHandle), DSHelios.RankingRow))
            End If

            For Each r As DSHelios.RankingRow In rows
                ' Rows that already have an address are skipped, so only missing addresses cost a
                ' request. Rank stores empty text for a missing address, which is why "" is tested
                ' as well as null.
                If r Is Nothing OrElse (Not r.IsAddressNull AndAlso r.Address <> "") Then Continue For
                ' Requests run one after another, each awaited before the next starts, in the
                ' order of the collected rows.
                response = Await MapAPI.Geocoder.ReverseGeocode(r.Latitude, r.Longitude)
                ' A failed or non-OK response leaves that row's address unchanged, and the loop
                ' moves on.
                If Not response Is Nothing AndAlso response.Status = MapAPI.Geocoder.StatusCode.OK Then
                    r.Address = response.Address.FullAddress
                    ' Commits the edit so the row does not stay marked as modified.
                    r.AcceptChanges()
                End If
            Next
            ' The grid is refreshed once, after all rows are done.
            GridControlRanking.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ObterEnderecos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Handles"

    Private Sub DropDownBtnUnidade_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownBtnUnidade.Click
        ToggleDropDown(DropDownBtnUnidade)
    End Sub

    Private Sub DropDownBtnReferencia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownBtnReferencia.Click
        ToggleDropDown(DropDownBtnReferencia)
    End Sub

    Private Sub DropDownBtnEndereco_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownBtnEndereco.Click
        ToggleDropDown(DropDownBtnEndereco)
    End Sub

    ''' <summary>
    ''' Shared by the three drop-down buttons. A click opens a closed popup and closes an open one.
    ''' </summary>
    Private Sub ToggleDropDown(ByVal btn As DevExpress.XtraEditors.DropDownButton)
        Try
            If btn.IsOpened Then
                btn.HideDropDown()
            Else
                btn.ShowDropDown()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "DropDownBtn_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Carrega a lista na primeira abertura e restaura o foco
    Private Sub PopupControlContainerUnidade_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupControlContainerUnidade.Popup
        Try
            ' The unit list is fetched on the first opening of the popup.
            If DSHelios.TrackingGrid.Rows.Count = 0 Then GetTrackingGrid()
            ' Refocuses the row last picked with the mouse or by SetRepositoryToRank.
            ' Integer.MinValue means nothing was picked.
            If focusedUnitHandle <> Integer.MinValue Then GridViewUnidades.FocusedRowHandle = focusedUnitHandle
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "PopupControlContainerUnidade_Popup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PopupControlContainerReferencia_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupControlContainerReferencia.Popup
        Try
            ' The reference list is fetched on the first opening of the popup. The remembered
            ' reference is then refocused in the same way as the unit.
            If DSHelios.Reference.Rows.Count = 0 Then GetReferences()
            If focusedRefHandle <> Integer.MinValue Then GridViewReferencias.FocusedRowHandle = focusedRefHandle
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "PopupControlContainerReferencia_Popup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnAtualizarListaUnidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtualizarListaUnidades.Click
        ' A reload replaces the list and forgets the unit that was picked.
        GetTrackingGrid()
    End Sub

    Private Sub BtnAtualizarReferencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtualizarReferencias.Click
        GetReferences()
    End Sub

    Private Sub BtnRankUnidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRankUnidade.Click
        RankUnidadeSelecionada()
    End Sub

    Private Sub BtnRankReferencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRankReferencias.Click
        RankReferencia()
    End Sub

    Private Sub BtnRankEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRankEndereco.Click
        RankEndereco()
    End Sub

    Private Sub BtnRankConcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRankConcluir.Click
        RankConcluir()
    End Sub

    ' Limpa o endereço digitado
    Private Sub BtnLimpar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLimpar1.Click
        TxtRua.Text = ""
        TxtNum.Text = ""
        TxtCidade.Text = ""
        TxtEstado.Text = ""
        TxtCEP.Text = ""
        TxtPais.Text = ""
    End Sub

    ' Limpa a lista de endereços encontrados
    Private Sub BtnLimpar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLimpar2.Click
        ListViewGeocoding.Items.Clear()
    End Sub

    Private Sub GridViewUnidades_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridViewUnidades.MouseUp
        Try
            ' Hit-testing the mouse position finds the row under the cursor. A click outside any
            ' row leaves the choice as it was.
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GridViewUnidades.CalcHitInfo(e.Location)
            If hi.InRow Then
                ' Only remembers the choice and shows it on the button. Ranking waits for the rank
                ' button or a double click.
                focusedUnitHandle = hi.RowHandle
                DropDownBtnUnidade.Text = CStr(GridViewUnidades.GetRowCellValue(hi.RowHandle, colRepository))
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GridViewUnidades_MouseUp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' Duplo clique na unidade faz o ranking
    Private Sub GridViewUnidades_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridViewUnidades.RowClick
        If e.Clicks = 2 AndAlso e.RowHandle >= 0 Then
            ' The row is focused first because RankUnidadeSelecionada reads the focused row, not
            ' the clicked one.
            GridViewUnidades.FocusedRowHandle = e.RowHandle
            RankUnidadeSelecionada()
        End If
    End Sub

    Private Sub GridViewReferencias_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridViewReferencias.MouseUp
        Try
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GridViewReferencias.CalcHitInfo(e.Location)
            If hi.InRow Then
                focusedRefHandle = hi.RowHandle
                DropDownBtnReferencia.Text = CStr(GridViewReferencias.GetRowCellValue(hi.RowHandle, colReference))
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GridViewReferencias_MouseUp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GridViewRanking_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewRanking.FocusedRowChanged
        Dim row As DSHelios.RankingRow
        Try
            ' Negative handles are not data rows, so no text is raised for them.
            If e.FocusedRowHandle < 0 Then Exit Try
            row = CType(GridViewRanking.GetDataRow(e.FocusedRowHandle), DSHelios.RankingRow)
            If row Is Nothing Then Exit Try
            ' Builds text such as "1º Unit A - 1200 m, 00:04:10 Street X" from the row. The
            ' address part is empty when no address was filled in.
            RaiseEvent ShowWindowPanel(String.Format("{0}º {1} - {2} m, {3} {4}", row.Rank, row.Repository, row.Distance, row.TravTime, If(row.IsAddressNull, "", row.Address)))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GridViewRanking_FocusedRowChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ListViewGeocoding_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListViewGeocoding.ColumnClick
        Try
            ' On the first click a new sorter is made and the list's sorter is cleared, so the
            ' branch below assigns it.
            If cw Is Nothing Then
                cw = New ListViewItemSorterClass()
                ListViewGeocoding.ListViewItemSorter = Nothing
            End If
            ' Culture, column, detected column type and compare settings are set again on every
            ' click, so the one sorter follows the column clicked last.
            cw.CultureInfoName = SClass.CultureUI.ToString
            cw.Column = e.Column
            cw.ColumnType = cw.DetectColumnType(ListViewGeocoding, e.Column)
            cw.CompareMethod = CompareMethod.Binary
            cw.CompareFromLeftToDiff = False
            cw.InvertSortOrder()
            ' Assigning a sorter makes the ListView sort at once. On later clicks the sorter is
            ' already assigned, so Sort is called to apply the new settings.
            If ListViewGeocoding.ListViewItemSorter Is Nothing Then
                ListViewGeocoding.ListViewItemSorter = cw
            Else
                ListViewGeocoding.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ListViewGeocoding_ColumnClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ObterEsteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObterEsteToolStripMenuItem.Click
        ObterEnderecos(False)
    End Sub

    Private Sub ObterTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObterTodosToolStripMenuItem.Click
        ObterEnderecos(True)
    End Sub

#End Region

#Region "Window Process"

    ''' <summary>
    ''' These delegates let the progress helpers call themselves again on the UI thread through
    ''' Invoke.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Off the UI thread, the call is passed to the UI thread with Invoke, which waits
            ' until it has run.
            If InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Invoke(d, New Object() {Caption, Description})
            Else
                ' Created once and hosted as a child control of this form rather than as a
                ' top-level window, so it stays inside the form's area.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                ' Brought to the front on every show so that other controls of the form do not
                ' cover it.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one shows its error whatever bShowError is set to.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub HideProgressWindow()
        Try
            If InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Invoke(d)
            Else
                ' There is nothing to hide if the window was never shown.
                If fStatusWnd IsNot Nothing Then fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

End Class
