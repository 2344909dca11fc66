<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesPersonalizar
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboUnidade = New System.Windows.Forms.ComboBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabCmd = New DevExpress.XtraTab.XtraTabPage()
        Me.TabEvt = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPar = New DevExpress.XtraTab.XtraTabPage()
        Me.ImgCboxSeverity = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BtnGravarComandos = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCtrlCmd = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCmd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdVisible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnGravarEventos = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCtrlEvt = New DevExpress.XtraGrid.GridControl()
        Me.GridViewEvt = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEventID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEventLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvtType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnGravarParametros = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCtrlPar = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPar = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colParID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParVisible = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.ImgCboxSeverity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlEvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewEvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlPar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabCmd.SuspendLayout()
        Me.TabEvt.SuspendLayout()
        Me.TabPar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Text = "Unidade"
        Me.Label4.Name = "Label4"
        '
        'cboUnidade
        '
        Me.cboUnidade.Location = New System.Drawing.Point(72, 12)
        Me.cboUnidade.Size = New System.Drawing.Size(220, 21)
        Me.cboUnidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnidade.Name = "cboUnidade"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 44)
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 509)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabCmd, Me.TabEvt, Me.TabPar})
        Me.XtraTabControl1.SelectedTabPage = Me.TabCmd
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'TabCmd
        '
        Me.TabCmd.Text = "  Comandos  "
        Me.TabCmd.Size = New System.Drawing.Size(752, 483)
        Me.TabCmd.Controls.Add(Me.BtnGravarComandos)
        Me.TabCmd.Controls.Add(Me.GridCtrlCmd)
        Me.TabCmd.Name = "TabCmd"
        '
        'TabEvt
        '
        Me.TabEvt.Text = "  Eventos  "
        Me.TabEvt.Size = New System.Drawing.Size(752, 483)
        Me.TabEvt.Controls.Add(Me.BtnGravarEventos)
        Me.TabEvt.Controls.Add(Me.GridCtrlEvt)
        Me.TabEvt.Name = "TabEvt"
        '
        'TabPar
        '
        Me.TabPar.Text = "  Parâmetros  "
        Me.TabPar.Size = New System.Drawing.Size(752, 483)
        Me.TabPar.Controls.Add(Me.BtnGravarParametros)
        Me.TabPar.Controls.Add(Me.GridCtrlPar)
        Me.TabPar.Name = "TabPar"
        '
        'ImgCboxSeverity
        '
        Me.ImgCboxSeverity.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Crítico", 3, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ordinário", 2, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Informativo", 1, 2)})
        '
        'BtnGravarComandos
        '
        Me.BtnGravarComandos.Location = New System.Drawing.Point(8, 8)
        Me.BtnGravarComandos.Size = New System.Drawing.Size(130, 23)
        Me.BtnGravarComandos.Text = "Gravar Comandos"
        Me.BtnGravarComandos.Name = "BtnGravarComandos"
        '
        'GridCtrlCmd
        '
        Me.GridCtrlCmd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridCtrlCmd.Location = New System.Drawing.Point(8, 40)
        Me.GridCtrlCmd.Size = New System.Drawing.Size(735, 430)
        Me.GridCtrlCmd.MainView = Me.GridViewCmd
        Me.GridCtrlCmd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCmd})
        Me.GridCtrlCmd.Name = "GridCtrlCmd"
        '
        'GridViewCmd
        '
        Me.GridViewCmd.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmdID, Me.colCommand, Me.colCmdLabel, Me.colCmdVisible})
        Me.GridViewCmd.GridControl = Me.GridCtrlCmd
        Me.GridViewCmd.OptionsBehavior.Editable = True
        Me.GridViewCmd.OptionsView.ShowGroupPanel = False
        '
        'colCmdID
        '
        Me.colCmdID.Caption = "Comando#"
        Me.colCmdID.FieldName = "CmdID"
        Me.colCmdID.Visible = True
        Me.colCmdID.VisibleIndex = 0
        Me.colCmdID.Width = 70
        Me.colCmdID.OptionsColumn.AllowEdit = False
        '
        'colCommand
        '
        Me.colCommand.Caption = "Comando"
        Me.colCommand.FieldName = "Command"
        Me.colCommand.Visible = True
        Me.colCommand.VisibleIndex = 1
        Me.colCommand.OptionsColumn.AllowEdit = False
        '
        'colCmdLabel
        '
        Me.colCmdLabel.Caption = "Rótulo"
        Me.colCmdLabel.FieldName = "CmdLabel"
        Me.colCmdLabel.Visible = True
        Me.colCmdLabel.VisibleIndex = 2
        '
        'colCmdVisible
        '
        Me.colCmdVisible.Caption = "Visível"
        Me.colCmdVisible.FieldName = "CmdVisible"
        Me.colCmdVisible.Visible = True
        Me.colCmdVisible.VisibleIndex = 3
        Me.colCmdVisible.Width = 60
        '
        'BtnGravarEventos
        '
        Me.BtnGravarEventos.Location = New System.Drawing.Point(8, 8)
        Me.BtnGravarEventos.Size = New System.Drawing.Size(130, 23)
        Me.BtnGravarEventos.Text = "Gravar Eventos"
        Me.BtnGravarEventos.Name = "BtnGravarEventos"
        '
        'GridCtrlEvt
        '
        Me.GridCtrlEvt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridCtrlEvt.Location = New System.Drawing.Point(8, 40)
        Me.GridCtrlEvt.Size = New System.Drawing.Size(735, 430)
        Me.GridCtrlEvt.MainView = Me.GridViewEvt
        Me.GridCtrlEvt.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ImgCboxSeverity})
        Me.GridCtrlEvt.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewEvt})
        Me.GridCtrlEvt.Name = "GridCtrlEvt"
        '
        'GridViewEvt
        '
        Me.GridViewEvt.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEventID, Me.colEvent, Me.colEventLabel, Me.colEvtType, Me.colSeverityID})
        Me.GridViewEvt.GridControl = Me.GridCtrlEvt
        Me.GridViewEvt.OptionsBehavior.Editable = True
        Me.GridViewEvt.OptionsView.ShowGroupPanel = False
        '
        'colEventID
        '
        Me.colEventID.Caption = "Evento#"
        Me.colEventID.FieldName = "EventID"
        Me.colEventID.Visible = True
        Me.colEventID.VisibleIndex = 0
        Me.colEventID.Width = 70
        Me.colEventID.OptionsColumn.AllowEdit = False
        '
        'colEvent
        '
        Me.colEvent.Caption = "Evento"
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Visible = True
        Me.colEvent.VisibleIndex = 1
        Me.colEvent.OptionsColumn.AllowEdit = False
        '
        'colEventLabel
        '
        Me.colEventLabel.Caption = "Rótulo"
        Me.colEventLabel.FieldName = "EventLabel"
        Me.colEventLabel.Visible = True
        Me.colEventLabel.VisibleIndex = 2
        '
        'colEvtType
        '
        Me.colEvtType.Caption = "Tipo"
        Me.colEvtType.FieldName = "EvtType"
        Me.colEvtType.Visible = True
        Me.colEvtType.VisibleIndex = 3
        Me.colEvtType.OptionsColumn.AllowEdit = False
        '
        'colSeverityID
        '
        Me.colSeverityID.Caption = "Severidade"
        Me.colSeverityID.FieldName = "SeverityID"
        Me.colSeverityID.Visible = True
        Me.colSeverityID.VisibleIndex = 4
        Me.colSeverityID.ColumnEdit = Me.ImgCboxSeverity
        '
        'BtnGravarParametros
        '
        Me.BtnGravarParametros.Location = New System.Drawing.Point(8, 8)
        Me.BtnGravarParametros.Size = New System.Drawing.Size(130, 23)
        Me.BtnGravarParametros.Text = "Gravar Parâmetros"
        Me.BtnGravarParametros.Name = "BtnGravarParametros"
        '
        'GridCtrlPar
        '
        Me.GridCtrlPar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridCtrlPar.Location = New System.Drawing.Point(8, 40)
        Me.GridCtrlPar.Size = New System.Drawing.Size(735, 430)
        Me.GridCtrlPar.MainView = Me.GridViewPar
        Me.GridCtrlPar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPar})
        Me.GridCtrlPar.Name = "GridCtrlPar"
        '
        'GridViewPar
        '
        Me.GridViewPar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colParID, Me.colParameter, Me.colParLabel, Me.colParDefault, Me.colParVisible})
        Me.GridViewPar.GridControl = Me.GridCtrlPar
        Me.GridViewPar.OptionsBehavior.Editable = True
        Me.GridViewPar.OptionsView.ShowGroupPanel = False
        '
        'colParID
        '
        Me.colParID.Caption = "Parâmetro#"
        Me.colParID.FieldName = "ParID"
        Me.colParID.Visible = True
        Me.colParID.VisibleIndex = 0
        Me.colParID.Width = 70
        Me.colParID.OptionsColumn.AllowEdit = False
        '
        'colParameter
        '
        Me.colParameter.Caption = "Parâmetro"
        Me.colParameter.FieldName = "Parameter"
        Me.colParameter.Visible = True
        Me.colParameter.VisibleIndex = 1
        Me.colParameter.OptionsColumn.AllowEdit = False
        '
        'colParLabel
        '
        Me.colParLabel.Caption = "Rótulo"
        Me.colParLabel.FieldName = "ParLabel"
        Me.colParLabel.Visible = True
        Me.colParLabel.VisibleIndex = 2
        '
        'colParDefault
        '
        Me.colParDefault.Caption = "Padrão"
        Me.colParDefault.FieldName = "ParDefault"
        Me.colParDefault.Visible = True
        Me.colParDefault.VisibleIndex = 3
        '
        'colParVisible
        '
        Me.colParVisible.Caption = "Visível"
        Me.colParVisible.FieldName = "ParVisible"
        Me.colParVisible.Visible = True
        Me.colParVisible.VisibleIndex = 4
        Me.colParVisible.Width = 60
        '
        'FrmUnidadesPersonalizar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboUnidade)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "FrmUnidadesPersonalizar"
        Me.Text = "Personalização de Unidades"
        CType(Me.ImgCboxSeverity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlEvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewEvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlPar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPar.ResumeLayout(False)
        Me.TabEvt.ResumeLayout(False)
        Me.TabCmd.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboUnidade As System.Windows.Forms.ComboBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabCmd As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabEvt As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ImgCboxSeverity As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents BtnGravarComandos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridCtrlCmd As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCmd As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmdID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdVisible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnGravarEventos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridCtrlEvt As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewEvt As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEventID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEventLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvtType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverityID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnGravarParametros As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridCtrlPar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colParID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParVisible As DevExpress.XtraGrid.Columns.GridColumn
End Class
