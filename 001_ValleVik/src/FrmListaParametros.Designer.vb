<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListaParametros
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
        Me.ChkParametros = New DevExpress.XtraEditors.CheckEdit()
        Me.GridParametros = New DevExpress.XtraGrid.GridControl()
        Me.ViewParametros = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colParParameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.GridLista = New DevExpress.XtraGrid.GridControl()
        Me.ViewLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.GridUnidades)
        Me.PanelControl1.Controls.Add(Me.ChkEventos)
        Me.PanelControl1.Controls.Add(Me.GridEventos)
        Me.PanelControl1.Controls.Add(Me.ChkParametros)
        Me.PanelControl1.Controls.Add(Me.GridParametros)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.BtnListar)
        Me.PanelControl1.Controls.Add(Me.BtnImprimir)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(300, 579)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Unidade"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 26)
        Me.GridUnidades.Size = New System.Drawing.Size(276, 110)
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
        Me.ChkEventos.Location = New System.Drawing.Point(10, 144)
        Me.ChkEventos.Name = "ChkEventos"
        Me.ChkEventos.Properties.Caption = "Todos os eventos"
        Me.ChkEventos.Size = New System.Drawing.Size(276, 19)
        '
        'GridEventos
        '
        Me.GridEventos.Location = New System.Drawing.Point(12, 166)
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
        'ChkParametros
        '
        Me.ChkParametros.EditValue = True
        Me.ChkParametros.Location = New System.Drawing.Point(10, 284)
        Me.ChkParametros.Name = "ChkParametros"
        Me.ChkParametros.Properties.Caption = "Todos os parâmetros"
        Me.ChkParametros.Size = New System.Drawing.Size(276, 19)
        '
        'GridParametros
        '
        Me.GridParametros.Location = New System.Drawing.Point(12, 306)
        Me.GridParametros.Size = New System.Drawing.Size(276, 110)
        Me.GridParametros.MainView = Me.ViewParametros
        Me.GridParametros.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewParametros})
        Me.GridParametros.Name = "GridParametros"
        '
        'ViewParametros
        '
        Me.ViewParametros.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colParParameter})
        Me.ViewParametros.GridControl = Me.GridParametros
        Me.ViewParametros.Name = "ViewParametros"
        Me.ViewParametros.OptionsBehavior.Editable = False
        Me.ViewParametros.OptionsSelection.MultiSelect = True
        Me.ViewParametros.OptionsView.ShowGroupPanel = False
        '
        'colParParameter
        '
        Me.colParParameter.Caption = "Parâmetro"
        Me.colParParameter.FieldName = "Parameter"
        Me.colParParameter.Name = "colParParameter"
        Me.colParParameter.Visible = True
        Me.colParParameter.VisibleIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 427)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Início"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 424)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(228, 20)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 453)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Fim"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 450)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Size = New System.Drawing.Size(228, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 480)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Location = New System.Drawing.Point(108, 480)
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
        Me.ViewLista.GridControl = Me.GridLista
        Me.ViewLista.Name = "ViewLista"
        Me.ViewLista.OptionsBehavior.Editable = False
        Me.ViewLista.OptionsView.ShowGroupPanel = False
        '
        'FrmListaParametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 579)
        Me.Controls.Add(Me.GridLista)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FrmListaParametros"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ChkParametros As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridParametros As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewParametros As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colParParameter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLista As DevExpress.XtraGrid.Views.Grid.GridView
End Class
