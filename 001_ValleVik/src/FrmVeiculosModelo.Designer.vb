<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVeiculosModelo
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVeiculosModelo))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabMarca = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnListaMarcas = New System.Windows.Forms.Button()
        Me.LVMarcas = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.TxtMarca = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtMarcaID = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tabModelo = New DevExpress.XtraTab.XtraTabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtModelo = New System.Windows.Forms.TextBox()
        Me.LVModelos = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtModeloID = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CboMarcas = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabMarca.SuspendLayout()
        Me.tabModelo.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Novo24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(2, "Salvar24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(3, "Excluir24x24.ico")
        '
        'ToolBar
        '
        resources.ApplyResources(Me.ToolBar, "ToolBar")
        Me.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir})
        Me.ToolBar.Divider = False
        Me.ToolBar.ImageList = Me.ImageListToolBar
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.TabStop = True
        '
        'tbbSair
        '
        resources.ApplyResources(Me.tbbSair, "tbbSair")
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        '
        'tbbNovo
        '
        resources.ApplyResources(Me.tbbNovo, "tbbNovo")
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        '
        'tbbGravar
        '
        resources.ApplyResources(Me.tbbGravar, "tbbGravar")
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        '
        'tbbExcluir
        '
        resources.ApplyResources(Me.tbbExcluir, "tbbExcluir")
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        '
        'TabControl
        '
        resources.ApplyResources(Me.TabControl, "TabControl")
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabMarca
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabMarca, Me.tabModelo})
        '
        'tabMarca
        '
        resources.ApplyResources(Me.tabMarca, "tabMarca")
        Me.tabMarca.Controls.Add(Me.BtnListaMarcas)
        Me.tabMarca.Controls.Add(Me.LVMarcas)
        Me.tabMarca.Controls.Add(Me.TxtMarca)
        Me.tabMarca.Controls.Add(Me.Label4)
        Me.tabMarca.Controls.Add(Me.Label7)
        Me.tabMarca.Controls.Add(Me.TxtMarcaID)
        Me.tabMarca.Controls.Add(Me.Label12)
        Me.tabMarca.Name = "tabMarca"
        '
        'BtnListaMarcas
        '
        resources.ApplyResources(Me.BtnListaMarcas, "BtnListaMarcas")
        Me.BtnListaMarcas.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnListaMarcas.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.BtnListaMarcas.Image = My.Resources.Resources.Abaixo
        Me.BtnListaMarcas.Name = "BtnListaMarcas"
        Me.BtnListaMarcas.UseVisualStyleBackColor = True
        '
        'LVMarcas
        '
        resources.ApplyResources(Me.LVMarcas, "LVMarcas")
        Me.LVMarcas.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.LVMarcas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LVMarcas.FullRowSelect = True
        Me.LVMarcas.HideSelection = False
        Me.LVMarcas.MultiSelect = False
        Me.LVMarcas.Name = "LVMarcas"
        Me.LVMarcas.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.LVMarcas.UseCompatibleStateImageBehavior = False
        Me.LVMarcas.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'ColumnHeader2
        '
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        '
        'TxtMarca
        '
        resources.ApplyResources(Me.TxtMarca, "TxtMarca")
        Me.TxtMarca.BackColor = System.Drawing.SystemColors.Window
        Me.TxtMarca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtMarca.Name = "TxtMarca"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TxtMarcaID
        '
        resources.ApplyResources(Me.TxtMarcaID, "TxtMarcaID")
        Me.TxtMarcaID.BackColor = System.Drawing.SystemColors.Control
        Me.TxtMarcaID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtMarcaID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtMarcaID.Name = "TxtMarcaID"
        Me.TxtMarcaID.ReadOnly = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'tabModelo
        '
        resources.ApplyResources(Me.tabModelo, "tabModelo")
        Me.tabModelo.Controls.Add(Me.Label19)
        Me.tabModelo.Controls.Add(Me.TxtModelo)
        Me.tabModelo.Controls.Add(Me.LVModelos)
        Me.tabModelo.Controls.Add(Me.Label21)
        Me.tabModelo.Controls.Add(Me.TxtModeloID)
        Me.tabModelo.Controls.Add(Me.Label22)
        Me.tabModelo.Controls.Add(Me.CboMarcas)
        Me.tabModelo.Controls.Add(Me.Label23)
        Me.tabModelo.Name = "tabModelo"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TxtModelo
        '
        resources.ApplyResources(Me.TxtModelo, "TxtModelo")
        Me.TxtModelo.BackColor = System.Drawing.SystemColors.Window
        Me.TxtModelo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtModelo.Name = "TxtModelo"
        '
        'LVModelos
        '
        resources.ApplyResources(Me.LVModelos, "LVModelos")
        Me.LVModelos.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.LVModelos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5})
        Me.LVModelos.FullRowSelect = True
        Me.LVModelos.HideSelection = False
        Me.LVModelos.MultiSelect = False
        Me.LVModelos.Name = "LVModelos"
        Me.LVModelos.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.LVModelos.UseCompatibleStateImageBehavior = False
        Me.LVModelos.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        '
        'ColumnHeader5
        '
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'TxtModeloID
        '
        resources.ApplyResources(Me.TxtModeloID, "TxtModeloID")
        Me.TxtModeloID.BackColor = System.Drawing.SystemColors.Control
        Me.TxtModeloID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtModeloID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtModeloID.Name = "TxtModeloID"
        Me.TxtModeloID.ReadOnly = True
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'CboMarcas
        '
        resources.ApplyResources(Me.CboMarcas, "CboMarcas")
        Me.CboMarcas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMarcas.Name = "CboMarcas"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'FrmVeiculosModelo
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.TabControl)
        Me.Name = "FrmVeiculosModelo"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabMarca.ResumeLayout(False)
        Me.tabMarca.PerformLayout()
        Me.tabModelo.ResumeLayout(False)
        Me.tabModelo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabMarca As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LVMarcas As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TxtMarca As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtMarcaID As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tabModelo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtModelo As System.Windows.Forms.TextBox
    Friend WithEvents LVModelos As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtModeloID As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CboMarcas As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents BtnListaMarcas As System.Windows.Forms.Button
End Class
