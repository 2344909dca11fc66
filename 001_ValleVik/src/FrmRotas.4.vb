Partial Public Class FrmRotas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Limpeza"

    ''' <summary>
    ''' Clears the route header and its stop list. RouteMode is left as the caller set it.
    ''' KeepPoints keeps the stops.
    ''' </summary>
    Private Sub LimpaCadastro(ByVal KeepPoints As Boolean)
        ' Each field goes back to its empty value. The "0" distance and "00:00" duration are what
        ' Totaliza shows for a route with no stops. Coordenadas is emptied in both modes.
        Try
            LblRotaID.Text = "0"
            TxtRota.Text = ""
            TxtDescricao.Text = ""
            LblData.Text = ""
            LblDistancia.Text = "0"
            LblDuracao.Text = "00:00"
            Coordenadas = ""
            ' Each combo moves to its first entry only when it has items, because setting
            ' SelectedIndex to 0 on an empty combo would throw.
            If CboRisco.Items.Count > 0 Then CboRisco.SelectedIndex = 0
            If CboTipo.Items.Count > 0 Then CboTipo.SelectedIndex = 0
            If Not KeepPoints Then
                ' The table is emptied in place rather than replaced, so rdt stays the same object
                ' that NewPDR, Remover and Totaliza work on. Re-binding and refreshing makes the
                ' grid drop the rows it was showing.
                rdt.Clear()
                GridControlPontos.DataSource = rdt
                GridControlPontos.RefreshDataSource()
            End If
            ' This reloads the time and distance editors from whatever row is focused now. After
            ' the stops are cleared no data row is left, so RowChanged sets the editors to 00:00
            ' and 0. With KeepPoints, the focused stop's values come back.
            RowChanged(GridViewPontos.FocusedRowHandle)
        Catch ex As Exception
            ' When bShowError is off, the exception is swallowed and the steps after the failing
            ' one are skipped without notice.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LimpaCadastro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the map tab (route name, totals, what the map shows) and hides it until a route is
    ''' drawn.
    ''' </summary>
    Private Sub LimpaDetalhe()
        Try
            LblRota.Text = ""
            LblDistance.Text = ""
            LblDuration.Text = ""
            LblSegments.Text = ""
            XtraTabPage3.PageVisible = False
            ' The map is cleared only once MapCtrl reports that it is loaded, so this reset can
            ' run before the map is ready. XtraTabPage3 stays hidden until Route shows it again.
            If MapCtrl.Loaded() Then MapCtrl.ClearMap()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LimpaDetalhe", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Pontos"

    ''' <summary>
    ''' Opens the reference-point picker; every point it sends is added as the last stop.
    ''' </summary>
    Private Sub Adicionar()
        Try
            ' One picker is kept in fPDRList and reused. A new one, with its two handlers, is made
            ' only when there is none or the old one was disposed, so each picked point reaches
            ' NewPDR once.
            If fPDRList Is Nothing OrElse fPDRList.IsDisposed Then
                fPDRList = New FrmPDRList
                AddHandler fPDRList.NewPDR, AddressOf NewPDR
                AddHandler fPDRList.ClosePDR, AddressOf ClosePDR
            End If
            ' Show is non-modal, so the user can send several points while this form stays usable.
            fPDRList.Show()
            fPDRList.BringToFront()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Adicionar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This runs when the picker raises ClosePDR. It detaches both handlers and drops the
    ''' reference, so the next Adicionar builds a fresh picker.
    ''' </summary>
    Private Sub ClosePDR()
        Try
            RemoveHandler fPDRList.NewPDR, AddressOf NewPDR
            RemoveHandler fPDRList.ClosePDR, AddressOf ClosePDR
            fPDRList = Nothing
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClosePDR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NewPDR(ByVal npdr As Integer, ByVal pdr As String)
        Dim rcd As DSHelios.ReferenceDataTable
        Dim dr0 As DSHelios.ReferenceRow
        Dim seq As Integer = 0
        Dim arrival As String = "00:00"
        Try
            ' npdr is used as the key for DClass.GetReference. Unless exactly one row comes back,
            ' the point is ignored without a message.
            rcd = DClass.GetReference(npdr)
            If rcd Is Nothing OrElse rcd.Rows.Count <> 1 Then Exit Try
            dr0 = CType(rcd.Rows(0), DSHelios.ReferenceRow)

            ' The new stop follows the last one: next sequence, arriving when the last one leaves.
            For Each r As DSHelios.RoteiroRow In rdt.Rows
                ' The highest Sequence wins, whatever the row order. For example, with stops 1, 2
                ' and 3 where stop 3 departs at "09:40", the new stop gets sequence 4 and arrives
                ' at 09:40. With no stops it gets sequence 1 and arrives at 00:00.
                If r.Sequence > seq Then
                    seq = r.Sequence
                    arrival = r.DepartureTime
                End If
            Next

            ' The new row is kept in the form field rdr as well as being added to rdt.
            rdr = rdt.NewRoteiroRow
            rdr.Sequence = seq + 1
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
            ' City fields are copied only when CityID is not null. State fields are copied only
            ' when StateCode is not null. Otherwise those columns stay null on the new stop.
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
            ' Arrival equals departure, with zero stop time, driving time and distance, so a new
            ' stop changes nothing in Totaliza until it is edited.
            rdr.ArrivalTime = arrival
            rdr.StoppedTime = "00:00"
            rdr.DepartureTime = arrival
            rdr.DrivingTime = "00:00"
            rdr.Distance = 0
            rdt.Rows.Add(rdr)

            GridControlPontos.RefreshDataSource()
            ' The new row was added last, so focusing the last data row puts the new stop in
            ' focus.
            GridViewPontos.FocusedRowHandle = GridViewPontos.DataRowCount - 1
            Totaliza()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "NewPDR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Remover()
        Dim row As DSHelios.RoteiroRow
        Dim i As Integer
        Try
            ' A negative handle means no data row is focused, for example when the grid is empty.
            ' Nothing is removed then.
            If GridViewPontos.FocusedRowHandle < 0 Then Exit Try
            row = CType(GridViewPontos.GetDataRow(GridViewPontos.FocusedRowHandle), DSHelios.RoteiroRow)
            If row Is Nothing Then Exit Try
            rdt.Rows.Remove(row)
            GridControlPontos.RefreshDataSource()
            ' The remaining stops are numbered again from 1, in their order.
            For i = 0 To GridViewPontos.DataRowCount - 1
                CType(GridViewPontos.GetDataRow(i), DSHelios.RoteiroRow).Sequence = i + 1
            Next
            GridControlPontos.RefreshDataSource()
            ' After the removal, focus sits on some other row, or none. The editors are reloaded
            ' from it, and the totals are recomputed without the removed stop.
            RowChanged(GridViewPontos.FocusedRowHandle)
            Totaliza()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Remover", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Acima()
        ' Moves the focused stop one place earlier.
        MoveStop(-1)
    End Sub

    Private Sub Abaixo()
        ' Moves the focused stop one place later.
        MoveStop(1)
    End Sub

    ''' <summary>
    ''' Swaps the focused stop with its neighbour; each place keeps its sequence number.
    ''' </summary>
    Private Sub MoveStop(ByVal delta As Integer)
        Dim h As Integer
        Dim r1, r2 As DSHelios.RoteiroRow
        Dim a1, a2 As Object()
        Dim s1, s2 As Integer
        Try
            h = GridViewPontos.FocusedRowHandle
            ' The first row can't move up and the last can't move down. With no focus, nothing
            ' happens.
            If h < 0 OrElse h + delta < 0 OrElse h + delta > GridViewPontos.DataRowCount - 1 Then Exit Try
            r1 = CType(GridViewPontos.GetDataRow(h), DSHelios.RoteiroRow)
            r2 = CType(GridViewPontos.GetDataRow(h + delta), DSHelios.RoteiroRow)
            ' Each Sequence is saved before the copy because ItemArray overwrites every column,
            ' Sequence included. For example, with B at sequence 3 and A at 2 and delta -1, r1
            ' takes A's data but keeps 3, and r2 takes B's data with 2. B is now stop 2.
            a1 = r1.ItemArray : s1 = r1.Sequence
            a2 = r2.ItemArray : s2 = r2.Sequence
            r1.ItemArray = a2 : r1.Sequence = s1
            r2.ItemArray = a1 : r2.Sequence = s2
            ' Times and distances move with their stop and are not recomputed. The sums are
            ' unchanged, so Totaliza isn't called. Focus follows the moved stop.
            GridControlPontos.RefreshDataSource()
            GridViewPontos.FocusedRowHandle = h + delta
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "MoveStop", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the times and distance of the focused stop in the editors.
    ''' </summary>
    Private Sub RowChanged(ByVal i As Integer)
        Dim row As DSHelios.RoteiroRow = Nothing
        ' A negative handle, or no row at that handle, sets every editor to zero.
        If i >= 0 Then row = CType(GridViewPontos.GetDataRow(i), DSHelios.RoteiroRow)
        If row Is Nothing Then
            TedChegada.EditValue = HourMinToDate("00:00")
            TedEspera.EditValue = HourMinToDate("00:00")
            TedPartida.EditValue = HourMinToDate("00:00")
            TedDeslocamento.EditValue = HourMinToDate("00:00")
            NudDeslocamento.Value = 0
            Exit Sub
        End If
        ' Null time columns are shown as 00:00.
        TedChegada.EditValue = HourMinToDate(If(row.IsArrivalTimeNull, "00:00", row.ArrivalTime))
        TedEspera.EditValue = HourMinToDate(If(row.IsStoppedTimeNull, "00:00", row.StoppedTime))
        TedPartida.EditValue = HourMinToDate(If(row.IsDepartureTimeNull, "00:00", row.DepartureTime))
        TedDeslocamento.EditValue = HourMinToDate(If(row.IsDrivingTimeNull, "00:00", row.DrivingTime))
        ' The distance is clamped to the editor's Minimum and Maximum so that setting Value can't
        ' fall outside its range. For example, if Maximum were 1000, a stored 1500 would show as
        ' 1000.
        NudDeslocamento.Value = Math.Min(NudDeslocamento.Maximum, Math.Max(NudDeslocamento.Minimum, If(row.IsDistanceNull, 0, row.Distance)))
    End Sub

    ''' <summary>
    ''' Writes the editors back to the stop at handle i.
    ''' </summary>
    Private Sub EditRow(ByVal i As Integer)
        ' This is the reverse of RowChanged. Only the hour and minute of each editor's date are
        ' stored, as "HH:mm" text. Each field is saved as entered, so a departure is not derived
        ' from arrival plus stop time.
        Dim row As DSHelios.RoteiroRow
        Try
            If i < 0 Then Exit Try
            row = CType(GridViewPontos.GetDataRow(i), DSHelios.RoteiroRow)
            If row Is Nothing Then Exit Try
            row.ArrivalTime = Convert.ToDateTime(TedChegada.EditValue).ToString("HH:mm")
            row.StoppedTime = Convert.ToDateTime(TedEspera.EditValue).ToString("HH:mm")
            row.DepartureTime = Convert.ToDateTime(TedPartida.EditValue).ToString("HH:mm")
            row.DrivingTime = Convert.ToDateTime(TedDeslocamento.EditValue).ToString("HH:mm")
            ' CInt rounds the decimal to the nearest integer, with halves going to the even
            ' number: 2.5 becomes 2.
            row.Distance = CInt(NudDeslocamento.Value)
            GridControlPontos.RefreshDataSource()
            Totaliza()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "EditRow", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Route length is the sum of the stops' distances; its time, the sum of driving and stopped
    ''' times.
    ''' </summary>
    Private Sub Totaliza()
        Dim dist As Integer = 0
        Dim mins As Integer = 0
        ' Null columns are skipped. Arrival and departure are not counted. For example, one stop
        ' with 00:30 driving and 00:15 stopped plus another with 01:10 driving and 00:05 stopped
        ' gives 120 minutes, which goes to ConvertMinToHourMin.
        For Each r As DSHelios.RoteiroRow In rdt.Rows
            If Not r.IsDistanceNull Then dist += r.Distance
            If Not r.IsDrivingTimeNull Then mins += ConvertHourMinToMin(r.DrivingTime)
            If Not r.IsStoppedTimeNull Then mins += ConvertHourMinToMin(r.StoppedTime)
        Next
        LblDistancia.Text = CStr(dist)
        LblDuracao.Text = ConvertMinToHourMin(mins)
    End Sub

    Private Function HourMinToDate(ByVal hm As String) As Date
        ' Builds today's midnight plus the minutes of hm, so the time editors get a full Date.
        ' EditRow reads back only its "HH:mm".
        Return Date.Today.AddMinutes(ConvertHourMinToMin(hm))
    End Function

#End Region

#Region "Mapa"

    ''' <summary>
    ''' Draws the route through the stops, in sequence order, on the map tab.
    ''' </summary>
    Private Sub Route()
        Dim points As New List(Of MapControl.LatLng)
        Try
            ' Points follow grid order. Stops missing a latitude or longitude are left out, so
            ' there can be fewer points than stops. Coordinates are narrowed to Single.
            For i As Integer = 0 To GridViewPontos.DataRowCount - 1
                Dim r As DSHelios.RoteiroRow = CType(GridViewPontos.GetDataRow(i), DSHelios.RoteiroRow)
                If Not (r.IsLatitudeNull OrElse r.IsLongitudeNull) Then points.Add(New MapControl.LatLng(CSng(r.Latitude), CSng(r.Longitude)))
            Next
            ' With fewer than two usable points, nothing is drawn and the map tab keeps its
            ' current state.
            If points.Count < 2 Then
                MessageBox.Show(Me, "A rota precisa de ao menos dois pontos.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Try
            End If
            ' LimpaDetalhe hides the tab and clears its labels, and the lines below fill them
            ' again. The segment count is the points minus one: 4 points give 3.
            LimpaDetalhe()
            LblRota.Text = TxtRota.Text
            LblSegments.Text = CStr(points.Count - 1)
            XtraTabPage3.PageVisible = True
            ' Tab index 2 is the same page that DetalheDocument prints.
            XtraTabControl1.SelectedTabPageIndex = 2
            ' The three checkboxes go to MapCtrl as flags. The distance and duration labels are
            ' filled later, in RouteCompleted.
            MapCtrl.Route(points, ChkOtimizar.Checked, ChkEstradas.Checked, ChkPedagios.Checked)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Route", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RouteCompleted(ByVal Summary As MapControl.RouteSummary)
        Try
            ' Distance is divided by 1000 and shown with one decimal, so 12345 shows as "12.3 km",
            ' using the current culture's separator. Duration goes through integer division by 60,
            ' so 3725 becomes 62 whole minutes.
            LblDistance.Text = Format(Summary.Distance / 1000, "0.0") & " km"
            LblDuration.Text = ConvertMinToHourMin(Summary.Duration \ 60)
            ' The view is fitted to the route only after the summary has arrived.
            MapCtrl.FitRouteLimits()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RouteCompleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Impressão"

    ''' <summary>
    ''' The map tab is printed as a picture of the page.
    ''' </summary>
    Private Function DetalheDocument() As Printing.PrintDocument
        Dim page As Control = XtraTabControl1.TabPages(2)
        ' The page is captured when the document is built, so the output shows what was on screen
        ' at that moment. Math.Max keeps both sizes at least 1, because a Bitmap can't be made
        ' with a zero size, as on a page that was never laid out.
        Dim bmp As New Bitmap(Math.Max(1, page.Width), Math.Max(1, page.Height))
        page.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Dim doc As New Printing.PrintDocument
        doc.DocumentName = LblRota.Text
        AddHandler doc.PrintPage, Sub(s As Object, e As Printing.PrintPageEventArgs)
                                      Dim r As Rectangle = e.MarginBounds
                                      ' The picture is scaled by one factor so it fits the margins
                                      ' without distortion. For example, with 700×1000 margins and
                                      ' a 1400×900 bitmap, f is 0.5 and the picture is drawn at
                                      ' 700×450. HasMorePages is never set, so the output is a
                                      ' single page.
                                      Dim f As Double = Math.Min(r.Width / bmp.Width, r.Height / bmp.Height)
                                      e.Graphics.DrawImage(bmp, r.X, r.Y, CInt(bmp.Width * f), CInt(bmp.Height * f))
                                  End Sub
        Return doc
    End Function

    Private Sub Preview()
        Try
            ' The dialog is disposed by Using. Here errors are always shown, as a plain message,
            ' whatever bShowError is.
            Using dlg As New PrintPreviewDialog
                dlg.Document = DetalheDocument()
                dlg.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub Print()
        Try
            ' Prints straight to the default printer, with no printer dialog.
            DetalheDocument().Print()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#End Region

#Region "Window Process"

    ''' <summary>
    ''' This delegate lets ShowProgressWindow call itself again on the UI thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' It can be called from any thread. Off the UI thread it re-enters itself through
            ' Invoke, which waits until the UI thread has run it.
            If InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Invoke(d, New Object() {Caption, Description})
            Else
                ' The overlay is made once and reused. It is embedded as a borderless child
                ' control of this form, not a separate window.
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
                ' Bringing it to the front again keeps the overlay above controls added or raised
                ' since it was made.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' This message is shown whatever bShowError is.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub HideProgressWindow()
        Try
            ' It is marshalled to the UI thread like ShowProgressWindow. The overlay is only
            ' hidden, not disposed, so the next show reuses it. If it was never created, nothing
            ' happens.
            If InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Invoke(d)
            Else
                If fStatusWnd IsNot Nothing Then fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

End Class
