<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEventosRegiao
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtLatitude = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtLongitude = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SpinRaio = New DevExpress.XtraEditors.SpinEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridEventos = New DevExpress.XtraGrid.GridControl()
        Me.ViewEventos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MapCtrl = New MapControl.MapControl()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.TxtLatitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLongitude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinRaio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Latitude"
        '
        'TxtLatitude
        '
        Me.TxtLatitude.Location = New System.Drawing.Point(70, 8)
        Me.TxtLatitude.Size = New System.Drawing.Size(90, 20)
        Me.TxtLatitude.Name = "TxtLatitude"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(170, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Longitude"
        '
        'TxtLongitude
        '
        Me.TxtLongitude.Location = New System.Drawing.Point(234, 8)
        Me.TxtLongitude.Size = New System.Drawing.Size(90, 20)
        Me.TxtLongitude.Name = "TxtLongitude"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(334, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Raio (m)"
        '
        'SpinRaio
        '
        Me.SpinRaio.Location = New System.Drawing.Point(390, 8)
        Me.SpinRaio.Size = New System.Drawing.Size(70, 20)
        Me.SpinRaio.Name = "SpinRaio"
        Me.SpinRaio.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinRaio.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.SpinRaio.EditValue = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(470, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "De"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(494, 8)
        Me.DateEdit1.Size = New System.Drawing.Size(130, 20)
        Me.DateEdit1.Name = "DateEdit1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(470, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Até"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(494, 38)
        Me.DateEdit2.Size = New System.Drawing.Size(130, 20)
        Me.DateEdit2.Name = "DateEdit2"
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 36)
        Me.BtnListar.Size = New System.Drawing.Size(100, 26)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Text = "Listar"
        '
        'GridEventos
        '
        Me.GridEventos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEventos.Name = "GridEventos"
        Me.GridEventos.MainView = Me.ViewEventos
        Me.GridEventos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewEventos})
        Me.ViewEventos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMsgID, Me.colRepository, Me.colEvent, Me.colGPSDate, Me.colSpeed, Me.colLatitude, Me.colLongitude, Me.colAddress})
        Me.ViewEventos.GridControl = Me.GridEventos
        Me.ViewEventos.Name = "ViewEventos"
        Me.ViewEventos.OptionsBehavior.Editable = False
        Me.ViewEventos.OptionsView.ShowGroupPanel = False
        Me.colMsgID.Caption = "Mensagem#"
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        Me.colMsgID.Visible = True
        Me.colMsgID.VisibleIndex = 0
        Me.colMsgID.Width = 65
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 110
        Me.colEvent.Caption = "Evento"
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Name = "colEvent"
        Me.colEvent.Visible = True
        Me.colEvent.VisibleIndex = 2
        Me.colEvent.Width = 130
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 3
        Me.colGPSDate.Width = 120
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 4
        Me.colSpeed.Width = 60
        Me.colLatitude.Caption = "Latitude"
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.Visible = True
        Me.colLatitude.VisibleIndex = 5
        Me.colLatitude.Width = 75
        Me.colLongitude.Caption = "Longitude"
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.Visible = True
        Me.colLongitude.VisibleIndex = 6
        Me.colLongitude.Width = 75
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 7
        Me.colAddress.Width = 170
        '
        'MapCtrl
        '
        Me.MapCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapCtrl.Name = "MapCtrl"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 68)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(900, 532)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.SplitterPosition = 250
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbImprimir, Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(766, 2)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Size = New System.Drawing.Size(130, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
        Me.tbbImprimir.Text = "Imprimir"
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridEventos)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.MapCtrl)
        '
        'FrmEventosRegiao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtLatitude)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtLongitude)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SpinRaio)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DateEdit2)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmEventosRegiao"
        Me.Text = "Eventos por Região"
        CType(Me.TxtLatitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtLongitude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinRaio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtLatitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtLongitude As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SpinRaio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridEventos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewEventos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMsgID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
