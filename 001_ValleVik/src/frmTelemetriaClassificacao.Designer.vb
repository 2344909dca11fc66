<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTelemetriaClassificacao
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTelemetriaClassificacao))
        Me.TrackBar = New DevExpress.XtraEditors.RangeTrackBarControl()
        Me.SpinEditRuim = New DevExpress.XtraEditors.SpinEdit()
        Me.LblNome3 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEditMedio = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEditBom = New DevExpress.XtraEditors.SpinEdit()
        Me.LblBom = New DevExpress.XtraEditors.LabelControl()
        Me.LblNome1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblNome2 = New DevExpress.XtraEditors.LabelControl()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblMedio = New DevExpress.XtraEditors.LabelControl()
        Me.LblRuim = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblLimiteRuim = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditRuim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditMedio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrackBar
        '
        resources.ApplyResources(Me.TrackBar, "TrackBar")
        Me.TrackBar.Name = "TrackBar"
        Me.TrackBar.Properties.AccessibleDescription = resources.GetString("TrackBar.Properties.AccessibleDescription")
        Me.TrackBar.Properties.AccessibleName = resources.GetString("TrackBar.Properties.AccessibleName")
        Me.TrackBar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TrackBar.Properties.HighlightSelectedRange = False
        Me.TrackBar.Properties.Maximum = 100
        Me.TrackBar.Properties.Orientation = CType(resources.GetObject("TrackBar.Properties.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBar.Properties.TickFrequency = 5
        Me.TrackBar.Value = New DevExpress.XtraEditors.Repository.TrackBarRange(30, 70)
        '
        'SpinEditRuim
        '
        resources.ApplyResources(Me.SpinEditRuim, "SpinEditRuim")
        Me.SpinEditRuim.Name = "SpinEditRuim"
        Me.SpinEditRuim.Properties.AccessibleDescription = resources.GetString("SpinEditRuim.Properties.AccessibleDescription")
        Me.SpinEditRuim.Properties.AccessibleName = resources.GetString("SpinEditRuim.Properties.AccessibleName")
        Me.SpinEditRuim.Properties.Appearance.BackColor = CType(resources.GetObject("SpinEditRuim.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.SpinEditRuim.Properties.Appearance.Font = CType(resources.GetObject("SpinEditRuim.Properties.Appearance.Font"), System.Drawing.Font)
        Me.SpinEditRuim.Properties.Appearance.GradientMode = CType(resources.GetObject("SpinEditRuim.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SpinEditRuim.Properties.Appearance.Image = CType(resources.GetObject("SpinEditRuim.Properties.Appearance.Image"), System.Drawing.Image)
        Me.SpinEditRuim.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEditRuim.Properties.Appearance.Options.UseFont = True
        Me.SpinEditRuim.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditRuim.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditRuim.Properties.AutoHeight = CType(resources.GetObject("SpinEditRuim.Properties.AutoHeight"), Boolean)
        Me.SpinEditRuim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEditRuim.Properties.IsFloatValue = False
        Me.SpinEditRuim.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEditRuim.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEditRuim.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEditRuim.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEditRuim.Properties.Mask.EditMask = resources.GetString("SpinEditRuim.Properties.Mask.EditMask")
        Me.SpinEditRuim.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEditRuim.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEditRuim.Properties.Mask.MaskType = CType(resources.GetObject("SpinEditRuim.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEditRuim.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEditRuim.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEditRuim.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEditRuim.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEditRuim.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEditRuim.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEditRuim.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEditRuim.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEditRuim.Properties.NullValuePrompt = resources.GetString("SpinEditRuim.Properties.NullValuePrompt")
        Me.SpinEditRuim.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEditRuim.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LblNome3
        '
        resources.ApplyResources(Me.LblNome3, "LblNome3")
        Me.LblNome3.Appearance.DisabledImage = CType(resources.GetObject("LblNome3.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblNome3.Appearance.Font = CType(resources.GetObject("LblNome3.Appearance.Font"), System.Drawing.Font)
        Me.LblNome3.Appearance.GradientMode = CType(resources.GetObject("LblNome3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblNome3.Appearance.HoverImage = CType(resources.GetObject("LblNome3.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblNome3.Appearance.Image = CType(resources.GetObject("LblNome3.Appearance.Image"), System.Drawing.Image)
        Me.LblNome3.Appearance.PressedImage = CType(resources.GetObject("LblNome3.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblNome3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblNome3.Name = "LblNome3"
        '
        'SpinEditMedio
        '
        resources.ApplyResources(Me.SpinEditMedio, "SpinEditMedio")
        Me.SpinEditMedio.Name = "SpinEditMedio"
        Me.SpinEditMedio.Properties.AccessibleDescription = resources.GetString("SpinEditMedio.Properties.AccessibleDescription")
        Me.SpinEditMedio.Properties.AccessibleName = resources.GetString("SpinEditMedio.Properties.AccessibleName")
        Me.SpinEditMedio.Properties.Appearance.BackColor = CType(resources.GetObject("SpinEditMedio.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.SpinEditMedio.Properties.Appearance.Font = CType(resources.GetObject("SpinEditMedio.Properties.Appearance.Font"), System.Drawing.Font)
        Me.SpinEditMedio.Properties.Appearance.GradientMode = CType(resources.GetObject("SpinEditMedio.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SpinEditMedio.Properties.Appearance.Image = CType(resources.GetObject("SpinEditMedio.Properties.Appearance.Image"), System.Drawing.Image)
        Me.SpinEditMedio.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEditMedio.Properties.Appearance.Options.UseFont = True
        Me.SpinEditMedio.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditMedio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditMedio.Properties.AutoHeight = CType(resources.GetObject("SpinEditMedio.Properties.AutoHeight"), Boolean)
        Me.SpinEditMedio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEditMedio.Properties.IsFloatValue = False
        Me.SpinEditMedio.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEditMedio.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEditMedio.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEditMedio.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEditMedio.Properties.Mask.EditMask = resources.GetString("SpinEditMedio.Properties.Mask.EditMask")
        Me.SpinEditMedio.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEditMedio.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEditMedio.Properties.Mask.MaskType = CType(resources.GetObject("SpinEditMedio.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEditMedio.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEditMedio.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEditMedio.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEditMedio.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEditMedio.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEditMedio.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEditMedio.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEditMedio.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEditMedio.Properties.NullValuePrompt = resources.GetString("SpinEditMedio.Properties.NullValuePrompt")
        Me.SpinEditMedio.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEditMedio.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEditBom
        '
        resources.ApplyResources(Me.SpinEditBom, "SpinEditBom")
        Me.SpinEditBom.Name = "SpinEditBom"
        Me.SpinEditBom.Properties.AccessibleDescription = resources.GetString("SpinEditBom.Properties.AccessibleDescription")
        Me.SpinEditBom.Properties.AccessibleName = resources.GetString("SpinEditBom.Properties.AccessibleName")
        Me.SpinEditBom.Properties.Appearance.BackColor = CType(resources.GetObject("SpinEditBom.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.SpinEditBom.Properties.Appearance.Font = CType(resources.GetObject("SpinEditBom.Properties.Appearance.Font"), System.Drawing.Font)
        Me.SpinEditBom.Properties.Appearance.GradientMode = CType(resources.GetObject("SpinEditBom.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SpinEditBom.Properties.Appearance.Image = CType(resources.GetObject("SpinEditBom.Properties.Appearance.Image"), System.Drawing.Image)
        Me.SpinEditBom.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEditBom.Properties.Appearance.Options.UseFont = True
        Me.SpinEditBom.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditBom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinEditBom.Properties.AutoHeight = CType(resources.GetObject("SpinEditBom.Properties.AutoHeight"), Boolean)
        Me.SpinEditBom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEditBom.Properties.IsFloatValue = False
        Me.SpinEditBom.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEditBom.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEditBom.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEditBom.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEditBom.Properties.Mask.EditMask = resources.GetString("SpinEditBom.Properties.Mask.EditMask")
        Me.SpinEditBom.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEditBom.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEditBom.Properties.Mask.MaskType = CType(resources.GetObject("SpinEditBom.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEditBom.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEditBom.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEditBom.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEditBom.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEditBom.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEditBom.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEditBom.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEditBom.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEditBom.Properties.NullValuePrompt = resources.GetString("SpinEditBom.Properties.NullValuePrompt")
        Me.SpinEditBom.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEditBom.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LblBom
        '
        resources.ApplyResources(Me.LblBom, "LblBom")
        Me.LblBom.Appearance.BackColor = CType(resources.GetObject("LblBom.Appearance.BackColor"), System.Drawing.Color)
        Me.LblBom.Appearance.DisabledImage = CType(resources.GetObject("LblBom.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblBom.Appearance.Font = CType(resources.GetObject("LblBom.Appearance.Font"), System.Drawing.Font)
        Me.LblBom.Appearance.GradientMode = CType(resources.GetObject("LblBom.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblBom.Appearance.HoverImage = CType(resources.GetObject("LblBom.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblBom.Appearance.Image = CType(resources.GetObject("LblBom.Appearance.Image"), System.Drawing.Image)
        Me.LblBom.Appearance.PressedImage = CType(resources.GetObject("LblBom.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblBom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblBom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LblBom.Name = "LblBom"
        '
        'LblNome1
        '
        resources.ApplyResources(Me.LblNome1, "LblNome1")
        Me.LblNome1.Appearance.DisabledImage = CType(resources.GetObject("LblNome1.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblNome1.Appearance.Font = CType(resources.GetObject("LblNome1.Appearance.Font"), System.Drawing.Font)
        Me.LblNome1.Appearance.GradientMode = CType(resources.GetObject("LblNome1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblNome1.Appearance.HoverImage = CType(resources.GetObject("LblNome1.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblNome1.Appearance.Image = CType(resources.GetObject("LblNome1.Appearance.Image"), System.Drawing.Image)
        Me.LblNome1.Appearance.PressedImage = CType(resources.GetObject("LblNome1.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblNome1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblNome1.Name = "LblNome1"
        '
        'LblNome2
        '
        resources.ApplyResources(Me.LblNome2, "LblNome2")
        Me.LblNome2.Appearance.DisabledImage = CType(resources.GetObject("LblNome2.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblNome2.Appearance.Font = CType(resources.GetObject("LblNome2.Appearance.Font"), System.Drawing.Font)
        Me.LblNome2.Appearance.GradientMode = CType(resources.GetObject("LblNome2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblNome2.Appearance.HoverImage = CType(resources.GetObject("LblNome2.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblNome2.Appearance.Image = CType(resources.GetObject("LblNome2.Appearance.Image"), System.Drawing.Image)
        Me.LblNome2.Appearance.PressedImage = CType(resources.GetObject("LblNome2.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblNome2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblNome2.Name = "LblNome2"
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        resources.ApplyResources(Me.RectangleShape1, "RectangleShape1")
        Me.RectangleShape1.Name = "RectangleShape1"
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
        'BtnSalvar
        '
        resources.ApplyResources(Me.BtnSalvar, "BtnSalvar")
        Me.BtnSalvar.ImageIndex = 2
        Me.BtnSalvar.ImageList = Me.ImageListToolBar
        Me.BtnSalvar.Name = "BtnSalvar"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.LightGreen
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Name = "Label3"
        '
        'LblMedio
        '
        resources.ApplyResources(Me.LblMedio, "LblMedio")
        Me.LblMedio.Appearance.BackColor = CType(resources.GetObject("LblMedio.Appearance.BackColor"), System.Drawing.Color)
        Me.LblMedio.Appearance.DisabledImage = CType(resources.GetObject("LblMedio.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblMedio.Appearance.Font = CType(resources.GetObject("LblMedio.Appearance.Font"), System.Drawing.Font)
        Me.LblMedio.Appearance.GradientMode = CType(resources.GetObject("LblMedio.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblMedio.Appearance.HoverImage = CType(resources.GetObject("LblMedio.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblMedio.Appearance.Image = CType(resources.GetObject("LblMedio.Appearance.Image"), System.Drawing.Image)
        Me.LblMedio.Appearance.PressedImage = CType(resources.GetObject("LblMedio.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblMedio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblMedio.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LblMedio.Name = "LblMedio"
        '
        'LblRuim
        '
        resources.ApplyResources(Me.LblRuim, "LblRuim")
        Me.LblRuim.Appearance.BackColor = CType(resources.GetObject("LblRuim.Appearance.BackColor"), System.Drawing.Color)
        Me.LblRuim.Appearance.DisabledImage = CType(resources.GetObject("LblRuim.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblRuim.Appearance.Font = CType(resources.GetObject("LblRuim.Appearance.Font"), System.Drawing.Font)
        Me.LblRuim.Appearance.GradientMode = CType(resources.GetObject("LblRuim.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblRuim.Appearance.HoverImage = CType(resources.GetObject("LblRuim.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblRuim.Appearance.Image = CType(resources.GetObject("LblRuim.Appearance.Image"), System.Drawing.Image)
        Me.LblRuim.Appearance.PressedImage = CType(resources.GetObject("LblRuim.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblRuim.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblRuim.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LblRuim.Name = "LblRuim"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'LabelControl3
        '
        resources.ApplyResources(Me.LabelControl3, "LabelControl3")
        Me.LabelControl3.Appearance.DisabledImage = CType(resources.GetObject("LabelControl3.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl3.Appearance.GradientMode = CType(resources.GetObject("LabelControl3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl3.Appearance.HoverImage = CType(resources.GetObject("LabelControl3.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl3.Appearance.Image = CType(resources.GetObject("LabelControl3.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl3.Appearance.PressedImage = CType(resources.GetObject("LabelControl3.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Name = "LabelControl3"
        '
        'LabelControl4
        '
        resources.ApplyResources(Me.LabelControl4, "LabelControl4")
        Me.LabelControl4.Appearance.DisabledImage = CType(resources.GetObject("LabelControl4.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl4.Appearance.GradientMode = CType(resources.GetObject("LabelControl4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl4.Appearance.HoverImage = CType(resources.GetObject("LabelControl4.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl4.Appearance.Image = CType(resources.GetObject("LabelControl4.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl4.Appearance.PressedImage = CType(resources.GetObject("LabelControl4.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.Name = "LabelControl4"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Appearance.DisabledImage = CType(resources.GetObject("LabelControl1.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.ForeColor = CType(resources.GetObject("LabelControl1.Appearance.ForeColor"), System.Drawing.Color)
        Me.LabelControl1.Appearance.GradientMode = CType(resources.GetObject("LabelControl1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl1.Appearance.HoverImage = CType(resources.GetObject("LabelControl1.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.Image = CType(resources.GetObject("LabelControl1.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl1.Appearance.PressedImage = CType(resources.GetObject("LabelControl1.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Name = "LabelControl1"
        '
        'LblLimiteRuim
        '
        resources.ApplyResources(Me.LblLimiteRuim, "LblLimiteRuim")
        Me.LblLimiteRuim.Appearance.DisabledImage = CType(resources.GetObject("LblLimiteRuim.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LblLimiteRuim.Appearance.ForeColor = CType(resources.GetObject("LblLimiteRuim.Appearance.ForeColor"), System.Drawing.Color)
        Me.LblLimiteRuim.Appearance.GradientMode = CType(resources.GetObject("LblLimiteRuim.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LblLimiteRuim.Appearance.HoverImage = CType(resources.GetObject("LblLimiteRuim.Appearance.HoverImage"), System.Drawing.Image)
        Me.LblLimiteRuim.Appearance.Image = CType(resources.GetObject("LblLimiteRuim.Appearance.Image"), System.Drawing.Image)
        Me.LblLimiteRuim.Appearance.PressedImage = CType(resources.GetObject("LblLimiteRuim.Appearance.PressedImage"), System.Drawing.Image)
        Me.LblLimiteRuim.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblLimiteRuim.Name = "LblLimiteRuim"
        '
        'FrmTelemetriaClassificacao
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LblLimiteRuim)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblRuim)
        Me.Controls.Add(Me.LblMedio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.SpinEditRuim)
        Me.Controls.Add(Me.LblNome3)
        Me.Controls.Add(Me.SpinEditMedio)
        Me.Controls.Add(Me.SpinEditBom)
        Me.Controls.Add(Me.LblBom)
        Me.Controls.Add(Me.LblNome1)
        Me.Controls.Add(Me.LblNome2)
        Me.Controls.Add(Me.TrackBar)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTelemetriaClassificacao"
        CType(Me.TrackBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditRuim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditMedio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackBar As DevExpress.XtraEditors.RangeTrackBarControl
    Friend WithEvents SpinEditRuim As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblNome3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditMedio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditBom As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblBom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblNome1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblNome2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents BtnSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblMedio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRuim As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblLimiteRuim As DevExpress.XtraEditors.LabelControl
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
