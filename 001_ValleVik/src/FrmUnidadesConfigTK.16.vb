' Keeps a list of cameras for one unit, in a ListView whose columns are channel, name and address,
' in step with stored records through DClass. Add, edit and remove each call DClass first and
' change the list only when that call returns True. Selecting a row copies its columns into the
' edit fields. It also queues incoming event rows and drains the queue on a BackgroundWorker,
' which restarts on completion if rows are still waiting.
Imports System.ComponentModel
Imports System.Guid
Imports System.Xml.XPath
Imports System.Xml.Serialization

Imports DevExpress
Imports DevExpress.XtraGrid

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rejects the new camera if any existing row has the same channel, name or address, checking
    ''' each row in turn and stopping with a message at the first match. Only then is it stored with
    ''' NewUnitCamera. For example, if the list holds channel 3 named Entrada, adding channel 4
    ''' named Entrada stops at the name check and nothing is stored.
    ''' </summary>
    Private Sub AdicionarCamera(ByVal Canal As Integer, ByVal Nome As String, ByVal Endereco As String)
        Dim blnRetorno As Boolean = True
        Try
            With LVCameras 'recebe a listview
                If .Items.Count > 0 Then
                    For i As Integer = 0 To .Items.Count - 1
                        If (.Items(i).SubItems(0).Text = Canal) Then
                            MessageBox.Show("O canal selecionado já existe na lista!", My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If

                        If (.Items(i).SubItems(1).Text = Nome) Then
                            MessageBox.Show("O nome digitado já existe na lista!", My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If

                        If (.Items(i).SubItems(2).Text = Endereco) Then
                            MessageBox.Show("O endereço digitado já existe na lista!", My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                    Next
                End If

                'se n existir adiciona no banco de dados.
                Dim Retorno As Boolean = DClass.NewUnitCamera(Me.UnitID, Canal, Nome, Endereco)
                ' blnRetorno is always True, so this is a plain success check; on False the list
                ' and the input fields stay as they were.
                If Retorno = blnRetorno Then
                    Dim Lista As New ListViewItem() 'cria uma nova row
                    Lista.Text = Canal
                    Lista.SubItems.Add(Nome)
                    Lista.SubItems.Add(Endereco)

                    ' The new row holds the channel as its text and the name and address as
                    ' sub-items, matching the column order the other methods read.
                    .Items.Add(Lista) 'adiciona a row

                    'limpar campos
                    Me.CboVidCanal.SelectedIndex = 0
                    ' The inputs are reset only after a successful add, so a failed store leaves
                    ' the typed values for another try.
                    Me.TxtVidNome.Clear()
                    Me.TxtVidEndereco.Clear()
                End If
            End With ' LVCameras
        Catch ex As Exception
            ' Errors are shown only when ModMain.bShowError is True; otherwise they are swallowed
            ' and the list is left unchanged.
            If ModMain.bShowError = True Then MessageBox.Show(ex.Message, "AdicionarCamera", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Channel is the key here. The row with a matching channel gets the new name and address,
    ''' stored first with SetUnitCamera. Unlike AdicionarCamera, name and address are not checked
    ''' for duplicates. If no row has the channel, nothing is stored.
    ''' </summary>
    Private Sub EditarCamera(ByVal Canal As Integer, ByVal Nome As String, ByVal Endereco As String)
        Dim blnRetorno As Boolean = True
        Try
            With LVCameras 'recebe a listview
                If .Items.Count > 0 Then
                    For i As Integer = 0 To .Items.Count - 1
                        If (.Items(i).SubItems(0).Text = Canal) Then 'se já existir esse canal na list, então altera o registro.
                            Dim Retorno As Boolean = DClass.SetUnitCamera(Me.UnitID, Canal, Nome, Endereco)
                            If Retorno = blnRetorno Then
                                .Items(i).SubItems(1).Text = Nome
                                .Items(i).SubItems(2).Text = Endereco

                                'limpar campos
                                Me.CboVidCanal.SelectedIndex = 0
                                Me.TxtVidNome.Clear()
                                Me.TxtVidEndereco.Clear()
                            End If
                            ' Leaves after the first matching channel whether or not the store
                            ' succeeded, so at most one row is changed.
                            Exit Sub
                        End If
                    Next
                End If
            End With
        Catch ex As Exception
            If ModMain.bShowError = True Then MessageBox.Show(ex.Message, "EditarCamera", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes from storage before touching the list, so a failed delete keeps the row. A
    ''' successful delete of a channel that is not listed leaves the list unchanged.
    ''' </summary>
    Private Sub RemoverCamera(ByVal Canal As Integer)
        Dim blnRetorno As Boolean = True
        Try
            'se já existir então deleta no banco de dados.
            Dim Retorno As Boolean = DClass.DelUnitCamera(Me.UnitID, Canal)
            If Retorno = blnRetorno Then
                With LVCameras 'recebe a listview
                    If .Items.Count > 0 Then
                        For i As Integer = 0 To .Items.Count - 1
                            If (.Items(i).SubItems(0).Text = Canal) Then 'se já existir esse canal na list, então remove o registro.
                                ' Exiting right after RemoveAt keeps the loop from indexing past
                                ' the now shorter collection.
                                LVCameras.Items.RemoveAt(i)

                                'limpar campos
                                Me.CboVidCanal.SelectedIndex = 0
                                Me.TxtVidNome.Clear()
                                Me.TxtVidEndereco.Clear()
                                Exit Sub
                            End If
                        Next
                    End If
                End With
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then MessageBox.Show(ex.Message, "RemoverCamera", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the edit fields from the selected row so the user can edit or remove that camera.
    ''' Changing the selection can raise this event while nothing is selected, which the first check
    ''' ignores.
    ''' </summary>
    Private Sub LVCameras_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVCameras.SelectedIndexChanged
        Try
            If LVCameras.SelectedItems.Count = 0 Then Exit Sub
            Me.CboVidCanal.Text = LVCameras.Items(LVCameras.SelectedItems(0).Index).SubItems(0).Text
            Me.TxtVidNome.Text = LVCameras.Items(LVCameras.SelectedItems(0).Index).SubItems(1).Text
            Me.TxtVidEndereco.Text = LVCameras.Items(LVCameras.SelectedItems(0).Index).SubItems(2).Text
        Catch ex As Exception
            If ModMain.bShowError = True Then MessageBox.Show(ex.Message, "LVCameras_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "BACKGROUNDWORKER"
    'Evento recebido
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        ' Nothing rows are skipped. RunWorkerAsync is called only when the worker is not busy,
        ' since starting a busy BackgroundWorker throws InvalidOperationException.
        Try
            ' A running worker keeps looping while Tasks has items, so it also picks up this new
            ' row; one that comes after its loop ended is taken by the restart in RunWorkerCompleted.
            If dr IsNot Nothing Then
                'insere no fim da fila
                Tasks.Enqueue(dr)

                'Se o backgroundworker não está ocupado
                If Not BWorker.IsBusy Then
                    'Informa que irá reportar progresso
                    BWorker.WorkerReportsProgress = True
                    'Executa backgroundworker
                    BWorker.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BWorker_DoWork(ByVal sender As Object, _
        ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        ' The lock on obj makes whole drain runs one at a time. Each pass dequeues one row and
        ' hands it to UpdateInterface until the queue is empty.
        SyncLock obj
            'Executa enquanto existir  tasks
            Do While Tasks.Count > 0 And Not e.Cancel
                Try
                    ' Reports the count still queued before taking a row: with 3 rows waiting it
                    ' reports 3. The ProgressChanged handler is empty, so this has no visible
                    ' effect.
                    Me.BWorker.ReportProgress(Tasks.Count) 'informa progresso

                    ' The row goes into the shared field dr before it is passed on.
                    SyncLock Tasks.SyncRoot 'garante que apenas 1 thread tenha acesso ao Tasks por vez
                        dr = Tasks.Dequeue() 'retorna a próxima task, removendo-a da fila
                    End SyncLock

                    UpdateInterface(dr)
                Catch ex As Exception
                    ' A failing row is reported at most, and the loop goes on with the next one.
                    If ModMain.bShowError = True Then MessageBox.Show(ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Loop
        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(ByVal sender As Object, _
        ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub

    ''' <summary>
    ''' Raises ShowWindowPanel with the error message, a cancel notice or "OK". It then starts a new
    ''' run for rows that arrived after the loop ended.
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, _
        ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If

        'Reinicia se chegaram eventos enquanto o worker terminava
        If Not MeClosing AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then
            ' No new run starts while MeClosing is set, so the worker stops with the form.
            BWorker.WorkerReportsProgress = True
            BWorker.RunWorkerAsync()
        End If
    End Sub
#End Region
End Class
