' Drives the route maintenance form: a toolbar tag sent to ButtonClicked lists, opens, creates,
' saves, deletes or prints routes, and each action reads from and writes back to the form's
' controls. FillLista searches routes into the list grid. GetRoute loads one route's header into
' the edit fields and rebuilds the rdt table of stops, each joined with its reference data, for
' the points grid. Saving reads those same controls and rows back and sends them through DClass,
' either updating an existing header or creating a new route, then writing each stop row as a
' route item. Arrival and departure times are shifted by the local UTC offset on save and shifted
' back on load, so both paths must use the same offset.
Partial Public Class FrmRotas
    Inherits DevExpress.XtraEditors.XtraForm

    '----------------------------------------------------------------------------------------------------------------------------------------------
    ' ButtonClicked
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub ButtonClicked(ByVal Tag As String)
        ' Dispatches one toolbar action by its tag. Every branch runs inside one Try whose Finally
        ' re-enables the save button, so the early Exit Sub paths still leave it usable.
        Dim bFlag As Boolean
        Dim RetVal As Integer
        Dim Id As Integer
        ' conf is True and is the only Case matched when a DClass call returns True.
        Dim conf As Boolean = True
        Dim i As Integer
        Dim ln As Integer
        Dim RouteName As String
        Dim RouteDesc As String
        Dim RouteModeX As String
        Dim RouteDuration As Integer
        Dim RouteLength As Integer
        Dim RouteItems As Integer
        Dim RouteCoord As String
        Dim RouteRisk As Integer
        Dim RouteType As Integer
        Dim RefSeq As Integer
        Dim RouteArrivalTime As Integer
        Dim RouteStoppedTime As Integer
        Dim RouteDepartureTime As Integer
        Dim RouteDriveDistance As Integer
        Dim RouteDriveTime As Integer
        Dim TimeZoneOffset As Integer

        Try

            Select Case Tag
                Case "Sair"
                    LimpaDetalhe()
                    Me.Close()

                Case "Ver"
                    ' Ver opens the focused list row. With an empty list there is no row to focus,
                    ' so the edit fields are cleared instead.
                    If GridViewLista.DataRowCount = 0 Then
                        LimpaCadastro(False)
                        Exit Sub
                    End If
                    ' The route ID is read as the cell's display text and converted implicitly to
                    ' Integer.
                    Id = Me.GridViewLista.GetFocusedRowCellDisplayText(colRouteID)
                    GetRoute(Id)

                Case "Novo"
                    tbbNovo.Enabled = False
                    ' RouteMode "N" is the mode that Gravar saves for this route, through
                    ' RouteModeX.
                    RouteMode = "N"
                    LimpaCadastro(False)
                    LimpaDetalhe()
                    ' Index 1 is the edit tab, the same page that Gravar returns to when the name
                    ' is missing and that GetRoute opens.
                    XtraTabControl1.SelectedTabPageIndex = 1
                    tbbNovo.Enabled = True

                Case "Gravar"
                    tbbGravar.Enabled = False
                    ' Saving is attempted only from the edit or detail tab. From the list tab
                    ' nothing is written, but the list is still refreshed below.
                    If XtraTabControl1.SelectedTabPage.Tag = "Cadastro" Or XtraTabControl1.SelectedTabPage.Tag = "Detalhe" Then
                        ' A route name is required. This early exit re-enables the save button
                        ' here, and Finally does so again.
                        If TxtRota.Text = "" Then
                            MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_gravar_req_name, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            tbbGravar.Enabled = True
                            XtraTabControl1.SelectedTabPageIndex = 1
                            TxtRota.Focus()
                            Cursor.Current = Cursors.Default
                            Exit Sub
                        End If
                        ' BaseUtcOffset is the standard offset without daylight saving, so save
                        ' and GetRoute use the same value. For UTC-3 it is -180, so an arrival of
                        ' 510 minutes is stored as 510 - (-180) = 690.
                        TimeZoneOffset = TimeZoneInfo.Local.BaseUtcOffset.TotalMinutes
                        ' A positive ID in the label means the route already exists and is
                        ' updated. Zero means it was never saved, so a new header is created.
                        Id = Convert.ToInt32(LblRotaID.Text)
                        If Id > 0 Then
                            ShowProgressWindow("Aguarde", My.Resources.Resource.frmRoteiros_fStatus_saving & "Header ...")
                            Application.DoEvents()
                            Try
                                RouteName = TxtRota.Text.Trim
                                RouteDesc = TxtDescricao.Text
                                RouteModeX = RouteMode
                                ' The distance label text is converted implicitly to Integer, so
                                ' it must hold a whole number.
                                RouteLength = LblDistancia.Text
                                RouteItems = GridViewPontos.DataRowCount
                                RouteDuration = ConvertHourMinToMin(LblDuracao.Text)
                                RouteCoord = Coordenadas
                                ' Risk is saved as the RIS_ID of the selected RiscoClass item,
                                ' while GetRoute reselects it by matching its text.
                                RouteRisk = CType(CboRisco.SelectedItem, RiscoClass).RIS_ID
                                ' Type is stored one-based: combo index 0 saves type 1, and
                                ' GetRoute subtracts 1 to reselect it.
                                RouteType = CboTipo.SelectedIndex + 1
                                ' SetRoute writes only the header. Each grid row is then sent to
                                ' NewRouteItem under the same ID.
                                bFlag = DClass.SetRoute(Id, RouteName, RouteDesc, RouteModeX, RouteDuration, RouteItems, RouteLength, RouteCoord, RouteRisk, RouteType)
                                If bFlag Then
                                    Select Case bFlag
                                        Case conf
                                            ' Each points grid row becomes one route item. The
                                            ' first nonzero NewRouteItem result stops the loop,
                                            ' and the items already sent stay written.
                                            For i = 0 To GridViewPontos.DataRowCount - 1
                                                ShowProgressWindow("Aguarde", res(My.Resources.Resource.frmRoteiros_fStatus_routeitem, i + 1, ""))
                                                Application.DoEvents()

                                                ' Sequence and reference ID come straight from the
                                                ' grid cells and are converted implicitly to
                                                ' Integer.
                                                RefSeq = GridViewPontos.GetRowCellValue(i, colSequence)
                                                ln = GridViewPontos.GetRowCellValue(i, colReferenceID)
                                                ' Arrival and departure are converted from
                                                ' hours-and-minutes text to minutes and shifted by
                                                ' the offset. Stopped and driving times are
                                                ' durations and are not shifted.
                                                RouteArrivalTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colArrivalTime)) - TimeZoneOffset
                                                RouteStoppedTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colStoppedTime))
                                                RouteDepartureTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colDepartureTime)) - TimeZoneOffset
                                                RouteDriveTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colDrivingTime))
                                                RouteDriveDistance = GridViewPontos.GetRowCellValue(i, colDistance)

                                                RetVal = DClass.NewRouteItem(Id, RefSeq, ln, RouteArrivalTime, RouteStoppedTime, RouteDepartureTime, RouteDriveDistance, RouteDriveTime)
                                                If RetVal <> 0 Then
                                                    HideProgressWindow()
                                                    MessageBox.Show("A rotina apresentou erros e será interrompida!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                    Exit For
                                                End If
                                            Next
                                            HideProgressWindow()
                                            ' RetVal starts at 0, so a route with no points rows
                                            ' still reports success.
                                            If RetVal = 0 Then MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    End Select
                                Else
                                    HideProgressWindow()
                                    MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_editar_erro, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                End If
                            Catch ex As Exception
                                HideProgressWindow()
                                If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_editar_erro, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End Try
                        Else

                            ShowProgressWindow("Aguarde", " " & My.Resources.Resource.frmRoteiros_fStatus_saving & "...Header ...")
                            Application.DoEvents()
                            Try
                                Dim RParam As DataClass.NewItemStruct
                                RouteName = TxtRota.Text.Trim
                                RouteDesc = TxtDescricao.Text
                                RouteModeX = RouteMode
                                RouteLength = LblDistancia.Text
                                RouteItems = Me.GridViewPontos.DataRowCount
                                RouteDuration = ConvertHourMinToMin(LblDuracao.Text)
                                RouteCoord = Coordenadas
                                RouteRisk = CType(CboRisco.SelectedItem, RiscoClass).RIS_ID
                                RouteType = CboTipo.SelectedIndex + 1
                                ' NewRoute returns a structure whose ErrID picks the outcome. 0
                                ' carries the new ID, 1 carries an ID shown in a warning, and any
                                ' other value ends the Select without a message.
                                RParam = DClass.NewRoute(RouteName, RouteDesc, RouteModeX, RouteDuration, RouteItems, RouteLength, RouteCoord, RouteRisk, RouteType)
                                Select Case RParam.ErrID
                                    Case 0
                                        Id = RParam.NewID
                                        For i = 0 To GridViewPontos.DataRowCount - 1
                                            ShowProgressWindow("Aguarde", res(My.Resources.Resource.frmRoteiros_fStatus_routeitem, i + 1, ""))
                                            Application.DoEvents()

                                            RefSeq = GridViewPontos.GetRowCellValue(i, colSequence)
                                            ln = GridViewPontos.GetRowCellValue(i, colReferenceID)
                                            RouteArrivalTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colArrivalTime)) - TimeZoneOffset
                                            RouteStoppedTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colStoppedTime))
                                            RouteDepartureTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colDepartureTime)) - TimeZoneOffset
                                            RouteDriveTime = ConvertHourMinToMin(GridViewPontos.GetRowCellValue(i, colDrivingTime))
                                            RouteDriveDistance = GridViewPontos.GetRowCellValue(i, colDistance)

                                            RetVal = DClass.NewRouteItem(Id, RefSeq, ln, RouteArrivalTime, RouteStoppedTime, RouteDepartureTime, RouteDriveDistance, RouteDriveTime)
                                            If RetVal <> 0 Then
                                                HideProgressWindow()
                                                MessageBox.Show("A rotina apresentou erros e será interrompida!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                Exit For
                                            End If
                                        Next
                                        ' The new ID is written to the label so that a later
                                        ' Gravar takes the update branch instead of creating the
                                        ' route again.
                                        LblRotaID.Text = Id
                                        LblRota.Text = TxtRota.Text
                                        HideProgressWindow()
                                        If RetVal = 0 Then
                                            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        End If
                                    Case 1
                                        HideProgressWindow()

                                        ' res fills the message resource with RParam.NewID for
                                        ' display.
                                        MessageBox.Show(Me, res(My.Resources.Resource.frmRoteiros_gravar_rv1, RParam.NewID, ""), My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                                End Select
                            Catch ex As Exception
                                HideProgressWindow()
                                If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_gravar_erro, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End Try

                        End If
                    End If
                    ' The list is refreshed silently after every save attempt, so a missing search
                    ' field shows no prompt here.
                    FillLista(True)
                    tbbGravar.Enabled = True


                Case "Excluir"
                    ' Answering No only re-enables the delete button; nothing else changes.
                    If (MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_excluir_confirma, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No) Then

                        tbbExcluir.Enabled = True
                    Else
                        tbbExcluir.Enabled = False
                        ' The ID to delete comes from the focused list row on the list tab, or
                        ' from the edit label on the other two tabs.
                        Select Case XtraTabControl1.SelectedTabPage.Tag
                            Case "Lista"
                                Id = GridViewLista.GetFocusedRowCellValue(colRouteID)

                            Case "Cadastro", "Detalhe"
                                Id = Convert.ToInt32(LblRotaID.Text)
                                ' Zero in the label means the form holds an unsaved route, so
                                ' there is nothing to delete.
                                If Id = 0 Then
                                    MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_excluir_nodata, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    tbbExcluir.Enabled = True
                                    Exit Sub
                                End If
                        End Select
                        ' On success the list is reloaded and both edit areas are cleared, so the
                        ' deleted route no longer appears.
                        bFlag = DClass.DelRoute(Id)
                        If bFlag Then
                            Select Case bFlag
                                Case conf
                                    FillLista(True)
                                    LimpaCadastro(False)
                                    LimpaDetalhe()
                            End Select
                        Else
                            MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_excluir_rv1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                        tbbExcluir.Enabled = True
                    End If

                Case "Imprimir"
                    tbbImprimir.Enabled = False
                    ' Printing previews the grid or report that matches the selected tab. Any
                    ' other tab prints nothing.
                    Select Case XtraTabControl1.SelectedTabPage.Tag
                        Case "Lista"
                            GridControlLista.ShowPrintPreview()
                        Case "Cadastro"
                            GridControlPontos.ShowPrintPreview()
                        Case "Detalhe"
                            Preview()
                    End Select
                    tbbImprimir.Enabled = True
            End Select
        Catch ex As Exception
            ' Errors from any action hide the progress window. Details are shown only when
            ' bShowError is set.
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            tbbGravar.Enabled = True
        End Try
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    ' FillLista
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub FillLista(Optional ByVal silent As Boolean = False)
        ' Loads the list grid from the field chosen in CboCampo and the text in CboParam. When
        ' silent is True, the prompt for a missing field is suppressed.
        Dim pValue As String
        Dim Idx As Integer

        Try
            ' Index 0 is the empty choice that LimpaLista resets to. In that case the method
            ' returns and the grid keeps its current data.
            Select Case CboCampo.SelectedIndex
                Case 0
                    If Not silent Then MessageBox.Show(Me, My.Resources.Resource.search_field, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    Exit Sub
                Case 1
                    ' Both search fields take the raw CboParam text. CboOperador is not read here.
                    pValue = CboParam.Text
                Case 2
                    pValue = CboParam.Text
            End Select

            Idx = CboCampo.SelectedIndex

            ' The grid is unbound first. If the query throws, the grid is left empty instead of
            ' showing the previous result.
            GridControlLista.DataSource = Nothing

            Cursor.Current = Cursors.WaitCursor

            Dim dt As DSHelios.RouteDataTable

            Select Case Idx
                ' Index 1 queries with DClass.GetRoute and index 2 with GetRoutesByName, and both
                ' are given the same text.
                Case 1 : dt = DClass.GetRoute(pValue)
                Case 2 : dt = DClass.GetRoutesByName(pValue)
            End Select

            GridControlLista.DataSource = dt
            GridControlLista.RefreshDataSource()

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            ' Finally restores the cursor even when the query throws.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    ' LimpaLista
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub LimpaLista()
        ' Resets the search controls to their first entries and turns CboParam into a plain text
        ' box with no text.
        Try
            CboCampo.SelectedIndex = 0
            CboOperador.SelectedIndex = 0
            CboParam.DropDownStyle = ComboBoxStyle.Simple
            CboParam.Text = ""
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    ' ShowRoute
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub ShowRoute(ByVal RouteID As Integer)
        ' Public entry point that opens the form on a given route. Any exception from showing or
        ' loading is discarded without a message.
        Try
            Me.Show()
            GetRoute(RouteID)
        Catch ex As Exception

        End Try


    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    ' GetRoute
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub GetRoute(ByVal RouteID As Integer)
        ' Loads one route into the edit tab: the header fields from the route row, and the points
        ' grid from its items, each joined with its reference record.
        Dim RouteData As DSHelios.RouteDataTable
        Dim dtr As DSHelios.RouteRow
        Dim rid As DSHelios.RouteItemDataTable
        Dim Deltaminutes As Integer

        Try
            XtraTabControl1.SelectedTabPageIndex = 1
            ' DoEvents processes pending window messages, so the tab change and the progress
            ' window are painted before the database calls.
            Application.DoEvents()

            ShowProgressWindow("Aguarde", My.Resources.Resource.frmRoteiros_fStatus_recovering)
            Application.DoEvents()

            Cursor.Current = Cursors.WaitCursor
            ' Both edit areas are cleared first, so a route that is not found leaves them empty.
            LimpaCadastro(False)
            LimpaDetalhe()


            RouteData = DClass.GetRoute(RouteID)
            ' Only an exact single match is loaded. Zero or several rows leave the form as just
            ' cleared.
            If RouteData.Rows.Count = 1 Then
                dtr = RouteData.Rows(0)
                RouteMode = dtr.Mode
                LblRotaID.Text = dtr.RouteID
                TxtRota.Text = dtr.Route
                TxtDescricao.Text = dtr.Description
                LblData.Text = Format(dtr.CreationDate, My.Resources.Resource.DateTimeFormat)
                LblDistancia.Text = dtr.Length
                LblDuracao.Text = ConvertMinToHourMin(dtr.Time)
                ' Risk is reselected by exact text match. If no entry matches, FindStringExact
                ' returns -1 and the combo has no selection.
                CboRisco.SelectedIndex = CboRisco.FindStringExact(dtr.Risk)
                ' TypeID is one-based, mirroring the +1 applied on save.
                CboTipo.SelectedIndex = dtr.TypeID - 1
                Coordenadas = dtr.Coordinates
                LblRota.Text = TxtRota.Text
                Application.DoEvents()
                ' Stored arrival and departure minutes are shifted back by the offset that Gravar
                ' subtracted: 690 plus -180 gives 510 again.
                Deltaminutes = TimeZoneInfo.Local.BaseUtcOffset.TotalMinutes
                ' rdt is the table bound to the points grid. It is emptied so that stops from the
                ' previously loaded route are not kept.
                rdt.Clear()
                rid = DClass.GetRouteItems(RouteID)
                For Each rdi As DSHelios.RouteItemRow In rid
                    ShowProgressWindow("Aguarde", res(My.Resources.Resource.frmRoteiros_fStatus_routeitem, rdi.Sequence, ""))
                    Application.DoEvents()

                    ' rdr is a form-level row variable that holds the current new row for each
                    ' item.
                    rdr = Me.rdt.NewRoteiroRow

                    rdr.Sequence = rdi.Sequence
                    rdr.ArrivalTime = ConvertMinToHourMin(rdi.ArrivalTime + Deltaminutes)
                    rdr.StoppedTime = ConvertMinToHourMin(rdi.StoppedTime)
                    rdr.DepartureTime = ConvertMinToHourMin(rdi.DepartureTime + Deltaminutes)
                    rdr.DrivingTime = ConvertMinToHourMin(rdi.DrivingTime)
                    rdr.Distance = rdi.Distance
                    ' Each item's reference is fetched on its own. When it is not found exactly
                    ' once, the row is still added with only the item fields.
                    Dim rcd As DSHelios.ReferenceDataTable = DClass.GetReference(rdi.ReferenceID)
                    If rcd.Rows.Count = 1 Then
                        Dim dr0 As DSHelios.ReferenceRow = rcd.Rows(0)

                        rdr.ReferenceID = dr0.ReferenceID
                        rdr.Reference = dr0.Reference
                        rdr.Address = dr0.Address
                        rdr.Number = dr0.Number
                        rdr.ZIP = dr0.ZIP
                        rdr.Region = dr0.Region
                        rdr.Note = dr0.Note
                        rdr.Phone = dr0.Phone
                        rdr.AreaType = dr0.AreaType
                        rdr.EMail = dr0.EMail
                        rdr.Polygon = dr0.Polygon
                        rdr.Radius = dr0.Radius
                        ' City and state are copied only when present and are otherwise left unset
                        ' in rdr. The state block is guarded by StateCode but also copies StateID
                        ' and State.
                        If Not dr0.IsCityIDNull Then
                            rdr.CityID = dr0.CityID
                            rdr.City = dr0.City
                        End If
                        If Not dr0.IsStateCodeNull Then
                            rdr.StateID = dr0.StateID
                            rdr.StateCode = dr0.StateCode
                            rdr.State = dr0.State
                        End If
                        rdr.Latitude = dr0.Latitude
                        rdr.Longitude = dr0.Longitude
                        rdr.TypeID = dr0.TypeID
                        rdr.Type = dr0.Type
                    End If
                    Me.rdt.Rows.Add(rdr)

                Next
                ' Binding the grid after the loop shows the refilled table.
                Me.GridControlPontos.DataSource = rdt
            End If
            HideProgressWindow()
        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "XtraTabControl1_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
