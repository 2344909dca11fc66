<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListaAlertas
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnidUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChkEventos = New DevExpress.XtraEditors.CheckEdit()
        Me.GridEventos = New DevExpress.XtraGrid.GridControl()
        Me.ViewEventos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEvtEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChkSeveridades = New DevExpress.XtraEditors.CheckEdit()
        Me.GridSeveridades = New DevExpress.XtraGrid.GridControl()
        Me.ViewSeveridades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSevSeverity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.GridLista = New DevExpress.XtraGrid.GridControl()
        Me.ViewLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDateTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDateTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridNotas = New DevExpress.XtraGrid.GridControl()
        Me.ViewNotas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNotaDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotaUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotaNote = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSeveridades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewSeveridades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.GridUnidades)
        Me.PanelControl1.Controls.Add(Me.ChkEventos)
        Me.PanelControl1.Controls.Add(Me.GridEventos)
        Me.PanelControl1.Controls.Add(Me.ChkSeveridades)
        Me.PanelControl1.Controls.Add(Me.GridSeveridades)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.BtnListar)
        Me.PanelControl1.Controls.Add(Me.BtnImprimir)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(300, 560)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Unidades"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 26)
        Me.GridUnidades.Size = New System.Drawing.Size(276, 160)
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.GridUnidades.Name = "GridUnidades"
        '
        'ViewUnidades
        '
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnidUnitID, Me.colUnidRepository})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsSelection.MultiSelect = True
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        '
        'colUnidUnitID
        '
        Me.colUnidUnitID.Caption = "Unidade"
        Me.colUnidUnitID.FieldName = "UnitID"
        Me.colUnidUnitID.Name = "colUnidUnitID"
        Me.colUnidUnitID.Visible = True
        Me.colUnidUnitID.VisibleIndex = 0
        Me.colUnidUnitID.Width = 90
        '
        'colUnidRepository
        '
        Me.colUnidRepository.Caption = "Veículo"
        Me.colUnidRepository.FieldName = "Repository"
        Me.colUnidRepository.Name = "colUnidRepository"
        Me.colUnidRepository.Visible = True
        Me.colUnidRepository.VisibleIndex = 1
        Me.colUnidRepository.Width = 150
        '
        'ChkEventos
        '
        Me.ChkEventos.EditValue = True
        Me.ChkEventos.Location = New System.Drawing.Point(10, 194)
        Me.ChkEventos.Name = "ChkEventos"
        Me.ChkEventos.Properties.Caption = "Todos os eventos"
        Me.ChkEventos.Size = New System.Drawing.Size(276, 19)
        '
        'GridEventos
        '
        Me.GridEventos.Location = New System.Drawing.Point(12, 216)
        Me.GridEventos.Size = New System.Drawing.Size(276, 110)
        Me.GridEventos.MainView = Me.ViewEventos
        Me.GridEventos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewEventos})
        Me.GridEventos.Name = "GridEventos"
        '
        'ViewEventos
        '
        Me.ViewEventos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEvtEvent})
        Me.ViewEventos.GridControl = Me.GridEventos
        Me.ViewEventos.Name = "ViewEventos"
        Me.ViewEventos.OptionsBehavior.Editable = False
        Me.ViewEventos.OptionsSelection.MultiSelect = True
        Me.ViewEventos.OptionsView.ShowGroupPanel = False
        '
        'colEvtEvent
        '
        Me.colEvtEvent.Caption = "Evento"
        Me.colEvtEvent.FieldName = "[Event]"
        Me.colEvtEvent.Name = "colEvtEvent"
        Me.colEvtEvent.Visible = True
        Me.colEvtEvent.VisibleIndex = 0
        '
        'ChkSeveridades
        '
        Me.ChkSeveridades.EditValue = True
        Me.ChkSeveridades.Location = New System.Drawing.Point(10, 334)
        Me.ChkSeveridades.Name = "ChkSeveridades"
        Me.ChkSeveridades.Properties.Caption = "Todas as severidades"
        Me.ChkSeveridades.Size = New System.Drawing.Size(276, 19)
        '
        'GridSeveridades
        '
        Me.GridSeveridades.Location = New System.Drawing.Point(12, 356)
        Me.GridSeveridades.Size = New System.Drawing.Size(276, 80)
        Me.GridSeveridades.MainView = Me.ViewSeveridades
        Me.GridSeveridades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewSeveridades})
        Me.GridSeveridades.Name = "GridSeveridades"
        '
        'ViewSeveridades
        '
        Me.ViewSeveridades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSevSeverity})
        Me.ViewSeveridades.GridControl = Me.GridSeveridades
        Me.ViewSeveridades.Name = "ViewSeveridades"
        Me.ViewSeveridades.OptionsBehavior.Editable = False
        Me.ViewSeveridades.OptionsSelection.MultiSelect = True
        Me.ViewSeveridades.OptionsView.ShowGroupPanel = False
        '
        'colSevSeverity
        '
        Me.colSevSeverity.Caption = "Severidade"
        Me.colSevSeverity.FieldName = "Severity"
        Me.colSevSeverity.Name = "colSevSeverity"
        Me.colSevSeverity.Visible = True
        Me.colSevSeverity.VisibleIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 447)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Início"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 444)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(228, 20)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 473)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Fim"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 470)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Size = New System.Drawing.Size(228, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 500)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Location = New System.Drawing.Point(108, 500)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(90, 23)
        Me.BtnImprimir.Text = "Imprimir"
        '
        'GridLista
        '
        Me.GridLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridLista.MainView = Me.ViewLista
        Me.GridLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewLista})
        Me.GridLista.Name = "GridLista"
        '
        'ViewLista
        '
        Me.ViewLista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepository, Me.colUnitID, Me.colGPSDate, Me.colEvent, Me.colSeverity, Me.colAddress, Me.colStartDateTime, Me.colStartUser, Me.colEndDateTime, Me.colEndUser})
        Me.ViewLista.GridControl = Me.GridLista
        Me.ViewLista.Name = "ViewLista"
        Me.ViewLista.OptionsBehavior.Editable = False
        Me.ViewLista.OptionsView.ShowGroupPanel = False
        '
        'colRepository
        '
        Me.colRepository.Caption = "Veículo"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 0
        Me.colRepository.Width = 100
        '
        'colUnitID
        '
        Me.colUnitID.Caption = "Unidade"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 1
        Me.colUnitID.Width = 80
        '
        'colGPSDate
        '
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 2
        Me.colGPSDate.Width = 110
        '
        'colEvent
        '
        Me.colEvent.Caption = "Alerta"
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Name = "colEvent"
        Me.colEvent.Visible = True
        Me.colEvent.VisibleIndex = 3
        Me.colEvent.Width = 120
        '
        'colSeverity
        '
        Me.colSeverity.Caption = "Severidade"
        Me.colSeverity.FieldName = "Severity"
        Me.colSeverity.Name = "colSeverity"
        Me.colSeverity.Visible = True
        Me.colSeverity.VisibleIndex = 4
        Me.colSeverity.Width = 80
        '
        'colAddress
        '
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 5
        Me.colAddress.Width = 180
        '
        'colStartDateTime
        '
        Me.colStartDateTime.Caption = "Início do atendimento"
        Me.colStartDateTime.FieldName = "StartDateTime"
        Me.colStartDateTime.Name = "colStartDateTime"
        Me.colStartDateTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colStartDateTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colStartDateTime.Visible = True
        Me.colStartDateTime.VisibleIndex = 6
        Me.colStartDateTime.Width = 110
        '
        'colStartUser
        '
        Me.colStartUser.Caption = "Atendente"
        Me.colStartUser.FieldName = "StartUser"
        Me.colStartUser.Name = "colStartUser"
        Me.colStartUser.Visible = True
        Me.colStartUser.VisibleIndex = 7
        Me.colStartUser.Width = 80
        '
        'colEndDateTime
        '
        Me.colEndDateTime.Caption = "Encerramento"
        Me.colEndDateTime.FieldName = "EndDateTime"
        Me.colEndDateTime.Name = "colEndDateTime"
        Me.colEndDateTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colEndDateTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colEndDateTime.Visible = True
        Me.colEndDateTime.VisibleIndex = 8
        Me.colEndDateTime.Width = 110
        '
        'colEndUser
        '
        Me.colEndUser.Caption = "Encerrado por"
        Me.colEndUser.FieldName = "EndUser"
        Me.colEndUser.Name = "colEndUser"
        Me.colEndUser.Visible = True
        Me.colEndUser.VisibleIndex = 9
        Me.colEndUser.Width = 80
        '
        'GridNotas
        '
        Me.GridNotas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridNotas.Size = New System.Drawing.Size(600, 150)
        Me.GridNotas.MainView = Me.ViewNotas
        Me.GridNotas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewNotas})
        Me.GridNotas.Name = "GridNotas"
        '
        'ViewNotas
        '
        Me.ViewNotas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNotaDate, Me.colNotaUser, Me.colNotaNote})
        Me.ViewNotas.GridControl = Me.GridNotas
        Me.ViewNotas.Name = "ViewNotas"
        Me.ViewNotas.OptionsBehavior.Editable = False
        Me.ViewNotas.OptionsView.ShowGroupPanel = False
        '
        'colNotaDate
        '
        Me.colNotaDate.Caption = "Data"
        Me.colNotaDate.FieldName = "[Date]"
        Me.colNotaDate.Name = "colNotaDate"
        Me.colNotaDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colNotaDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colNotaDate.Visible = True
        Me.colNotaDate.VisibleIndex = 0
        Me.colNotaDate.Width = 110
        '
        'colNotaUser
        '
        Me.colNotaUser.Caption = "Usuário"
        Me.colNotaUser.FieldName = "User"
        Me.colNotaUser.Name = "colNotaUser"
        Me.colNotaUser.Visible = True
        Me.colNotaUser.VisibleIndex = 1
        Me.colNotaUser.Width = 100
        '
        'colNotaNote
        '
        Me.colNotaNote.Caption = "Nota"
        Me.colNotaNote.FieldName = "Note"
        Me.colNotaNote.Name = "colNotaNote"
        Me.colNotaNote.Visible = True
        Me.colNotaNote.VisibleIndex = 2
        Me.colNotaNote.Width = 400
        '
        'FrmListaAlertas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.GridLista)
        Me.Controls.Add(Me.GridNotas)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FrmListaAlertas"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSeveridades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewSeveridades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridNotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewNotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnidUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkEventos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridEventos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewEventos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEvtEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkSeveridades As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridSeveridades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewSeveridades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSevSeverity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartDateTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndDateTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridNotas As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewNotas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNotaDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotaUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotaNote As DevExpress.XtraGrid.Columns.GridColumn
End Class
