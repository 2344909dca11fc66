<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPDRFind
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPDRFind))
        Me.txtUF = New System.Windows.Forms.TextBox()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtNum = New System.Windows.Forms.TextBox()
        Me.ListViewGeo = New System.Windows.Forms.ListView()
        Me.chGeoRua = New System.Windows.Forms.ColumnHeader()
        Me.chGeoCep = New System.Windows.Forms.ColumnHeader()
        Me.chGeoBairro = New System.Windows.Forms.ColumnHeader()
        Me.chGeoCidade = New System.Windows.Forms.ColumnHeader()
        Me.chGeoUF = New System.Windows.Forms.ColumnHeader()
        Me.chGeoPais = New System.Windows.Forms.ColumnHeader()
        Me.chGeoLat = New System.Windows.Forms.ColumnHeader()
        Me.chGeoLon = New System.Windows.Forms.ColumnHeader()
        Me.txtCidade = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRua = New System.Windows.Forms.TextBox()
        Me.pnlBack = New System.Windows.Forms.Panel()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCEP = New System.Windows.Forms.TextBox()
        Me.txtPais = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSelecionar = New System.Windows.Forms.Button()
        Me.btnListarGeo = New System.Windows.Forms.Button()
        Me.pnlBack.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUF
        '
        resources.ApplyResources(Me.txtUF, "txtUF")
        Me.txtUF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUF.Name = "txtUF"
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'txtNum
        '
        resources.ApplyResources(Me.txtNum, "txtNum")
        Me.txtNum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum.Name = "txtNum"
        '
        'ListViewGeo
        '
        resources.ApplyResources(Me.ListViewGeo, "ListViewGeo")
        Me.ListViewGeo.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListViewGeo.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListViewGeo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chGeoRua, Me.chGeoCep, Me.chGeoBairro, Me.chGeoCidade, Me.chGeoUF, Me.chGeoPais, Me.chGeoLat, Me.chGeoLon})
        Me.ListViewGeo.FullRowSelect = True
        Me.ListViewGeo.HideSelection = False
        Me.ListViewGeo.MultiSelect = False
        Me.ListViewGeo.Name = "ListViewGeo"
        Me.ListViewGeo.UseCompatibleStateImageBehavior = False
        Me.ListViewGeo.View = System.Windows.Forms.View.Details
        '
        'chGeoRua
        '
        resources.ApplyResources(Me.chGeoRua, "chGeoRua")
        '
        'chGeoCep
        '
        resources.ApplyResources(Me.chGeoCep, "chGeoCep")
        '
        'chGeoBairro
        '
        resources.ApplyResources(Me.chGeoBairro, "chGeoBairro")
        '
        'chGeoCidade
        '
        resources.ApplyResources(Me.chGeoCidade, "chGeoCidade")
        '
        'chGeoUF
        '
        resources.ApplyResources(Me.chGeoUF, "chGeoUF")
        '
        'chGeoPais
        '
        resources.ApplyResources(Me.chGeoPais, "chGeoPais")
        '
        'chGeoLat
        '
        resources.ApplyResources(Me.chGeoLat, "chGeoLat")
        '
        'chGeoLon
        '
        resources.ApplyResources(Me.chGeoLon, "chGeoLon")
        '
        'txtCidade
        '
        resources.ApplyResources(Me.txtCidade, "txtCidade")
        Me.txtCidade.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Name = "txtCidade"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtRua
        '
        resources.ApplyResources(Me.txtRua, "txtRua")
        Me.txtRua.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRua.Name = "txtRua"
        '
        'pnlBack
        '
        resources.ApplyResources(Me.pnlBack, "pnlBack")
        Me.pnlBack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBack.Controls.Add(Me.lblHelp)
        Me.pnlBack.Controls.Add(Me.PictureBox1)
        Me.pnlBack.Name = "pnlBack"
        '
        'lblHelp
        '
        resources.ApplyResources(Me.lblHelp, "lblHelp")
        Me.lblHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHelp.Name = "lblHelp"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.TabStop = True
        '
        'tbbSair
        '
        resources.ApplyResources(Me.tbbSair, "tbbSair")
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtCEP
        '
        resources.ApplyResources(Me.txtCEP, "txtCEP")
        Me.txtCEP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCEP.Name = "txtCEP"
        '
        'txtPais
        '
        resources.ApplyResources(Me.txtPais, "txtPais")
        Me.txtPais.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPais.Name = "txtPais"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'btnSelecionar
        '
        resources.ApplyResources(Me.btnSelecionar, "btnSelecionar")
        Me.btnSelecionar.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelecionar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSelecionar.ForeColor = System.Drawing.Color.Black
        Me.btnSelecionar.Name = "btnSelecionar"
        Me.btnSelecionar.UseVisualStyleBackColor = True
        '
        'btnListarGeo
        '
        resources.ApplyResources(Me.btnListarGeo, "btnListarGeo")
        Me.btnListarGeo.BackColor = System.Drawing.SystemColors.Control
        Me.btnListarGeo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnListarGeo.ForeColor = System.Drawing.Color.Black
        Me.btnListarGeo.Image = My.Resources.Resources.Abaixo
        Me.btnListarGeo.Name = "btnListarGeo"
        Me.btnListarGeo.UseVisualStyleBackColor = True
        '
        'FrmPDRFind
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCEP)
        Me.Controls.Add(Me.txtUF)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNum)
        Me.Controls.Add(Me.txtCidade)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtRua)
        Me.Controls.Add(Me.btnSelecionar)
        Me.Controls.Add(Me.btnListarGeo)
        Me.Controls.Add(Me.ListViewGeo)
        Me.Controls.Add(Me.pnlBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPDRFind"
        Me.pnlBack.ResumeLayout(False)
        Me.pnlBack.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtUF As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents btnListarGeo As System.Windows.Forms.Button
    Friend WithEvents ListViewGeo As System.Windows.Forms.ListView
    Friend WithEvents chGeoRua As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeoCep As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeoBairro As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeoCidade As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeoUF As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeoLat As System.Windows.Forms.ColumnHeader
    Friend WithEvents chGeoLon As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRua As System.Windows.Forms.TextBox
    Friend WithEvents pnlBack As System.Windows.Forms.Panel
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents btnSelecionar As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCEP As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chGeoPais As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtPais As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
