<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesConfig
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
        Me.BtnConfigurar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRegras = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnits = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHardware = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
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
        'BtnConfigurar
        '
        Me.BtnConfigurar.Location = New System.Drawing.Point(108, 12)
        Me.BtnConfigurar.Size = New System.Drawing.Size(90, 23)
        Me.BtnConfigurar.Text = "Configurar"
        Me.BtnConfigurar.Name = "BtnConfigurar"
        '
        'BtnRegras
        '
        Me.BtnRegras.Location = New System.Drawing.Point(204, 12)
        Me.BtnRegras.Size = New System.Drawing.Size(90, 23)
        Me.BtnRegras.Text = "Regras"
        Me.BtnRegras.Name = "BtnRegras"
        '
        'GridUnits
        '
        Me.GridUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridUnits.Location = New System.Drawing.Point(12, 43)
        Me.GridUnits.Size = New System.Drawing.Size(760, 510)
        Me.GridUnits.MainView = Me.ViewUnits
        Me.GridUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnits})
        Me.GridUnits.Name = "GridUnits"
        '
        'ViewUnits
        '
        Me.ViewUnits.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colRepository, Me.colHardware, Me.colUnitStatus, Me.colAccount})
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
        'colUnitStatus
        '
        Me.colUnitStatus.Caption = "Situação"
        Me.colUnitStatus.FieldName = "UnitStatus"
        Me.colUnitStatus.Visible = True
        Me.colUnitStatus.VisibleIndex = 3
        '
        'colAccount
        '
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 4
        '
        'FrmUnidadesConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.BtnConfigurar)
        Me.Controls.Add(Me.BtnRegras)
        Me.Controls.Add(Me.GridUnits)
        Me.Name = "FrmUnidadesConfig"
        Me.Text = "Configuração de Unidades"
        CType(Me.GridUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnConfigurar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRegras As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHardware As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
End Class
