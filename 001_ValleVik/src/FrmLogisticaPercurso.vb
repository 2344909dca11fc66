''' <summary>
''' Course analysis of a schedule: the schedules of a chosen day are listed, and the one analysed
''' shows its legs (departure, arrival, odometers, driving and stopped times, distance) and the
''' totals; RptLogisticaPercurso prints it.
''' </summary>
Public Class FrmLogisticaPercurso
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' The last analysis shown, as GetCourseAnalysisReport returns it: Tables(0) the legs and
    ''' Tables(1) the header with the totals. Nothing until one is shown.
    ''' </summary>
    Private dsCourse As DataSet

    Public Sub New()
        InitializeComponent()
        Me.Text = "Análise de Percurso"
    End Sub

    Private Sub FrmLogisticaPercurso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DateEdit1.EditValue = Today
            LimpaCabecalho()
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Imprimir"
                    ShowReport()
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            If DateEdit1.EditValue Is Nothing Then
                MessageBox.Show(Me, "Preencha a data antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' Schedules are asked for by their day, as yyyyMMdd.
            Dim dt As DSHelios.ScheduleDataTable = DClass.GetSchedulesListByDate(Format(CDate(DateEdit1.EditValue), "yyyyMMdd"))
            ' Nothing means DataClass has already told the user why.
            If dt IsNot Nothing Then GridCronogramas.DataSource = dt
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnAnalisar_Click(sender As Object, e As EventArgs) Handles BtnAnalisar.Click
        Try
            Dim ScheduleID As Object = ViewCronogramas.GetFocusedRowCellValue("ScheduleID")
            If ScheduleID Is Nothing OrElse IsDBNull(ScheduleID) Then
                MessageBox.Show(Me, "Selecione um cronograma na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            dsCourse = Nothing
            GridPercurso.DataSource = Nothing
            LimpaCabecalho()
            Dim ds As DataSet = DClass.GetCourseAnalysisReport(CInt(ScheduleID))
            ' Nothing means DataClass has already told the user why; a DataSet without tables
            ' means the schedule has no single header to analyse.
            If ds Is Nothing Then Exit Sub
            If ds.Tables.Count < 2 Then
                MessageBox.Show(Me, "O cronograma selecionado não possui dados para análise.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            dsCourse = ds
            GridPercurso.DataSource = ds.Tables(0)
            Dim hdr As DSHelios.LogisticsCourseAnalysisReportHeaderRow = CType(ds.Tables(1).Rows(0), DSHelios.LogisticsCourseAnalysisReportHeaderRow)
            LblUnidade.Text = String.Format("Unidade: {0} ({1})", hdr.Repository, hdr.RepositoryID)
            LblRota.Text = String.Format("Rota: {0} ({1})", hdr.Route, hdr.RouteID)
            LblData.Text = "Data: " & hdr.Date.ToString("dd/MM/yyyy")
            LblTotais.Text = String.Format("Totais: dirigindo {0}   distância {1:#,##0.0} km   parado {2}", hdr.TDrivingTime, hdr.TDistance, hdr.TStoppedTime)
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnAnalisar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub LimpaCabecalho()
        LblUnidade.Text = "Unidade:"
        LblRota.Text = "Rota:"
        LblData.Text = "Data:"
        LblTotais.Text = "Totais:"
    End Sub

    ''' <summary>
    ''' Previews the analysis shown: its legs in the report's body and the header and totals in its
    ''' labels.
    ''' </summary>
    Private Sub ShowReport()
        If dsCourse Is Nothing Then
            MessageBox.Show(Me, "Analise um cronograma antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim hdr As DSHelios.LogisticsCourseAnalysisReportHeaderRow = CType(dsCourse.Tables(1).Rows(0), DSHelios.LogisticsCourseAnalysisReportHeaderRow)
        Dim rpt As New RptLogisticaPercurso
        rpt.DsHelios1.LogisticsCourseAnalysisReportBody.Merge(dsCourse.Tables(0))
        rpt.XrLabelTitle.Text = "Análise de Percurso"
        rpt.XrLabelUnit.Text = hdr.Repository
        rpt.XrLabelUnitID.Text = CStr(hdr.RepositoryID)
        rpt.XrLabelRoute.Text = hdr.Route
        rpt.XrLabelRouteID.Text = CStr(hdr.RouteID)
        rpt.XrLabelDate.Text = hdr.Date.ToString("dd/MM/yyyy")
        rpt.XrLabelTDriving.Text = hdr.TDrivingTime
        rpt.XrLabelTDistance.Text = hdr.TDistance.ToString("#,##0.0")
        rpt.XrLabelTStopped.Text = hdr.TStoppedTime
        rpt.ShowPreview()
    End Sub

End Class
