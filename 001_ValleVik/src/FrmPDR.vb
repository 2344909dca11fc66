''' <summary>
''' Register of the reference points. The Lista tab lists them (all, by name or by type) and the
''' Cadastro tab edits the one focused in the list, or a new one; the map shows its area, a circle
''' of Radius metres ("C") or a polygon ("P"). An address is turned into coordinates through
''' FrmPDRFind, and FrmPDRLoad picks the types of reference drawn on the map.
''' </summary>
Public Class FrmPDR
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' The tab shown when the window opens: 0 the list, 1 the register.
    ''' </summary>
    Public MyTab As Integer

    ''' <summary>
    ''' Kept as WithEvents fields so that GeoSelected and LoadPDRType reach this form and the same
    ''' window is reused each time. A new one is created only after the old one is disposed.
    ''' </summary>
    Private WithEvents fPDRFind As FrmPDRFind
    Private WithEvents fPDRLoad As FrmPDRLoad

    Public Sub New()
        InitializeComponent()
        Me.Text = "Pontos de Referência"
    End Sub

    ''' <summary>
    ''' Starts a new reference at a point (a unit's position): the register is cleared and shown
    ''' with these coordinates, written with a point as decimal separator.
    ''' </summary>
    Public Sub NewReference(ByVal lat As String, ByVal lon As String)
        Try
            ' Limpar empties TxtID, so saving afterwards creates a new reference. The coordinates
            ' are drawn only if ShowArea can parse them with SClass.CultureInfo.
            Limpar()
            TxtLatitude.Text = lat
            TxtLongitude.Text = lon
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            ShowArea()
            TxtReferencia.Focus()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "NewReference", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Form"

    Private Sub FrmPDR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The search and register type combos each get their own list, so selecting in one
            ' does not move the other.
            CboTipoBusca.Items.AddRange(New ReferenciaTipoClass().Lista().ToArray())
            CboTipo.Items.AddRange(New ReferenciaTipoClass().Lista().ToArray())
            CboRisco.Items.AddRange(New RiscoClass().Lista().ToArray())
            ' The accounts are wrapped in BasicClass items, which is the item type Gravar requires
            ' and ItemID reads through its ID.
            Dim Contas As New BasicClass
            Contas.FillDataTable(DClass.GetAccounts)
            CboConta.Items.AddRange(Contas.Lista().ToArray())
            CboPais.Items.AddRange(New PaisClass().Lista().ToArray())
            ' FillList focuses the first row and loads it through GetPDR, so the register tab, if
            ' chosen by MyTab, opens on the first reference rather than on an empty one.
            FillList(DClass.GetReferences)
            XtraTabControl1.SelectedTabPageIndex = MyTab
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmPDR_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FrmPDR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Both windows only hide when the user closes them; they go with this one.
            If fPDRFind IsNot Nothing AndAlso Not fPDRFind.IsDisposed Then fPDRFind.Dispose()
            If fPDRLoad IsNot Nothing AndAlso Not fPDRLoad.IsDisposed Then fPDRLoad.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons are told apart by their Tag text; any other tag does nothing. Gravar sets
            ' its own wait cursor.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    Limpar()
                    XtraTabControl1.SelectedTabPage = XtraTabPage2
                Case "Gravar"
                    Gravar()
                Case "Excluir"
                    Excluir()
                Case "Localizar"
                    Localizar()
                Case "Tipos"
                    ShowTypes()
            End Select
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

#End Region

#Region "List"

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' An empty name lists every reference.
            If TxtBusca.Text.Trim.Length = 0 Then
                FillList(DClass.GetReferences)
            Else
                FillList(DClass.GetReferencesByName(TxtBusca.Text.Trim))
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub CboTipoBusca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboTipoBusca.SelectedIndexChanged
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The empty first entry lists every type.
            If TypeOf CboTipoBusca.SelectedItem Is ReferenciaTipoClass Then
                ' A type filter replaces the name search: the reference list is reloaded by type
                ' alone, whatever TxtBusca holds.
                FillList(DClass.GetReferencesByType(DirectCast(CboTipoBusca.SelectedItem, ReferenciaTipoClass).RFT_ID))
            Else
                FillList(DClass.GetReferences)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ViewReferencias_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewReferencias.FocusedRowChanged
        ' Each focus change reads the reference again through GetReference instead of using the
        ' grid row, so the register always shows stored data.
        GetPDR(e.FocusedRowHandle)
    End Sub

    Private Sub ViewReferencias_DoubleClick(sender As Object, e As EventArgs) Handles ViewReferencias.DoubleClick
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    ''' <summary>
    ''' Lists the references of dt and focuses the reference FocusID, or the first one, whose data
    ''' then fill the register. Nothing (the data layer has told the user why) leaves the list.
    ''' </summary>
    Private Sub FillList(ByVal dt As DSHelios.ReferenceDataTable, Optional ByVal FocusID As Integer = 0)
        Try
            If dt Is Nothing Then Exit Sub
            GridReferencias.DataSource = dt
            Dim rh As Integer = 0
            ' Example: after saving reference 42, FillList(GetReferences, 42) looks up the handle
            ' of row 42. Either the focus moves there, or, if it already is there, GetPDR is
            ' called directly; in both cases the register is reloaded.
            If FocusID > 0 Then rh = ViewReferencias.LocateByValue("ReferenceID", FocusID)
            ' Rebinding keeps the focused handle, which then raises no FocusedRowChanged.
            If ViewReferencias.FocusedRowHandle = rh Then GetPDR(rh) Else ViewReferencias.FocusedRowHandle = rh
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FillList", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the register with the reference of grid row rh, as GetReference returns it, and shows
    ''' its area on the map.
    ''' </summary>
    Private Sub GetPDR(ByVal rh As Integer)
        Try
            Dim ID As Object = ViewReferencias.GetRowCellValue(rh, "ReferenceID")
            ' An empty list or a handle with no row gives no ID and leaves the register unchanged.
            If ID Is Nothing OrElse IsDBNull(ID) Then Exit Sub
            Dim dt As DSHelios.ReferenceDataTable = DClass.GetReference(CInt(ID))
            ' Anything other than exactly one row leaves the register showing the previous
            ' reference.
            If dt Is Nothing OrElse dt.Rows.Count <> 1 Then Exit Sub
            Dim ref As DSHelios.ReferenceRow = dt.Rows(0)
            ' Clearing first resets the combos and area that the fields below may not set, such as
            ' a null risk or city.
            Limpar()
            TxtID.Text = CStr(ref.ReferenceID)
            TxtReferencia.Text = ref.Reference
            TxtRua.Text = ref.Address
            TxtNumero.Text = ref.Number
            TxtCEP.Text = ref.ZIP
            TxtBairro.Text = ref.Region
            TxtTelefone.Text = ref.Phone
            TxtEMail.Text = ref.EMail
            TxtObs.Text = ref.Note
            SelectID(CboTipo, ref.TypeID)
            SelectID(CboConta, ref.AccountID)
            If Not ref.IsRiskIDNull Then SelectID(CboRisco, ref.RiskID)
            ' Each selection fills the next combo through its SelectedIndexChanged.
            If Not ref.IsCountryIDNull Then SelectID(CboPais, ref.CountryID)
            If Not ref.IsStateIDNull Then SelectID(CboEstado, ref.StateID)
            If Not ref.IsCityIDNull Then SelectID(CboCidade, ref.CityID)
            ' Any AreaType other than "P" is shown as a circle.
            RadPoligono.Checked = (ref.AreaType = "P")
            ' The radio changes can redraw through RadCirculo_CheckedChanged while the coordinates
            ' are still empty, in which case ShowArea draws nothing. ShowArea at the end draws the
            ' area once every field is set.
            RadCirculo.Checked = Not RadPoligono.Checked
            ' Written in SClass.CultureInfo, the same culture ShowArea and Gravar parse with, so
            ' the text converts back to the same number.
            TxtLatitude.Text = ref.Latitude.ToString(SClass.CultureInfo)
            TxtLongitude.Text = ref.Longitude.ToString(SClass.CultureInfo)
            ' Changing the radius raises SpinRaio_EditValueChanged; the full redraw comes from
            ' ShowArea below.
            SpinRaio.EditValue = ref.Radius
            TxtPoligono.Text = ref.Polygon
            ShowArea()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetPDR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

#End Region

#Region "Register"

    Private Sub CboPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboPais.SelectedIndexChanged
        CboEstado.Items.Clear()
        CboCidade.Items.Clear()
        If TypeOf CboPais.SelectedItem Is PaisClass Then
            CboEstado.Items.AddRange(New EstadoClass().Lista(DirectCast(CboPais.SelectedItem, PaisClass).PAI_ID).ToArray())
        End If
    End Sub

    Private Sub CboEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboEstado.SelectedIndexChanged
        CboCidade.Items.Clear()
        If TypeOf CboEstado.SelectedItem Is EstadoClass Then
            CboCidade.Items.AddRange(New MunicipioClass().Lista(DirectCast(CboEstado.SelectedItem, EstadoClass).UFB_ID).ToArray())
        End If
    End Sub

    Private Sub RadCirculo_CheckedChanged(sender As Object, e As EventArgs) Handles RadCirculo.CheckedChanged
        ' Any switch between circle and polygon changes RadCirculo.Checked, so this one handler
        ' redraws for both choices.
        ShowArea()
    End Sub

    Private Sub SpinRaio_EditValueChanged(sender As Object, e As EventArgs) Handles SpinRaio.EditValueChanged
        ' Only resizes the circle already on the map; a polygon is unaffected. CInt rounds half to
        ' even, so 150.5 gives 150.
        If RadCirculo.Checked Then MapCtrl.SetCircularPointRadius(CInt(SpinRaio.Value))
    End Sub

    Private Sub MapCtrl_MapLoaded() Handles MapCtrl.MapLoaded
        Try
            ' Drawing again once the map has started shows the register's area even when it was
            ' filled before the map finished loading.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Circle, MapControl.MapControl.ZoomControl.Button)
            ShowArea()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The point moved on the map becomes the reference's position.
    ''' </summary>
    Private Sub MapCtrl_PointMoved(ByVal latlon As MapControl.LatLng) Handles MapCtrl.PointMoved
        Try
            ' The position is written in SClass.CultureInfo so that Gravar and ShowArea read it
            ' back. The area is not redrawn here.
            TxtLatitude.Text = latlon.Lat.ToString(SClass.CultureInfo)
            TxtLongitude.Text = latlon.Lng.ToString(SClass.CultureInfo)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Draws the area of the register on the map, when its coordinates are numbers.
    ''' </summary>
    Private Sub ShowArea()
        Try
            Dim lat, lon As Double
            ' Empty text, as after Limpar, or text not in SClass.CultureInfo's number format draws
            ' nothing and leaves the map as it was. NumberStyles.Float accepts surrounding spaces,
            ' a sign and an exponent, but no thousands separators.
            If Not Double.TryParse(TxtLatitude.Text, Globalization.NumberStyles.Float, SClass.CultureInfo, lat) OrElse
               Not Double.TryParse(TxtLongitude.Text, Globalization.NumberStyles.Float, SClass.CultureInfo, lon) Then Exit Sub
            If RadPoligono.Checked Then
                MapCtrl.SetProfile(MapControl.MapControl.MapProfile.Polygon)
                MapCtrl.ShowPolygonalPoint(lat, lon, TxtPoligono.Text, MapControl.MapControl.AreaColor.Blue)
            Else
                MapCtrl.SetProfile(MapControl.MapControl.MapProfile.Circle)
                MapCtrl.ShowCircularPoint(lat, lon, CInt(SpinRaio.Value), MapControl.MapControl.AreaColor.Blue)
            End If
            ' Both shapes are centred on the reference point at zoom 15.
            MapCtrl.SetCenter(lat, lon, 15)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Limpar()
        Try
            TxtID.Text = ""
            TxtReferencia.Text = ""
            TxtRua.Text = ""
            TxtNumero.Text = ""
            TxtCEP.Text = ""
            TxtBairro.Text = ""
            TxtTelefone.Text = ""
            TxtEMail.Text = ""
            TxtObs.Text = ""
            CboTipo.SelectedIndex = -1
            CboConta.SelectedIndex = -1
            CboRisco.SelectedIndex = -1
            CboPais.SelectedIndex = -1
            CboEstado.Items.Clear()
            CboCidade.Items.Clear()
            ' Checking the circle can trigger ShowArea while the old coordinates are still in the
            ' boxes. ClearMap comes last so that such a drawing does not stay on the map.
            RadCirculo.Checked = True
            TxtLatitude.Text = ""
            TxtLongitude.Text = ""
            ' A new reference starts as a 100-metre circle.
            SpinRaio.EditValue = 100
            TxtPoligono.Text = ""
            MapCtrl.ClearMap()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Gravar()
        Try
            ' The checks run in order: name, type, account, coordinates. The first one that fails
            ' shows its message and stops the save.
            TxtReferencia.Text = TxtReferencia.Text.Trim
            Dim lat, lon As Double
            If TxtReferencia.TextLength = 0 Then
                MessageBox.Show(Me, "Preencha o nome do ponto de referência antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                TxtReferencia.Focus()
                Exit Sub
            ElseIf Not TypeOf CboTipo.SelectedItem Is ReferenciaTipoClass Then
                MessageBox.Show(Me, "Selecione o tipo do ponto de referência antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf Not TypeOf CboConta.SelectedItem Is BasicClass Then
                MessageBox.Show(Me, "Selecione a conta antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf Not Double.TryParse(TxtLatitude.Text, Globalization.NumberStyles.Float, SClass.CultureInfo, lat) OrElse
                   Not Double.TryParse(TxtLongitude.Text, Globalization.NumberStyles.Float, SClass.CultureInfo, lon) Then
                MessageBox.Show(Me, "Preencha a latitude e a longitude antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            Dim AreaType As String = If(RadPoligono.Checked, "P", "C")
            ' A polygon drawn on the map replaces the one typed.
            If AreaType = "P" Then
                Dim drawn As String = MapCtrl.GetPolygonalPointCoordinates()
                If Not String.IsNullOrEmpty(drawn) Then TxtPoligono.Text = drawn
            End If
            Dim TypeID As Integer = DirectCast(CboTipo.SelectedItem, ReferenciaTipoClass).RFT_ID
            Dim AccountID As Integer = DirectCast(CboConta.SelectedItem, BasicClass).ID
            ' The values are rewritten from the parsed numbers, so spaces typed around them are
            ' not sent.
            Dim sLat As String = lat.ToString(SClass.CultureInfo)
            Dim sLon As String = lon.ToString(SClass.CultureInfo)
            ' The radius is sent for polygons as well.
            Dim Radius As String = CStr(CInt(SpinRaio.Value))
            Dim ReferenceID As Integer
            ' A numeric ID means the loaded reference is updated; an empty TxtID creates a new one.
            If IsNumeric(TxtID.Text) Then
                ReferenceID = CInt(TxtID.Text)
                ' A False result stops here, with no list refresh and no success message.
                If Not DClass.SetReference(ReferenceID, TxtReferencia.Text, TxtRua.Text, TxtNumero.Text, TxtBairro.Text, TxtCEP.Text, TxtTelefone.Text, TxtEMail.Text, TxtObs.Text, AreaType,
                                           sLat, sLon, Radius, TxtPoligono.Text, ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem),
                                           TypeID, ItemID(CboRisco.SelectedItem), AccountID) Then Exit Sub
            Else
                Dim ret As DataClass.NewItemStruct = DClass.NewReference(TxtReferencia.Text, TxtRua.Text, TxtNumero.Text, TxtBairro.Text, TxtCEP.Text, TxtTelefone.Text, TxtEMail.Text, TxtObs.Text, AreaType,
                                                                         sLat, sLon, Radius, TxtPoligono.Text, ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem),
                                                                         TypeID, ItemID(CboRisco.SelectedItem), AccountID)
                ' A non-zero ErrID stops the save the same way; NewID is the key focused below.
                If ret.ErrID <> 0 Then Exit Sub
                ReferenceID = ret.NewID
            End If

            ' Reloads every reference, dropping any name or type filter, so the saved one can
            ' always be found and focused. Its stored data are then read back into the register.
            FillList(DClass.GetReferences, ReferenceID)
            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Gravar", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Excluir()
        Try
            ' Only a reference loaded from the list (numeric TxtID) can be deleted.
            If Not IsNumeric(TxtID.Text) Then
                MessageBox.Show(Me, "Este ponto de referência ainda não foi gravado; não há o que excluir.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If MessageBox.Show(Me, My.Resources.Resource.confirma_exclusao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            ' After a successful delete the list is reloaded and its first row focused, so the
            ' register then shows that reference rather than staying empty.
            If DClass.DelReference(CInt(TxtID.Text)) Then
                Limpar()
                FillList(DClass.GetReferences)
                MessageBox.Show(Me, "Ponto de referência excluído com sucesso.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Excluir", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' The ID of a combo item as the data layer takes it: "" for the empty first entry.
    ''' </summary>
    Private Function ItemID(ByVal item As Object) As String
        ' Serves every combo of the register: places, type, risk and account (BasicClass).
        ' Nothing, or any other item, gives "", which the data layer receives for an unselected
        ' place or risk.
        If TypeOf item Is PaisClass Then Return CStr(DirectCast(item, PaisClass).PAI_ID)
        If TypeOf item Is EstadoClass Then Return CStr(DirectCast(item, EstadoClass).UFB_ID)
        If TypeOf item Is MunicipioClass Then Return CStr(DirectCast(item, MunicipioClass).MUN_ID)
        If TypeOf item Is ReferenciaTipoClass Then Return CStr(DirectCast(item, ReferenciaTipoClass).RFT_ID)
        If TypeOf item Is RiscoClass Then Return CStr(DirectCast(item, RiscoClass).RIS_ID)
        If TypeOf item Is BasicClass Then Return CStr(DirectCast(item, BasicClass).ID)
        Return ""
    End Function

    Private Sub SelectID(ByVal cbo As ComboBox, ByVal ID As Integer)
        ' IDs are compared as text through ItemID, and the first match wins. No match leaves the
        ' current selection as it is.
        For i As Integer = 0 To cbo.Items.Count - 1
            If ItemID(cbo.Items(i)) = CStr(ID) Then
                cbo.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Selects the item of cbo whose text, or code, is Name (case ignored); returns whether one was.
    ''' </summary>
    Private Function SelectName(ByVal cbo As ComboBox, ByVal Name As String) As Boolean
        ' An empty name returns False without changing the selection.
        If Name.Trim.Length = 0 Then Return False
        For i As Integer = 0 To cbo.Items.Count - 1
            Dim it As Object = cbo.Items(i)
            Dim code As String = ""
            If TypeOf it Is PaisClass Then code = DirectCast(it, PaisClass).PAI_Sigla
            If TypeOf it Is EstadoClass Then code = DirectCast(it, EstadoClass).UFB_Sigla
            ' Only countries and states have codes, so a city matches by its text alone. Example:
            ' a state whose UFB_Sigla is "SP" is selected by "sp" just as by its full name.
            If String.Compare(it.ToString, Name.Trim, True) = 0 OrElse (code <> "" AndAlso String.Compare(code, Name.Trim, True) = 0) Then
                cbo.SelectedIndex = i
                Return True
            End If
        Next
        Return False
    End Function

#End Region

#Region "Address"

    ''' <summary>
    ''' Opens the address search with the address of the register.
    ''' </summary>
    Private Sub Localizar()
        Try
            ' The search window only hides when closed, so it is reused and the old one is
            ' replaced only after disposal.
            If fPDRFind Is Nothing OrElse fPDRFind.IsDisposed Then fPDRFind = New FrmPDRFind
            ' A selected state is sent as its code. Otherwise whatever is typed in the combo is
            ' sent, while an unselected country is sent as "".
            Dim estado As String = If(TypeOf CboEstado.SelectedItem Is EstadoClass, DirectCast(CboEstado.SelectedItem, EstadoClass).UFB_Sigla, CboEstado.Text)
            Dim pais As String = If(TypeOf CboPais.SelectedItem Is PaisClass, DirectCast(CboPais.SelectedItem, PaisClass).PAI_Sigla, "")
            ' The search fields are filled before the window is shown.
            fPDRFind.ShowMe(TxtRua.Text, TxtNumero.Text, TxtCEP.Text, CboCidade.Text, estado, pais)
            fPDRFind.Show()
            fPDRFind.BringToFront()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Localizar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The address chosen in the search fills the register: street, number, code, district, the
    ''' place combos that match its names and the coordinates, which come in the current culture.
    ''' </summary>
    Private Sub fPDRFind_GeoSelected(ByVal rua As String, ByVal numero As String, ByVal cep As String, ByVal bairro As String, ByVal cidade As String, ByVal estado As String, ByVal pais As String, ByVal lat As String, ByVal lon As String) Handles fPDRFind.GeoSelected
        Try
            TxtRua.Text = rua
            TxtNumero.Text = numero
            TxtCEP.Text = cep
            TxtBairro.Text = bairro
            ' Country, state and city are matched in this order, because each selection fills the
            ' next combo's items. A name with no match leaves that combo as it was.
            SelectName(CboPais, pais)
            SelectName(CboEstado, estado)
            SelectName(CboCidade, cidade)
            ' CDbl reads the incoming text in the current culture, and the result is rewritten in
            ' SClass.CultureInfo. Text that is not a number throws here, after street, number,
            ' code, district and places have already been filled.
            TxtLatitude.Text = CDbl(lat).ToString(SClass.CultureInfo)
            TxtLongitude.Text = CDbl(lon).ToString(SClass.CultureInfo)
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            ShowArea()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GeoSelected", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Reference types"

    Private Sub ShowTypes()
        Try
            ' The window only hides on Sair, so its ticks are kept between openings.
            If fPDRLoad Is Nothing OrElse fPDRLoad.IsDisposed Then fPDRLoad = New FrmPDRLoad
            fPDRLoad.Show()
            fPDRLoad.BringToFront()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ShowTypes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fPDRLoad_LoadPDRType(ByVal refTipo As Integer, ByVal refState As Boolean) Handles fPDRLoad.LoadPDRType
        Try
            ' A ticked type adds a marker for every reference of that type. An unticked one
            ' removes that type's markers.
            If refState Then
                For Each dr As DSHelios.ReferenceRow In DClass.GetReferencesByType(refTipo).Rows
                    ' A reference with no risk is drawn with risk 1.
                    MapCtrl.AddReferenceMarker(dr.ReferenceID, dr.Reference, dr.TypeID, dr.Type, dr.Icon, dr.AreaType, dr.Latitude, dr.Longitude, dr.Radius, dr.Polygon, If(dr.IsRiskIDNull, 1, dr.RiskID))
                Next
            Else
                MapCtrl.RemoveReferenceMarkers(refTipo)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LoadPDRType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
