<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListaUnidades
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
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNovo = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnTransferir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnConfigurar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPersonalizar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboSituacao = New System.Windows.Forms.ComboBox()
        Me.BtnSituacao = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnits = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHardware = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProtocol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegistryDate = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 12)
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        Me.BtnListar.Name = "BtnListar"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Location = New System.Drawing.Point(108, 12)
        Me.BtnImprimir.Size = New System.Drawing.Size(90, 23)
        Me.BtnImprimir.Text = "Imprimir"
        Me.BtnImprimir.Name = "BtnImprimir"
        '
        'BtnNovo
        '
        Me.BtnNovo.Location = New System.Drawing.Point(204, 12)
        Me.BtnNovo.Size = New System.Drawing.Size(90, 23)
        Me.BtnNovo.Text = "Cadastrar"
        Me.BtnNovo.Name = "BtnNovo"
        '
        'BtnTransferir
        '
        Me.BtnTransferir.Location = New System.Drawing.Point(300, 12)
        Me.BtnTransferir.Size = New System.Drawing.Size(90, 23)
        Me.BtnTransferir.Text = "Transferir"
        Me.BtnTransferir.Name = "BtnTransferir"
        '
        'BtnConfigurar
        '
        Me.BtnConfigurar.Location = New System.Drawing.Point(396, 12)
        Me.BtnConfigurar.Size = New System.Drawing.Size(90, 23)
        Me.BtnConfigurar.Text = "Configurar"
        Me.BtnConfigurar.Name = "BtnConfigurar"
        '
        'BtnPersonalizar
        '
        Me.BtnPersonalizar.Location = New System.Drawing.Point(492, 12)
        Me.BtnPersonalizar.Size = New System.Drawing.Size(90, 23)
        Me.BtnPersonalizar.Text = "Personalizar"
        Me.BtnPersonalizar.Name = "BtnPersonalizar"
        '
        'BtnExcluir
        '
        Me.BtnExcluir.Location = New System.Drawing.Point(588, 12)
        Me.BtnExcluir.Size = New System.Drawing.Size(90, 23)
        Me.BtnExcluir.Text = "Excluir"
        Me.BtnExcluir.Name = "BtnExcluir"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Text = "Situação"
        Me.Label1.Name = "Label1"
        '
        'CboSituacao
        '
        Me.CboSituacao.Location = New System.Drawing.Point(72, 43)
        Me.CboSituacao.Size = New System.Drawing.Size(120, 21)
        Me.CboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSituacao.Name = "CboSituacao"
        '
        'BtnSituacao
        '
        Me.BtnSituacao.Location = New System.Drawing.Point(200, 41)
        Me.BtnSituacao.Size = New System.Drawing.Size(110, 23)
        Me.BtnSituacao.Text = "Alterar situação"
        Me.BtnSituacao.Name = "BtnSituacao"
        '
        'GridUnits
        '
        Me.GridUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridUnits.Location = New System.Drawing.Point(12, 72)
        Me.GridUnits.Size = New System.Drawing.Size(760, 481)
        Me.GridUnits.MainView = Me.ViewUnits
        Me.GridUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnits})
        Me.GridUnits.Name = "GridUnits"
        '
        'ViewUnits
        '
        Me.ViewUnits.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colRepository, Me.colHardware, Me.colProtocol, Me.colUnitStatus, Me.colAccount, Me.colRegistryDate})
        Me.ViewUnits.GridControl = Me.GridUnits
        Me.ViewUnits.OptionsBehavior.Editable = False
        Me.ViewUnits.OptionsView.ShowGroupPanel = False
        '
        'colUnitID
        '
        Me.colUnitID.Caption = "Unidade"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 0
        Me.colUnitID.Width = 110
        '
        'colRepository
        '
        Me.colRepository.Caption = "Veículo"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 120
        '
        'colHardware
        '
        Me.colHardware.Caption = "Equipamento"
        Me.colHardware.FieldName = "Hardware"
        Me.colHardware.Visible = True
        Me.colHardware.VisibleIndex = 2
        '
        'colProtocol
        '
        Me.colProtocol.Caption = "Protocolo"
        Me.colProtocol.FieldName = "Protocol"
        Me.colProtocol.Visible = True
        Me.colProtocol.VisibleIndex = 3
        '
        'colUnitStatus
        '
        Me.colUnitStatus.Caption = "Situação"
        Me.colUnitStatus.FieldName = "UnitStatus"
        Me.colUnitStatus.Visible = True
        Me.colUnitStatus.VisibleIndex = 4
        '
        'colAccount
        '
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 5
        '
        'colRegistryDate
        '
        Me.colRegistryDate.Caption = "Cadastro"
        Me.colRegistryDate.FieldName = "RegistryDate"
        Me.colRegistryDate.Visible = True
        Me.colRegistryDate.VisibleIndex = 6
        Me.colRegistryDate.Width = 110
        '
        'FrmListaUnidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnNovo)
        Me.Controls.Add(Me.BtnTransferir)
        Me.Controls.Add(Me.BtnConfigurar)
        Me.Controls.Add(Me.BtnPersonalizar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CboSituacao)
        Me.Controls.Add(Me.BtnSituacao)
        Me.Controls.Add(Me.GridUnits)
        Me.Name = "FrmListaUnidades"
        Me.Text = "Lista de Unidades"
        CType(Me.GridUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnTransferir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnConfigurar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPersonalizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboSituacao As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSituacao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHardware As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProtocol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegistryDate As DevExpress.XtraGrid.Columns.GridColumn
End Class
