Imports MapAPI

''' <summary>
''' Live event list: every event the live feed receives (DClass.NewEventReceived, raised on the
''' feed's worker thread) is added to the grid. The focused event's details are read again from
''' the service (GetEventByMsgID); its address is looked up from its position or typed, and saved
''' with SetAddress.
''' </summary>
Public Class FrmEventos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised with the received-event count and with the notice that an address was saved.
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' Same signature as OnEventReceived, so that handler can post itself to the UI thread.
    ''' </summary>
    Private Delegate Sub UpdateGridControlCallBack(ByVal dr As DSHelios.EventsRow)

    ''' <summary>
    ''' Live table bound to the grid in Load and changed only on the UI thread.
    ''' </summary>
    Private dte As DSHelios.EventsDataTable
    ''' <summary>
    ''' The event shown in the detail panel, as read from the service by ShowDetails. It is a
    ''' separate row from its copy in dte. Nothing means no event is selected, as SelectedEvent
    ''' checks.
    ''' </summary>
    Private dre As DSHelios.EventsRow

    Public Sub New()
        InitializeComponent()
        Me.Text = "Eventos"
    End Sub

#Region "Form"

    Private Sub FrmEventos_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            dte = New DSHelios.EventsDataTable
            GridEventos.DataSource = dte
            ' The table is created and bound before the handler is attached, so no received event
            ' can find dte Nothing.
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmEventos_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmEventos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Imprimir"
                    ' Previews the grid as it is currently displayed.
                    GridEventos.ShowPrintPreview()
            End Select
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Live list"

    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            ' True on the feed's worker thread. BeginInvoke queues the same call on the UI thread
            ' and returns at once, so dte is changed only there.
            If Me.GridEventos.InvokeRequired Then
                Dim d As New UpdateGridControlCallBack(AddressOf OnEventReceived)
                Me.BeginInvoke(d, New Object() {dr})
            Else
                UpdateGridControl(dr)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateGridControl(ByVal dr As DSHelios.EventsRow)
        Try
            ' Keyed by MsgID, so an event received again replaces its row.
            Dim row As DSHelios.EventsRow = dte.FindByMsgID(dr.MsgID)
            If row IsNot Nothing Then dte.RemoveEventsRow(row)
            dte.ImportRow(dr)
            dte.AcceptChanges()
            GridEventos.RefreshDataSource()
            ' The count covers the rows kept since the last Limpar, with each MsgID counted once.
            RaiseEvent ShowWindowPanel(String.Format("{0} eventos recebidos.", dte.Rows.Count))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnLimpar_Click(sender As Object, e As System.EventArgs) Handles BtnLimpar.Click
        dte.Clear()
        GridEventos.RefreshDataSource()
        ' The detail panel is cleared too, because dre may describe an event that is no longer
        ' listed.
        ShowDetails(0)
    End Sub

#End Region

#Region "Details"

    Private Sub ViewEventos_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewEventos.FocusedRowChanged
        Try
            ' A negative handle means no data row is focused, for example after Limpar empties the
            ' grid.
            If ViewEventos.FocusedRowHandle < 0 Then
                ShowDetails(0)
            Else
                ShowDetails(CInt(ViewEventos.GetRowCellValue(ViewEventos.FocusedRowHandle, colMsgID)))
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnDetalhes_Click(sender As Object, e As System.EventArgs) Handles BtnDetalhes.Click
        ' Reads the shown event from the service again, so any change made there since appears in
        ' the panel.
        If SelectedEvent() Then ShowDetails(dre.MsgID)
    End Sub

    ''' <summary>
    ''' Reads the event from the service; MsgID 0 clears the panel.
    ''' </summary>
    Public Sub ShowDetails(ByVal MsgID As Integer)
        Try
            ' Clearing dre and both boxes first means that a failed read, or a lookup that does
            ' not return exactly one row, leaves no event selected.
            dre = Nothing
            TxtDetalhes.Text = ""
            TxtEndereco.Text = ""
            If MsgID = 0 Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            Dim dt As DSHelios.EventsDataTable = DClass.GetEventByMsgID(MsgID)
            If dt Is Nothing OrElse dt.Rows.Count <> 1 Then Exit Sub
            dre = dt(0)
            Dim s As New System.Text.StringBuilder
            s.AppendLine("Mensagem: " & dre.MsgID)
            s.AppendLine("Unidade: " & dre.Repository & " (" & dre.UnitID & ")")
            s.AppendLine("Evento: " & dre.Event_)
            s.AppendLine("Severidade: " & dre.Severity)
            s.AppendLine("Data GPS: " & dre.GPSDate.ToString(My.Resources.Resource.DateTimeFormat))
            s.AppendLine("Recebido: " & dre.ReceivedDate.ToString(My.Resources.Resource.DateTimeFormat))
            ' Only events whose MsgSource is "UNIT" carry a position, speed, ignition, odometer
            ' and address. Ignition 1 shows as on; any other value shows as off.
            If dre.MsgSource = "UNIT" Then
                s.AppendLine("Latitude: " & dre.Latitude & "  Longitude: " & dre.Longitude)
                s.AppendLine("Velocidade: " & dre.Speed & " km/h  Direção: " & dre.Heading)
                s.AppendLine("Ignição: " & If(dre.Ignition = 1, "Ligada", "Desligada"))
                s.AppendLine("Odômetro: " & dre.Odometer)
                TxtEndereco.Text = dre.Address
            End If
            s.AppendLine("Parâmetros: " & dre.Parameters)
            s.AppendLine("Status: " & dre.MsgStatus)
            ' The reader line appears only once ReadDate has a value.
            If Not dre.IsReadDateNull Then s.AppendLine("Lido por " & dre.ReadUser & " em " & dre.ReadDate.ToString(My.Resources.Resource.DateTimeFormat))
            TxtDetalhes.Text = s.ToString
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ShowDetails", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Function SelectedEvent() As Boolean
        If dre Is Nothing Then
            MessageBox.Show(Me, "Selecione um evento na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function

#End Region

#Region "Address"

    ''' <summary>
    ''' The method is Async, so the form stays responsive during the reverse lookup. The Await
    ''' resumes on the UI thread, so TxtEndereco can be set directly afterwards.
    ''' </summary>
    Private Async Sub BtnObterEndereco_Click(sender As Object, e As System.EventArgs) Handles BtnObterEndereco.Click
        Try
            If Not SelectedEvent() Then Exit Sub
            If dre.MsgSource <> "UNIT" Then
                MessageBox.Show(Me, "O evento selecionado não possui posição.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim r As ReverseGeocoderResponse = Await Geocoder.ReverseGeocode(dre.Latitude, dre.Longitude)
            ' A reply counts only when its Status is "OK" and its full address is not empty; the
            ' found address is saved straight away.
            If r IsNot Nothing AndAlso r.Status = "OK" AndAlso r.Address.FullAddress <> "" Then
                TxtEndereco.Text = r.Address.FullAddress
                SaveAddress()
            Else
                ' The message includes the reply's Status when there is one, or nothing when the
                ' reply is Nothing.
                MessageBox.Show(Me, "Falha na obtenção de endereço: " & If(r Is Nothing, "", r.Status), My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnObterEndereco_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGravarEndereco_Click(sender As Object, e As System.EventArgs) Handles BtnGravarEndereco.Click
        If Not SelectedEvent() Then Exit Sub
        ' Only typed addresses need this check; the lookup path already requires a non-empty
        ' address.
        If TxtEndereco.Text.Trim = "" Then
            MessageBox.Show(Me, "Informe o endereço antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        SaveAddress()
    End Sub

    ''' <summary>
    ''' After the service accepts the address, both dre and its copy in the live list are updated,
    ''' because they are separate rows. AcceptChanges keeps the list row from staying marked as
    ''' modified.
    ''' </summary>
    Private Sub SaveAddress()
        Try
            Dim address As String = TxtEndereco.Text.Trim
            If DClass.SetAddress(dre.MsgID, address) Then
                dre.Address = address
                Dim row As DSHelios.EventsRow = dte.FindByMsgID(dre.MsgID)
                If row IsNot Nothing Then
                    row.Address = address
                    row.AcceptChanges()
                    GridEventos.RefreshDataSource()
                End If
                RaiseEvent ShowWindowPanel("Endereço gravado.")
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SaveAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
