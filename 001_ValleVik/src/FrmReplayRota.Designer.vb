<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReplayRota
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

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents TxtRota As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CboRisco As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CboPedagio As System.Windows.Forms.ComboBox
    Friend WithEvents CboTransMode As system.windows.forms.combobox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReplayRota))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.TxtRota = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CboRisco = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboPedagio = New System.Windows.Forms.ComboBox()
        Me.CboTransMode = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.SuspendLayout()
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TxtDescricao
        '
        resources.ApplyResources(Me.TxtDescricao, "TxtDescricao")
        Me.TxtDescricao.Name = "TxtDescricao"
        '
        'TxtRota
        '
        resources.ApplyResources(Me.TxtRota, "TxtRota")
        Me.TxtRota.Name = "TxtRota"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'LblCodigo
        '
        resources.ApplyResources(Me.LblCodigo, "LblCodigo")
        Me.LblCodigo.Name = "LblCodigo"
        '
        'LblDate
        '
        resources.ApplyResources(Me.LblDate, "LblDate")
        Me.LblDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDate.Name = "LblDate"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'CboRisco
        '
        resources.ApplyResources(Me.CboRisco, "CboRisco")
        Me.CboRisco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboRisco.Name = "CboRisco"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'CboPedagio
        '
        resources.ApplyResources(Me.CboPedagio, "CboPedagio")
        Me.CboPedagio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPedagio.Name = "CboPedagio"
        '
        'CboTransMode
        '
        resources.ApplyResources(Me.CboTransMode, "CboTransMode")
        Me.CboTransMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTransMode.Name = "CboTransMode"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Salvar24x24.ico")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbGravar})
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
        'tbbGravar
        '
        resources.ApplyResources(Me.tbbGravar, "tbbGravar")
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        '
        'FrmReplayRota
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.CboRisco)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CboPedagio)
        Me.Controls.Add(Me.CboTransMode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtDescricao)
        Me.Controls.Add(Me.TxtRota)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblCodigo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmReplayRota"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
