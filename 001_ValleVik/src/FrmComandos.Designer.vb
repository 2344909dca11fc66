<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComandos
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
        Me.BtnAtualizarUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GridComandos = New DevExpress.XtraGrid.GridControl()
        Me.ViewComandos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtParametros = New DevExpress.XtraEditors.TextEdit()
        Me.ChkAgendar = New DevExpress.XtraEditors.CheckEdit()
        Me.DateAgendamento = New DevExpress.XtraEditors.DateEdit()
        Me.BtnEnviar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnAtualizarFila = New DevExpress.XtraEditors.SimpleButton()
        Me.GridFila = New DevExpress.XtraGrid.GridControl()
        Me.ViewFila = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colScheduledDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceivedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSentUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridComandos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewComandos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtParametros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAgendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateAgendamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridFila, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewFila, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Unidades"
        '
        'BtnAtualizarUnidades
        '
        Me.BtnAtualizarUnidades.Location = New System.Drawing.Point(222, 6)
        Me.BtnAtualizarUnidades.Size = New System.Drawing.Size(90, 26)
        Me.BtnAtualizarUnidades.Name = "BtnAtualizarUnidades"
        Me.BtnAtualizarUnidades.Text = "Atualizar"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 36)
        Me.GridUnidades.Size = New System.Drawing.Size(300, 250)
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colAccount})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        Me.colRepositoryID.Caption = "Unidade#"
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        Me.colRepositoryID.Visible = True
        Me.colRepositoryID.VisibleIndex = 0
        Me.colRepositoryID.Width = 55
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 130
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 2
        Me.colAccount.Width = 110
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(322, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Comandos da Unidade"
        '
        'GridComandos
        '
        Me.GridComandos.Location = New System.Drawing.Point(322, 36)
        Me.GridComandos.Size = New System.Drawing.Size(410, 170)
        Me.GridComandos.Name = "GridComandos"
        Me.GridComandos.MainView = Me.ViewComandos
        Me.GridComandos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewComandos})
        Me.ViewComandos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colCmdID, Me.colCommand, Me.colCmdType})
        Me.ViewComandos.GridControl = Me.GridComandos
        Me.ViewComandos.Name = "ViewComandos"
        Me.ViewComandos.OptionsBehavior.Editable = False
        Me.ViewComandos.OptionsView.ShowGroupPanel = False
        Me.colUnitID.Caption = "Equipamento"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 0
        Me.colUnitID.Width = 80
        Me.colCmdID.Caption = "Comando#"
        Me.colCmdID.FieldName = "CmdID"
        Me.colCmdID.Name = "colCmdID"
        Me.colCmdID.Visible = True
        Me.colCmdID.VisibleIndex = 1
        Me.colCmdID.Width = 60
        Me.colCommand.Caption = "Comando"
        Me.colCommand.FieldName = "Command"
        Me.colCommand.Name = "colCommand"
        Me.colCommand.Visible = True
        Me.colCommand.VisibleIndex = 2
        Me.colCommand.Width = 170
        Me.colCmdType.Caption = "Tipo"
        Me.colCmdType.FieldName = "CmdType"
        Me.colCmdType.Name = "colCmdType"
        Me.colCmdType.Visible = True
        Me.colCmdType.VisibleIndex = 3
        Me.colCmdType.Width = 90
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(322, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Parâmetros (separados por ;)"
        '
        'TxtParametros
        '
        Me.TxtParametros.Location = New System.Drawing.Point(322, 232)
        Me.TxtParametros.Size = New System.Drawing.Size(200, 20)
        Me.TxtParametros.Name = "TxtParametros"
        '
        'ChkAgendar
        '
        Me.ChkAgendar.Location = New System.Drawing.Point(532, 212)
        Me.ChkAgendar.Size = New System.Drawing.Size(146, 20)
        Me.ChkAgendar.Name = "ChkAgendar"
        Me.ChkAgendar.Properties.Caption = "Agendar envio"
        '
        'DateAgendamento
        '
        Me.DateAgendamento.Location = New System.Drawing.Point(532, 232)
        Me.DateAgendamento.Size = New System.Drawing.Size(146, 20)
        Me.DateAgendamento.Name = "DateAgendamento"
        '
        'BtnEnviar
        '
        Me.BtnEnviar.Location = New System.Drawing.Point(586, 260)
        Me.BtnEnviar.Size = New System.Drawing.Size(146, 26)
        Me.BtnEnviar.Name = "BtnEnviar"
        Me.BtnEnviar.Text = "Enviar Comando"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Fila de Comandos"
        '
        'BtnAtualizarFila
        '
        Me.BtnAtualizarFila.Location = New System.Drawing.Point(222, 294)
        Me.BtnAtualizarFila.Size = New System.Drawing.Size(90, 26)
        Me.BtnAtualizarFila.Name = "BtnAtualizarFila"
        Me.BtnAtualizarFila.Text = "Atualizar"
        '
        'GridFila
        '
        Me.GridFila.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridFila.Location = New System.Drawing.Point(12, 324)
        Me.GridFila.Size = New System.Drawing.Size(876, 264)
        Me.GridFila.Name = "GridFila"
        Me.GridFila.MainView = Me.ViewFila
        Me.GridFila.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewFila})
        Me.ViewFila.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMsgID, Me.colQRepository, Me.colQUnitID, Me.colQCommand, Me.colParameters, Me.colCreatedDate, Me.colScheduledDate, Me.colSentDate, Me.colReceivedDate, Me.colMsgStatus, Me.colSentUser})
        Me.ViewFila.GridControl = Me.GridFila
        Me.ViewFila.Name = "ViewFila"
        Me.ViewFila.OptionsBehavior.Editable = False
        Me.ViewFila.OptionsView.ShowGroupPanel = False
        Me.colMsgID.Caption = "Mensagem#"
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        Me.colMsgID.Visible = True
        Me.colMsgID.VisibleIndex = 0
        Me.colMsgID.Width = 65
        Me.colQRepository.Caption = "Unidade"
        Me.colQRepository.FieldName = "Repository"
        Me.colQRepository.Name = "colQRepository"
        Me.colQRepository.Visible = True
        Me.colQRepository.VisibleIndex = 1
        Me.colQRepository.Width = 110
        Me.colQUnitID.Caption = "Equipamento"
        Me.colQUnitID.FieldName = "UnitID"
        Me.colQUnitID.Name = "colQUnitID"
        Me.colQUnitID.Visible = True
        Me.colQUnitID.VisibleIndex = 2
        Me.colQUnitID.Width = 80
        Me.colQCommand.Caption = "Comando"
        Me.colQCommand.FieldName = "Command"
        Me.colQCommand.Name = "colQCommand"
        Me.colQCommand.Visible = True
        Me.colQCommand.VisibleIndex = 3
        Me.colQCommand.Width = 150
        Me.colParameters.Caption = "Parâmetros"
        Me.colParameters.FieldName = "Parameters"
        Me.colParameters.Name = "colParameters"
        Me.colParameters.Visible = True
        Me.colParameters.VisibleIndex = 4
        Me.colParameters.Width = 110
        Me.colCreatedDate.Caption = "Criado"
        Me.colCreatedDate.FieldName = "CreatedDate"
        Me.colCreatedDate.Name = "colCreatedDate"
        Me.colCreatedDate.Visible = True
        Me.colCreatedDate.VisibleIndex = 5
        Me.colCreatedDate.Width = 120
        Me.colCreatedDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colCreatedDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colScheduledDate.Caption = "Agendado"
        Me.colScheduledDate.FieldName = "ScheduledDate"
        Me.colScheduledDate.Name = "colScheduledDate"
        Me.colScheduledDate.Visible = True
        Me.colScheduledDate.VisibleIndex = 6
        Me.colScheduledDate.Width = 120
        Me.colScheduledDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colScheduledDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSentDate.Caption = "Enviado"
        Me.colSentDate.FieldName = "SentDate"
        Me.colSentDate.Name = "colSentDate"
        Me.colSentDate.Visible = True
        Me.colSentDate.VisibleIndex = 7
        Me.colSentDate.Width = 120
        Me.colSentDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colSentDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colReceivedDate.Caption = "Resposta"
        Me.colReceivedDate.FieldName = "ReceivedDate"
        Me.colReceivedDate.Name = "colReceivedDate"
        Me.colReceivedDate.Visible = True
        Me.colReceivedDate.VisibleIndex = 8
        Me.colReceivedDate.Width = 120
        Me.colReceivedDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colReceivedDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colMsgStatus.Caption = "Status"
        Me.colMsgStatus.FieldName = "MsgStatus"
        Me.colMsgStatus.Name = "colMsgStatus"
        Me.colMsgStatus.Visible = True
        Me.colMsgStatus.VisibleIndex = 9
        Me.colMsgStatus.Width = 80
        Me.colSentUser.Caption = "Usuário"
        Me.colSentUser.FieldName = "SentUser"
        Me.colSentUser.Name = "colSentUser"
        Me.colSentUser.Visible = True
        Me.colSentUser.VisibleIndex = 10
        Me.colSentUser.Width = 70
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(812, 2)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Size = New System.Drawing.Size(80, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        '
        'FrmComandos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnAtualizarUnidades)
        Me.Controls.Add(Me.GridUnidades)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GridComandos)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtParametros)
        Me.Controls.Add(Me.ChkAgendar)
        Me.Controls.Add(Me.DateAgendamento)
        Me.Controls.Add(Me.BtnEnviar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnAtualizarFila)
        Me.Controls.Add(Me.GridFila)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmComandos"
        Me.Text = "Comandos"
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridComandos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewComandos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtParametros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAgendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateAgendamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridFila, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewFila, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnAtualizarUnidades As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridComandos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewComandos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtParametros As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkAgendar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DateAgendamento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnAtualizarFila As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridFila As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewFila As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMsgID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colScheduledDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceivedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
