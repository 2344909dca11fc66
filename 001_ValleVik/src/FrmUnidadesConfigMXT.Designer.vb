<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesConfigMXT
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'É possível modificá-lo usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigMXT))
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl2 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl3 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl4 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl5 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl6 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl7 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl7 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl8 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl8 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl9 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl9 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl10 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl10 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl11 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl11 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.SplitContainerControl12 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.VGridControl12 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.XtraTabCtrl = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.DSHelios = New DSHelios()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.VGridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.VGridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.VGridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl5.SuspendLayout()
        CType(Me.VGridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl6.SuspendLayout()
        CType(Me.VGridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl7.SuspendLayout()
        CType(Me.VGridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl8.SuspendLayout()
        CType(Me.VGridControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl9.SuspendLayout()
        CType(Me.VGridControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl10.SuspendLayout()
        CType(Me.VGridControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl11.SuspendLayout()
        CType(Me.VGridControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl12.SuspendLayout()
        CType(Me.VGridControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabCtrl.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        Me.XtraTabPage11.SuspendLayout()
        Me.XtraTabPage12.SuspendLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        resources.ApplyResources(Me.SplitContainerControl1, "SplitContainerControl1")
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl1.Panel1, "SplitContainerControl1.Panel1")
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.VGridControl1)
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl1.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl1.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl1.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl1.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl1.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl1.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl1.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl1.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl1.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl1.Panel2, "SplitContainerControl1.Panel2")
        Me.SplitContainerControl1.SplitterPosition = 75
        '
        'VGridControl1
        '
        resources.ApplyResources(Me.VGridControl1, "VGridControl1")
        Me.VGridControl1.Name = "VGridControl1"
        '
        'SplitContainerControl2
        '
        resources.ApplyResources(Me.SplitContainerControl2, "SplitContainerControl2")
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl2.Panel1, "SplitContainerControl2.Panel1")
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.VGridControl2)
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl2.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl2.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl2.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl2.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl2.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl2.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl2.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl2.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl2.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl2.Panel2, "SplitContainerControl2.Panel2")
        Me.SplitContainerControl2.SplitterPosition = 75
        '
        'VGridControl2
        '
        resources.ApplyResources(Me.VGridControl2, "VGridControl2")
        Me.VGridControl2.Name = "VGridControl2"
        '
        'SplitContainerControl3
        '
        resources.ApplyResources(Me.SplitContainerControl3, "SplitContainerControl3")
        Me.SplitContainerControl3.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl3.Panel1, "SplitContainerControl3.Panel1")
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.VGridControl3)
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl3.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl3.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl3.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl3.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl3.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl3.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl3.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl3.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl3.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl3.Panel2, "SplitContainerControl3.Panel2")
        Me.SplitContainerControl3.SplitterPosition = 75
        '
        'VGridControl3
        '
        resources.ApplyResources(Me.VGridControl3, "VGridControl3")
        Me.VGridControl3.Name = "VGridControl3"
        '
        'SplitContainerControl4
        '
        resources.ApplyResources(Me.SplitContainerControl4, "SplitContainerControl4")
        Me.SplitContainerControl4.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl4.Panel1, "SplitContainerControl4.Panel1")
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.VGridControl4)
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl4.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl4.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl4.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl4.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl4.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl4.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl4.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl4.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl4.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl4.Panel2, "SplitContainerControl4.Panel2")
        Me.SplitContainerControl4.SplitterPosition = 75
        '
        'VGridControl4
        '
        resources.ApplyResources(Me.VGridControl4, "VGridControl4")
        Me.VGridControl4.Name = "VGridControl4"
        '
        'SplitContainerControl5
        '
        resources.ApplyResources(Me.SplitContainerControl5, "SplitContainerControl5")
        Me.SplitContainerControl5.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl5.Horizontal = False
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        '
        'SplitContainerControl5.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl5.Panel1, "SplitContainerControl5.Panel1")
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.VGridControl5)
        '
        'SplitContainerControl5.Panel2
        '
        Me.SplitContainerControl5.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl5.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl5.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl5.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl5.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl5.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl5.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl5.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl5.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl5.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl5.Panel2, "SplitContainerControl5.Panel2")
        Me.SplitContainerControl5.SplitterPosition = 75
        '
        'VGridControl5
        '
        resources.ApplyResources(Me.VGridControl5, "VGridControl5")
        Me.VGridControl5.Name = "VGridControl5"
        '
        'SplitContainerControl6
        '
        resources.ApplyResources(Me.SplitContainerControl6, "SplitContainerControl6")
        Me.SplitContainerControl6.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl6.Horizontal = False
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl6.Panel1, "SplitContainerControl6.Panel1")
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.VGridControl6)
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl6.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl6.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl6.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl6.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl6.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl6.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl6.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl6.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl6.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl6.Panel2, "SplitContainerControl6.Panel2")
        Me.SplitContainerControl6.SplitterPosition = 75
        '
        'VGridControl6
        '
        resources.ApplyResources(Me.VGridControl6, "VGridControl6")
        Me.VGridControl6.Name = "VGridControl6"
        '
        'SplitContainerControl7
        '
        resources.ApplyResources(Me.SplitContainerControl7, "SplitContainerControl7")
        Me.SplitContainerControl7.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl7.Horizontal = False
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        '
        'SplitContainerControl7.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl7.Panel1, "SplitContainerControl7.Panel1")
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.VGridControl7)
        '
        'SplitContainerControl7.Panel2
        '
        Me.SplitContainerControl7.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl7.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl7.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl7.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl7.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl7.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl7.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl7.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl7.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl7.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl7.Panel2, "SplitContainerControl7.Panel2")
        Me.SplitContainerControl7.SplitterPosition = 75
        '
        'VGridControl7
        '
        resources.ApplyResources(Me.VGridControl7, "VGridControl7")
        Me.VGridControl7.Name = "VGridControl7"
        '
        'SplitContainerControl8
        '
        resources.ApplyResources(Me.SplitContainerControl8, "SplitContainerControl8")
        Me.SplitContainerControl8.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl8.Horizontal = False
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        '
        'SplitContainerControl8.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl8.Panel1, "SplitContainerControl8.Panel1")
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.VGridControl8)
        '
        'SplitContainerControl8.Panel2
        '
        Me.SplitContainerControl8.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl8.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl8.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl8.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl8.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl8.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl8.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl8.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl8.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl8.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl8.Panel2, "SplitContainerControl8.Panel2")
        Me.SplitContainerControl8.SplitterPosition = 75
        '
        'VGridControl8
        '
        resources.ApplyResources(Me.VGridControl8, "VGridControl8")
        Me.VGridControl8.Name = "VGridControl8"
        '
        'SplitContainerControl9
        '
        resources.ApplyResources(Me.SplitContainerControl9, "SplitContainerControl9")
        Me.SplitContainerControl9.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl9.Horizontal = False
        Me.SplitContainerControl9.Name = "SplitContainerControl9"
        '
        'SplitContainerControl9.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl9.Panel1, "SplitContainerControl9.Panel1")
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.VGridControl9)
        '
        'SplitContainerControl9.Panel2
        '
        Me.SplitContainerControl9.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl9.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl9.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl9.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl9.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl9.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl9.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl9.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl9.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl9.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl9.Panel2, "SplitContainerControl9.Panel2")
        Me.SplitContainerControl9.SplitterPosition = 75
        '
        'VGridControl9
        '
        resources.ApplyResources(Me.VGridControl9, "VGridControl9")
        Me.VGridControl9.Name = "VGridControl9"
        '
        'SplitContainerControl10
        '
        resources.ApplyResources(Me.SplitContainerControl10, "SplitContainerControl10")
        Me.SplitContainerControl10.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl10.Horizontal = False
        Me.SplitContainerControl10.Name = "SplitContainerControl10"
        '
        'SplitContainerControl10.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl10.Panel1, "SplitContainerControl10.Panel1")
        Me.SplitContainerControl10.Panel1.Controls.Add(Me.VGridControl10)
        '
        'SplitContainerControl10.Panel2
        '
        Me.SplitContainerControl10.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl10.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl10.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl10.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl10.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl10.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl10.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl10.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl10.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl10.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl10.Panel2, "SplitContainerControl10.Panel2")
        Me.SplitContainerControl10.SplitterPosition = 75
        '
        'VGridControl10
        '
        resources.ApplyResources(Me.VGridControl10, "VGridControl10")
        Me.VGridControl10.Name = "VGridControl10"
        '
        'SplitContainerControl11
        '
        resources.ApplyResources(Me.SplitContainerControl11, "SplitContainerControl11")
        Me.SplitContainerControl11.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl11.Horizontal = False
        Me.SplitContainerControl11.Name = "SplitContainerControl11"
        '
        'SplitContainerControl11.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl11.Panel1, "SplitContainerControl11.Panel1")
        Me.SplitContainerControl11.Panel1.Controls.Add(Me.VGridControl11)
        '
        'SplitContainerControl11.Panel2
        '
        Me.SplitContainerControl11.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl11.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl11.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl11.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl11.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl11.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl11.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl11.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl11.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl11.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl11.Panel2, "SplitContainerControl11.Panel2")
        Me.SplitContainerControl11.SplitterPosition = 75
        '
        'VGridControl11
        '
        resources.ApplyResources(Me.VGridControl11, "VGridControl11")
        Me.VGridControl11.Name = "VGridControl11"
        '
        'SplitContainerControl12
        '
        resources.ApplyResources(Me.SplitContainerControl12, "SplitContainerControl12")
        Me.SplitContainerControl12.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl12.Horizontal = False
        Me.SplitContainerControl12.Name = "SplitContainerControl12"
        '
        'SplitContainerControl12.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl12.Panel1, "SplitContainerControl12.Panel1")
        Me.SplitContainerControl12.Panel1.Controls.Add(Me.VGridControl12)
        '
        'SplitContainerControl12.Panel2
        '
        Me.SplitContainerControl12.Panel2.Appearance.BackColor = CType(resources.GetObject("SplitContainerControl12.Panel2.Appearance.BackColor"), System.Drawing.Color)
        Me.SplitContainerControl12.Panel2.Appearance.ForeColor = CType(resources.GetObject("SplitContainerControl12.Panel2.Appearance.ForeColor"), System.Drawing.Color)
        Me.SplitContainerControl12.Panel2.Appearance.GradientMode = CType(resources.GetObject("SplitContainerControl12.Panel2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SplitContainerControl12.Panel2.Appearance.Image = CType(resources.GetObject("SplitContainerControl12.Panel2.Appearance.Image"), System.Drawing.Image)
        Me.SplitContainerControl12.Panel2.Appearance.Options.UseBackColor = True
        Me.SplitContainerControl12.Panel2.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.SplitContainerControl12.Panel2, "SplitContainerControl12.Panel2")
        Me.SplitContainerControl12.SplitterPosition = 75
        '
        'VGridControl12
        '
        resources.ApplyResources(Me.VGridControl12, "VGridControl12")
        Me.VGridControl12.Name = "VGridControl12"
        '
        'XtraTabCtrl
        '
        resources.ApplyResources(Me.XtraTabCtrl, "XtraTabCtrl")
        Me.XtraTabCtrl.Name = "XtraTabCtrl"
        Me.XtraTabCtrl.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabCtrl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage12})
        '
        'XtraTabPage1
        '
        resources.ApplyResources(Me.XtraTabPage1, "XtraTabPage1")
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        '
        'SimpleButton1
        '
        resources.ApplyResources(Me.SimpleButton1, "SimpleButton1")
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'XtraTabPage2
        '
        resources.ApplyResources(Me.XtraTabPage2, "XtraTabPage2")
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        '
        'SimpleButton2
        '
        resources.ApplyResources(Me.SimpleButton2, "SimpleButton2")
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'XtraTabPage3
        '
        resources.ApplyResources(Me.XtraTabPage3, "XtraTabPage3")
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage3.Controls.Add(Me.SplitContainerControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        '
        'SimpleButton3
        '
        resources.ApplyResources(Me.SimpleButton3, "SimpleButton3")
        Me.SimpleButton3.Name = "SimpleButton3"
        '
        'XtraTabPage4
        '
        resources.ApplyResources(Me.XtraTabPage4, "XtraTabPage4")
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton4)
        Me.XtraTabPage4.Controls.Add(Me.SplitContainerControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        '
        'SimpleButton4
        '
        resources.ApplyResources(Me.SimpleButton4, "SimpleButton4")
        Me.SimpleButton4.Name = "SimpleButton4"
        '
        'XtraTabPage5
        '
        resources.ApplyResources(Me.XtraTabPage5, "XtraTabPage5")
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage5.Controls.Add(Me.SplitContainerControl5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        '
        'SimpleButton5
        '
        resources.ApplyResources(Me.SimpleButton5, "SimpleButton5")
        Me.SimpleButton5.Name = "SimpleButton5"
        '
        'XtraTabPage6
        '
        resources.ApplyResources(Me.XtraTabPage6, "XtraTabPage6")
        Me.XtraTabPage6.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage6.Controls.Add(Me.SplitContainerControl6)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        '
        'SimpleButton6
        '
        resources.ApplyResources(Me.SimpleButton6, "SimpleButton6")
        Me.SimpleButton6.Name = "SimpleButton6"
        '
        'XtraTabPage7
        '
        resources.ApplyResources(Me.XtraTabPage7, "XtraTabPage7")
        Me.XtraTabPage7.Controls.Add(Me.SimpleButton7)
        Me.XtraTabPage7.Controls.Add(Me.SplitContainerControl7)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        '
        'SimpleButton7
        '
        resources.ApplyResources(Me.SimpleButton7, "SimpleButton7")
        Me.SimpleButton7.Name = "SimpleButton7"
        '
        'XtraTabPage8
        '
        resources.ApplyResources(Me.XtraTabPage8, "XtraTabPage8")
        Me.XtraTabPage8.Controls.Add(Me.SimpleButton8)
        Me.XtraTabPage8.Controls.Add(Me.SplitContainerControl8)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        '
        'SimpleButton8
        '
        resources.ApplyResources(Me.SimpleButton8, "SimpleButton8")
        Me.SimpleButton8.Name = "SimpleButton8"
        '
        'XtraTabPage9
        '
        resources.ApplyResources(Me.XtraTabPage9, "XtraTabPage9")
        Me.XtraTabPage9.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage9.Controls.Add(Me.SplitContainerControl9)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        '
        'SimpleButton9
        '
        resources.ApplyResources(Me.SimpleButton9, "SimpleButton9")
        Me.SimpleButton9.Name = "SimpleButton9"
        '
        'XtraTabPage10
        '
        resources.ApplyResources(Me.XtraTabPage10, "XtraTabPage10")
        Me.XtraTabPage10.Controls.Add(Me.SimpleButton10)
        Me.XtraTabPage10.Controls.Add(Me.SplitContainerControl10)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        '
        'SimpleButton10
        '
        resources.ApplyResources(Me.SimpleButton10, "SimpleButton10")
        Me.SimpleButton10.Name = "SimpleButton10"
        '
        'XtraTabPage11
        '
        resources.ApplyResources(Me.XtraTabPage11, "XtraTabPage11")
        Me.XtraTabPage11.Controls.Add(Me.SimpleButton11)
        Me.XtraTabPage11.Controls.Add(Me.SplitContainerControl11)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        '
        'SimpleButton11
        '
        resources.ApplyResources(Me.SimpleButton11, "SimpleButton11")
        Me.SimpleButton11.Name = "SimpleButton11"
        '
        'XtraTabPage12
        '
        resources.ApplyResources(Me.XtraTabPage12, "XtraTabPage12")
        Me.XtraTabPage12.Controls.Add(Me.SimpleButton12)
        Me.XtraTabPage12.Controls.Add(Me.SplitContainerControl12)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        '
        'SimpleButton12
        '
        resources.ApplyResources(Me.SimpleButton12, "SimpleButton12")
        Me.SimpleButton12.Name = "SimpleButton12"
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'FrmUnidadesConfigMXT
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.XtraTabCtrl)
        Me.Name = "FrmUnidadesConfigMXT"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.VGridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.VGridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.ResumeLayout(False)
        CType(Me.VGridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl5.ResumeLayout(False)
        CType(Me.VGridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.ResumeLayout(False)
        CType(Me.VGridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.ResumeLayout(False)
        CType(Me.VGridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.ResumeLayout(False)
        CType(Me.VGridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl9.ResumeLayout(False)
        CType(Me.VGridControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl10.ResumeLayout(False)
        CType(Me.VGridControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl11.ResumeLayout(False)
        CType(Me.VGridControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl12.ResumeLayout(False)
        CType(Me.VGridControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabCtrl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabCtrl.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage10.ResumeLayout(False)
        Me.XtraTabPage11.ResumeLayout(False)
        Me.XtraTabPage12.ResumeLayout(False)
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents XtraTabCtrl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage11 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage12 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DSHelios As DSHelios
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl2 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl3 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl4 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl4 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl5 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl5 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl6 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl6 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl7 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl7 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl8 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl8 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl9 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl9 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl10 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl10 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl11 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl11 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl12 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents VGridControl12 As DevExpress.XtraVerticalGrid.VGridControl

End Class
