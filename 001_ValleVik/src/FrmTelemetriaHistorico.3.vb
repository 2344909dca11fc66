' Part of a historical-telemetry form: it charts the grid's per-event totals, shows a progress
' panel that can be driven from any thread, and fills an address label from reverse geocoding.
' DrawChart reads the footer summary of fifteen grid columns, copies each into a GraphDataTable
' row of label and count, and binds that table to the chart. ShowProgressWindow creates one status
' window the first time and reuses it afterwards, and HideProgressWindow only hides it. GetAddress
' numbers each lookup so that only the most recent one may update the label or report an error.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports HeliosProxy
Imports DevExpress.Utils

Partial Public Class FrmTelemetriaHistorico
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

#Region "Gráfico"

    ''' <summary>
    ''' Convert.ToInt32 turns a summary value of Nothing into 0, so a column without a computed
    ''' total is charted as zero instead of failing.
    ''' </summary>
    Private Sub DrawChart()
        Try
            ' The labels are distinct literals, so Add never hits a duplicate key. Enumerating a
            ' Hashtable does not follow insertion order, so the table rows come out in the
            ' hashtable's own order.
            Dim array As New Hashtable()
            array.Add("Arrancada Forçada", Convert.ToInt32(colField1.SummaryItem.SummaryValue))
            array.Add("Arrancada Brusca", Convert.ToInt32(colField2.SummaryItem.SummaryValue))
            array.Add("Banguela", Convert.ToInt32(colField3.SummaryItem.SummaryValue))
            array.Add("Curva", Convert.ToInt32(colField4.SummaryItem.SummaryValue))
            array.Add("Freada Brusca", Convert.ToInt32(colField8.SummaryItem.SummaryValue))
            array.Add("Porta Aberta", Convert.ToInt32(colField10.SummaryItem.SummaryValue))
            array.Add("Pressão", Convert.ToInt32(colField11.SummaryItem.SummaryValue))
            array.Add("RPM Plano", Convert.ToInt32(colField12.SummaryItem.SummaryValue))
            array.Add("RPM Freio Motor", Convert.ToInt32(colField15.SummaryItem.SummaryValue))
            array.Add("RPM Descida", Convert.ToInt32(colField18.SummaryItem.SummaryValue))
            array.Add("RPM Subida", Convert.ToInt32(colField21.SummaryItem.SummaryValue))
            array.Add("Temperatura", Convert.ToInt32(colField24.SummaryItem.SummaryValue))
            array.Add("Tomada de Força", Convert.ToInt32(colField25.SummaryItem.SummaryValue))
            array.Add("Velocidade Seco", Convert.ToInt32(colField27.SummaryItem.SummaryValue))
            array.Add("Velocidade Chuva", Convert.ToInt32(colField30.SummaryItem.SummaryValue))

            Dim GridTable As New DSHelios.GraphDataTable
            Dim GridRow As DSHelios.GraphRow

            Dim e As IDictionaryEnumerator = array.GetEnumerator()
            While e.MoveNext()
                Dim de = CType(e.Current, DictionaryEntry)
                GridRow = GridTable.NewGraphRow
                GridRow.Key = Convert.ToString(de.Key)
                GridRow.Value = Convert.ToInt32(de.Value)
                GridTable.AddGraphRow(GridRow)
            End While
            ' AcceptChanges marks the new rows as unchanged before the table is bound to the
            ' chart.
            GridTable.AcceptChanges()

            Chart.DataSource = GridTable

        Catch ex As Exception
            ' Any failure, such as a summary value that cannot be converted to Int32, leaves the
            ' chart on its previous data source and shows no message.
            Exit Sub
        End Try
    End Sub

#End Region

#Region "Janela de progresso"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Invoke is synchronous, so a worker thread that calls this waits until the UI thread
            ' has shown the window.
            If Me.InvokeRequired Then 'Is this being called from a different thread?
                'Yes. so create a delegate
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                'Invoke that delegate on the main thread
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then 'This protects against multiple shows
                    fStatusWnd = New FrmStatusWnd
                    ' With TopLevel False and Parent set to this form, the status window is a
                    ' child control drawn inside the form rather than a separate window.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' The handler is attached only when the window is created, so repeated shows
                    ' subscribe to Cancelled just once.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                ' This runs on every call, so calling again with new text updates a window that is
                ' already visible.
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception
            ' Errors are shown in a message box and not rethrown, so callers on any thread never
            ' see them.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then 'Is this being called from a different thread?
                'Yes. so create a delegate
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                'Invoke that delegate on the main thread
                Me.Invoke(d)
            Else
                ' Hiding before the first show does nothing because fStatusWnd is still Nothing.
                If Not (fStatusWnd Is Nothing) Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()
    End Sub

#End Region

#Region "Endereços"

    ' Number of the latest address lookup; an older lookup that finishes later is ignored.
    Private AddressRequestId As Integer = 0

    ''' <summary>Obtém o endereço correspondente às coordenadas e o exibe</summary>
    ''' <param name="lat">The lat.</param>
    ''' <param name="lon">The lon.</param>
    Private Async Sub GetAddress(lat As Single, lon As Single)
        ' Example: lookups for two points get ids 1 and 2. If the first answer arrives after the
        ' second, its RequestId of 1 differs from AddressRequestId 2, so it is dropped.
        AddressRequestId += 1
        Dim RequestId As Integer = AddressRequestId
        'Busca de endereço
        Try
            'Vars diversas
            Dim ReverseGeocodeResponse As MapAPI.ReverseGeocoderResponse
            Dim Address As String = ""

            ReverseGeocodeResponse = Await MapAPI.Geocoder.ReverseGeocode(lat, lon)
            ' A superseded lookup exits quietly, with no message and no label change.
            If RequestId <> AddressRequestId Then Exit Sub

            ' Any status other than "OK" is reported, and the label stays empty.
            If ReverseGeocodeResponse.Status = "OK" Then
                Address = ReverseGeocodeResponse.Address.FullAddress
            Else
                MessageBox.Show("Falha na obtenção de endereço: " & ReverseGeocodeResponse.Status)
            End If

            ' The label is written only for a non-empty address. Otherwise it keeps whatever it
            ' showed before.
            If Address <> "" Then
                LblAddress.Text = Address
            End If

        Catch ex As Exception
            ' Exceptions from a superseded lookup are swallowed, so only the newest request can
            ' show an error.
            If RequestId = AddressRequestId Then
                MessageBox.Show("Falha na obtenção de endereço: " & ex.Message)
            End If
        End Try
    End Sub

#End Region

End Class
