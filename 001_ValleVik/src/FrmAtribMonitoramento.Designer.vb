<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAtribMonitoramento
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
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.GridControlUser = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUser = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUserUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControlRep = New DevExpress.XtraGrid.GridControl()
        Me.GridViewRep = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControlAtrib = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAtrib = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAtribUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtribUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtribUAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtribRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtribRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAtribRAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnAtualizarUser = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizarRep = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAdicionar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizarAtrib = New DevExpress.XtraEditors.SimpleButton()
        Me.ChkPorUsuario = New System.Windows.Forms.CheckBox()
        CType(Me.GridControlUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAtrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAtrib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(692, 2)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Size = New System.Drawing.Size(80, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        '
        'GridControlUser
        '
        Me.GridControlUser.Location = New System.Drawing.Point(12, 60)
        Me.GridControlUser.MainView = Me.GridViewUser
        Me.GridControlUser.Name = "GridControlUser"
        Me.GridControlUser.Size = New System.Drawing.Size(370, 240)
        Me.GridControlUser.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUser})
        Me.GridViewUser.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUserUserID, Me.colUserUser, Me.colUserName})
        Me.GridViewUser.GridControl = Me.GridControlUser
        Me.GridViewUser.Name = "GridViewUser"
        Me.GridViewUser.OptionsBehavior.Editable = False
        Me.GridViewUser.OptionsView.ShowGroupPanel = False
        Me.colUserUserID.Caption = "Usuário#"
        Me.colUserUserID.FieldName = "UserID"
        Me.colUserUserID.Name = "colUserUserID"
        Me.colUserUserID.Visible = True
        Me.colUserUserID.VisibleIndex = 0
        Me.colUserUserID.Width = 60
        Me.colUserUser.Caption = "Usuário"
        Me.colUserUser.FieldName = "User"
        Me.colUserUser.Name = "colUserUser"
        Me.colUserUser.Visible = True
        Me.colUserUser.VisibleIndex = 1
        Me.colUserUser.Width = 100
        Me.colUserName.Caption = "Nome"
        Me.colUserName.FieldName = "Name"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 2
        Me.colUserName.Width = 180
        '
        'GridControlRep
        '
        Me.GridControlRep.Location = New System.Drawing.Point(402, 60)
        Me.GridControlRep.MainView = Me.GridViewRep
        Me.GridControlRep.Name = "GridControlRep"
        Me.GridControlRep.Size = New System.Drawing.Size(370, 240)
        Me.GridControlRep.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRep})
        Me.GridViewRep.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepRepositoryID, Me.colRepRepository, Me.colRepAccount})
        Me.GridViewRep.GridControl = Me.GridControlRep
        Me.GridViewRep.Name = "GridViewRep"
        Me.GridViewRep.OptionsBehavior.Editable = False
        Me.GridViewRep.OptionsView.ShowGroupPanel = False
        Me.colRepRepositoryID.Caption = "Unidade#"
        Me.colRepRepositoryID.FieldName = "RepositoryID"
        Me.colRepRepositoryID.Name = "colRepRepositoryID"
        Me.colRepRepositoryID.Visible = True
        Me.colRepRepositoryID.VisibleIndex = 0
        Me.colRepRepositoryID.Width = 60
        Me.colRepRepository.Caption = "Unidade"
        Me.colRepRepository.FieldName = "Repository"
        Me.colRepRepository.Name = "colRepRepository"
        Me.colRepRepository.Visible = True
        Me.colRepRepository.VisibleIndex = 1
        Me.colRepRepository.Width = 140
        Me.colRepAccount.Caption = "Conta"
        Me.colRepAccount.FieldName = "Account"
        Me.colRepAccount.Name = "colRepAccount"
        Me.colRepAccount.Visible = True
        Me.colRepAccount.VisibleIndex = 2
        Me.colRepAccount.Width = 140
        '
        'GridControlAtrib
        '
        Me.GridControlAtrib.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControlAtrib.Location = New System.Drawing.Point(12, 362)
        Me.GridControlAtrib.MainView = Me.GridViewAtrib
        Me.GridControlAtrib.Name = "GridControlAtrib"
        Me.GridControlAtrib.Size = New System.Drawing.Size(760, 190)
        Me.GridControlAtrib.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAtrib})
        Me.GridViewAtrib.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAtribUserID, Me.colAtribUser, Me.colAtribUAccount, Me.colAtribRepositoryID, Me.colAtribRepository, Me.colAtribRAccount})
        Me.GridViewAtrib.GridControl = Me.GridControlAtrib
        Me.GridViewAtrib.Name = "GridViewAtrib"
        Me.GridViewAtrib.OptionsBehavior.Editable = False
        Me.GridViewAtrib.OptionsView.ShowGroupPanel = False
        Me.colAtribUserID.Caption = "Usuário#"
        Me.colAtribUserID.FieldName = "UserID"
        Me.colAtribUserID.Name = "colAtribUserID"
        Me.colAtribUserID.Visible = True
        Me.colAtribUserID.VisibleIndex = 0
        Me.colAtribUserID.Width = 60
        Me.colAtribUser.Caption = "Usuário"
        Me.colAtribUser.FieldName = "User"
        Me.colAtribUser.Name = "colAtribUser"
        Me.colAtribUser.Visible = True
        Me.colAtribUser.VisibleIndex = 1
        Me.colAtribUser.Width = 120
        Me.colAtribUAccount.Caption = "Conta do Usuário"
        Me.colAtribUAccount.FieldName = "UAccount"
        Me.colAtribUAccount.Name = "colAtribUAccount"
        Me.colAtribUAccount.Visible = True
        Me.colAtribUAccount.VisibleIndex = 2
        Me.colAtribUAccount.Width = 150
        Me.colAtribRepositoryID.Caption = "Unidade#"
        Me.colAtribRepositoryID.FieldName = "RepositoryID"
        Me.colAtribRepositoryID.Name = "colAtribRepositoryID"
        Me.colAtribRepositoryID.Visible = True
        Me.colAtribRepositoryID.VisibleIndex = 3
        Me.colAtribRepositoryID.Width = 60
        Me.colAtribRepository.Caption = "Unidade"
        Me.colAtribRepository.FieldName = "Repository"
        Me.colAtribRepository.Name = "colAtribRepository"
        Me.colAtribRepository.Visible = True
        Me.colAtribRepository.VisibleIndex = 4
        Me.colAtribRepository.Width = 150
        Me.colAtribRAccount.Caption = "Conta da Unidade"
        Me.colAtribRAccount.FieldName = "RAccount"
        Me.colAtribRAccount.Name = "colAtribRAccount"
        Me.colAtribRAccount.Visible = True
        Me.colAtribRAccount.VisibleIndex = 5
        Me.colAtribRAccount.Width = 150
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Usuários"
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(402, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Unidades"
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(12, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Atribuições"
        Me.BtnAtualizarUser.Location = New System.Drawing.Point(302, 34)
        Me.BtnAtualizarUser.Name = "BtnAtualizarUser"
        Me.BtnAtualizarUser.Size = New System.Drawing.Size(80, 23)
        Me.BtnAtualizarUser.Text = "Atualizar"
        Me.BtnAtualizarRep.Location = New System.Drawing.Point(692, 34)
        Me.BtnAtualizarRep.Name = "BtnAtualizarRep"
        Me.BtnAtualizarRep.Size = New System.Drawing.Size(80, 23)
        Me.BtnAtualizarRep.Text = "Atualizar"
        Me.BtnAdicionar.Location = New System.Drawing.Point(12, 308)
        Me.BtnAdicionar.Name = "BtnAdicionar"
        Me.BtnAdicionar.Size = New System.Drawing.Size(120, 26)
        Me.BtnAdicionar.Text = "Adicionar"
        Me.BtnRemover.Location = New System.Drawing.Point(138, 308)
        Me.BtnRemover.Name = "BtnRemover"
        Me.BtnRemover.Size = New System.Drawing.Size(120, 26)
        Me.BtnRemover.Text = "Remover"
        Me.BtnAtualizarAtrib.Location = New System.Drawing.Point(692, 338)
        Me.BtnAtualizarAtrib.Name = "BtnAtualizarAtrib"
        Me.BtnAtualizarAtrib.Size = New System.Drawing.Size(80, 23)
        Me.BtnAtualizarAtrib.Text = "Atualizar"
        Me.ChkPorUsuario.AutoSize = True
        Me.ChkPorUsuario.Location = New System.Drawing.Point(402, 342)
        Me.ChkPorUsuario.Name = "ChkPorUsuario"
        Me.ChkPorUsuario.Text = "Somente do usuário selecionado"
        '
        'FrmAtribMonitoramento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.GridControlUser)
        Me.Controls.Add(Me.GridControlRep)
        Me.Controls.Add(Me.GridControlAtrib)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnAtualizarUser)
        Me.Controls.Add(Me.BtnAtualizarRep)
        Me.Controls.Add(Me.BtnAdicionar)
        Me.Controls.Add(Me.BtnRemover)
        Me.Controls.Add(Me.BtnAtualizarAtrib)
        Me.Controls.Add(Me.ChkPorUsuario)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmAtribMonitoramento"
        Me.Text = "Atribuições de Monitoramento"
        CType(Me.GridControlUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAtrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAtrib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents GridControlUser As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewUser As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUserUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlRep As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRep As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlAtrib As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAtrib As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAtribUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtribUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtribUAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtribRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtribRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAtribRAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnAtualizarUser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizarRep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdicionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemover As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizarAtrib As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkPorUsuario As System.Windows.Forms.CheckBox
End Class
