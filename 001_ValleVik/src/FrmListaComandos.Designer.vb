<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListaComandos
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
        Me.ChkComandos = New DevExpress.XtraEditors.CheckEdit()
        Me.GridComandos = New DevExpress.XtraGrid.GridControl()
        Me.ViewComandos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmdCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdCmdType = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceivedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSentUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSendTries = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridComandos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewComandos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.GridUnidades)
        Me.PanelControl1.Controls.Add(Me.ChkComandos)
        Me.PanelControl1.Controls.Add(Me.GridComandos)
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
        Me.LabelControl1.Text = "Unidade"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 26)
        Me.GridUnidades.Size = New System.Drawing.Size(276, 180)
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
        'ChkComandos
        '
        Me.ChkComandos.EditValue = True
        Me.ChkComandos.Location = New System.Drawing.Point(10, 214)
        Me.ChkComandos.Name = "ChkComandos"
        Me.ChkComandos.Properties.Caption = "Todos os comandos"
        Me.ChkComandos.Size = New System.Drawing.Size(276, 19)
        '
        'GridComandos
        '
        Me.GridComandos.Location = New System.Drawing.Point(12, 236)
        Me.GridComandos.Size = New System.Drawing.Size(276, 160)
        Me.GridComandos.MainView = Me.ViewComandos
        Me.GridComandos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewComandos})
        Me.GridComandos.Name = "GridComandos"
        '
        'ViewComandos
        '
        Me.ViewComandos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmdCommand, Me.colCmdCmdType})
        Me.ViewComandos.GridControl = Me.GridComandos
        Me.ViewComandos.Name = "ViewComandos"
        Me.ViewComandos.OptionsBehavior.Editable = False
        Me.ViewComandos.OptionsSelection.MultiSelect = True
        Me.ViewComandos.OptionsView.ShowGroupPanel = False
        '
        'colCmdCommand
        '
        Me.colCmdCommand.Caption = "Comando"
        Me.colCmdCommand.FieldName = "Command"
        Me.colCmdCommand.Name = "colCmdCommand"
        Me.colCmdCommand.Visible = True
        Me.colCmdCommand.VisibleIndex = 0
        '
        'colCmdCmdType
        '
        Me.colCmdCmdType.Caption = "Tipo"
        Me.colCmdCmdType.FieldName = "CmdType"
        Me.colCmdCmdType.Name = "colCmdCmdType"
        Me.colCmdCmdType.Visible = True
        Me.colCmdCmdType.VisibleIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 407)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Início"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 404)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(228, 20)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 433)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Fim"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 430)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Size = New System.Drawing.Size(228, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 460)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Location = New System.Drawing.Point(108, 460)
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
        Me.ViewLista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepository, Me.colUnitID, Me.colCommand, Me.colCreatedDate, Me.colSentDate, Me.colReceivedDate, Me.colSentUser, Me.colSendTries, Me.colMsgStatus})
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
        'colCommand
        '
        Me.colCommand.Caption = "Comando"
        Me.colCommand.FieldName = "Command"
        Me.colCommand.Name = "colCommand"
        Me.colCommand.Visible = True
        Me.colCommand.VisibleIndex = 2
        Me.colCommand.Width = 130
        '
        'colCreatedDate
        '
        Me.colCreatedDate.Caption = "Criado em"
        Me.colCreatedDate.FieldName = "CreatedDate"
        Me.colCreatedDate.Name = "colCreatedDate"
        Me.colCreatedDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colCreatedDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCreatedDate.Visible = True
        Me.colCreatedDate.VisibleIndex = 3
        Me.colCreatedDate.Width = 110
        '
        'colSentDate
        '
        Me.colSentDate.Caption = "Enviado em"
        Me.colSentDate.FieldName = "SentDate"
        Me.colSentDate.Name = "colSentDate"
        Me.colSentDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colSentDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colSentDate.Visible = True
        Me.colSentDate.VisibleIndex = 4
        Me.colSentDate.Width = 110
        '
        'colReceivedDate
        '
        Me.colReceivedDate.Caption = "Recebido em"
        Me.colReceivedDate.FieldName = "ReceivedDate"
        Me.colReceivedDate.Name = "colReceivedDate"
        Me.colReceivedDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colReceivedDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colReceivedDate.Visible = True
        Me.colReceivedDate.VisibleIndex = 5
        Me.colReceivedDate.Width = 110
        '
        'colSentUser
        '
        Me.colSentUser.Caption = "Usuário"
        Me.colSentUser.FieldName = "SentUser"
        Me.colSentUser.Name = "colSentUser"
        Me.colSentUser.Visible = True
        Me.colSentUser.VisibleIndex = 6
        Me.colSentUser.Width = 80
        '
        'colSendTries
        '
        Me.colSendTries.Caption = "Tentativas"
        Me.colSendTries.FieldName = "SendTries"
        Me.colSendTries.Name = "colSendTries"
        Me.colSendTries.Visible = True
        Me.colSendTries.VisibleIndex = 7
        Me.colSendTries.Width = 60
        '
        'colMsgStatus
        '
        Me.colMsgStatus.Caption = "Situação"
        Me.colMsgStatus.FieldName = "MsgStatus"
        Me.colMsgStatus.Name = "colMsgStatus"
        Me.colMsgStatus.Visible = True
        Me.colMsgStatus.VisibleIndex = 8
        Me.colMsgStatus.Width = 80
        '
        'FrmListaComandos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.GridLista)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FrmListaComandos"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridComandos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewComandos, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ChkComandos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridComandos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewComandos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmdCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdCmdType As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents colCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceivedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSendTries As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgStatus As DevExpress.XtraGrid.Columns.GridColumn
End Class
