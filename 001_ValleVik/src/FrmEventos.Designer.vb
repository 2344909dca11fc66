<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEventos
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
        Me.BtnLimpar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridEventos = New DevExpress.XtraGrid.GridControl()
        Me.ViewEventos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtDetalhes = New DevExpress.XtraEditors.MemoEdit()
        Me.BtnDetalhes = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtEndereco = New DevExpress.XtraEditors.TextEdit()
        Me.BtnObterEndereco = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGravarEndereco = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDetalhes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEndereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnLimpar
        '
        Me.BtnLimpar.Location = New System.Drawing.Point(12, 6)
        Me.BtnLimpar.Size = New System.Drawing.Size(110, 26)
        Me.BtnLimpar.Name = "BtnLimpar"
        Me.BtnLimpar.Text = "Limpar Lista"
        '
        'GridEventos
        '
        Me.GridEventos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridEventos.Location = New System.Drawing.Point(12, 40)
        Me.GridEventos.Size = New System.Drawing.Size(570, 548)
        Me.GridEventos.Name = "GridEventos"
        Me.GridEventos.MainView = Me.ViewEventos
        Me.GridEventos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewEventos})
        Me.ViewEventos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMsgID, Me.colRepository, Me.colEvent, Me.colSeverity, Me.colGPSDate, Me.colSpeed, Me.colAddress, Me.colMsgStatus})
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
        Me.colSeverity.Caption = "Severidade"
        Me.colSeverity.FieldName = "Severity"
        Me.colSeverity.Name = "colSeverity"
        Me.colSeverity.Visible = True
        Me.colSeverity.VisibleIndex = 3
        Me.colSeverity.Width = 70
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 4
        Me.colGPSDate.Width = 120
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 5
        Me.colSpeed.Width = 60
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 6
        Me.colAddress.Width = 170
        Me.colMsgStatus.Caption = "Status"
        Me.colMsgStatus.FieldName = "MsgStatus"
        Me.colMsgStatus.Name = "colMsgStatus"
        Me.colMsgStatus.Visible = True
        Me.colMsgStatus.VisibleIndex = 7
        Me.colMsgStatus.Width = 70
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(592, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Detalhes do Evento"
        '
        'TxtDetalhes
        '
        Me.TxtDetalhes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtDetalhes.Location = New System.Drawing.Point(592, 64)
        Me.TxtDetalhes.Size = New System.Drawing.Size(296, 300)
        Me.TxtDetalhes.Name = "TxtDetalhes"
        Me.TxtDetalhes.Properties.ReadOnly = True
        '
        'BtnDetalhes
        '
        Me.BtnDetalhes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDetalhes.Location = New System.Drawing.Point(592, 370)
        Me.BtnDetalhes.Size = New System.Drawing.Size(140, 26)
        Me.BtnDetalhes.Name = "BtnDetalhes"
        Me.BtnDetalhes.Text = "Atualizar Detalhes"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(592, 408)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Endereço"
        '
        'TxtEndereco
        '
        Me.TxtEndereco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtEndereco.Location = New System.Drawing.Point(592, 428)
        Me.TxtEndereco.Size = New System.Drawing.Size(296, 20)
        Me.TxtEndereco.Name = "TxtEndereco"
        '
        'BtnObterEndereco
        '
        Me.BtnObterEndereco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnObterEndereco.Location = New System.Drawing.Point(592, 456)
        Me.BtnObterEndereco.Size = New System.Drawing.Size(140, 26)
        Me.BtnObterEndereco.Name = "BtnObterEndereco"
        Me.BtnObterEndereco.Text = "Obter Endereço"
        '
        'BtnGravarEndereco
        '
        Me.BtnGravarEndereco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGravarEndereco.Location = New System.Drawing.Point(748, 456)
        Me.BtnGravarEndereco.Size = New System.Drawing.Size(140, 26)
        Me.BtnGravarEndereco.Name = "BtnGravarEndereco"
        Me.BtnGravarEndereco.Text = "Gravar Endereço"
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbImprimir, Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(760, 2)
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
        '
        'FrmEventos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.BtnLimpar)
        Me.Controls.Add(Me.GridEventos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtDetalhes)
        Me.Controls.Add(Me.BtnDetalhes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtEndereco)
        Me.Controls.Add(Me.BtnObterEndereco)
        Me.Controls.Add(Me.BtnGravarEndereco)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmEventos"
        Me.Text = "Eventos"
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDetalhes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEndereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnLimpar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridEventos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewEventos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMsgID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtDetalhes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BtnDetalhes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtEndereco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnObterEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnGravarEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
