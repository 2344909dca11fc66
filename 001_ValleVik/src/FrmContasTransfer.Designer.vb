<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmContasTransfer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContasTransfer))
        Me.CboContas = New System.Windows.Forms.ComboBox()
        Me.LVUnidades = New System.Windows.Forms.ListView()
        Me.chUnidadeBox = New System.Windows.Forms.ColumnHeader()
        Me.chUnidadeID = New System.Windows.Forms.ColumnHeader()
        Me.chUnidade = New System.Windows.Forms.ColumnHeader()
        Me.BtnTransferir = New DevExpress.XtraEditors.SimpleButton()
        Me.CboContas2 = New System.Windows.Forms.ComboBox()
        Me.LVUnidades2 = New System.Windows.Forms.ListView()
        Me.colUnidadeID2 = New System.Windows.Forms.ColumnHeader()
        Me.colUnidade2 = New System.Windows.Forms.ColumnHeader()
        Me.BtnTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNenhum = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'CboContas
        '
        resources.ApplyResources(Me.CboContas, "CboContas")
        Me.CboContas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboContas.FormattingEnabled = True
        Me.CboContas.Name = "CboContas"
        '
        'LVUnidades
        '
        resources.ApplyResources(Me.LVUnidades, "LVUnidades")
        Me.LVUnidades.CheckBoxes = True
        Me.LVUnidades.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chUnidadeBox, Me.chUnidadeID, Me.chUnidade})
        Me.LVUnidades.FullRowSelect = True
        Me.LVUnidades.HideSelection = False
        Me.LVUnidades.Name = "LVUnidades"
        Me.LVUnidades.UseCompatibleStateImageBehavior = False
        Me.LVUnidades.View = System.Windows.Forms.View.Details
        '
        'chUnidadeBox
        '
        resources.ApplyResources(Me.chUnidadeBox, "chUnidadeBox")
        '
        'chUnidadeID
        '
        resources.ApplyResources(Me.chUnidadeID, "chUnidadeID")
        '
        'chUnidade
        '
        resources.ApplyResources(Me.chUnidade, "chUnidade")
        '
        'BtnTransferir
        '
        resources.ApplyResources(Me.BtnTransferir, "BtnTransferir")
        Me.BtnTransferir.Appearance.Font = CType(resources.GetObject("BtnTransferir.Appearance.Font"), System.Drawing.Font)
        Me.BtnTransferir.Appearance.GradientMode = CType(resources.GetObject("BtnTransferir.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTransferir.Appearance.Image = CType(resources.GetObject("BtnTransferir.Appearance.Image"), System.Drawing.Image)
        Me.BtnTransferir.Appearance.Options.UseFont = True
        Me.BtnTransferir.Appearance.Options.UseTextOptions = True
        Me.BtnTransferir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnTransferir.Image = My.Resources.Resources.Direita
        Me.BtnTransferir.ImageLocation = CType(3, DevExpress.XtraEditors.ImageLocation)
        Me.BtnTransferir.Name = "BtnTransferir"
        '
        'CboContas2
        '
        resources.ApplyResources(Me.CboContas2, "CboContas2")
        Me.CboContas2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboContas2.FormattingEnabled = True
        Me.CboContas2.Name = "CboContas2"
        '
        'LVUnidades2
        '
        resources.ApplyResources(Me.LVUnidades2, "LVUnidades2")
        Me.LVUnidades2.CheckBoxes = True
        Me.LVUnidades2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colUnidadeID2, Me.colUnidade2})
        Me.LVUnidades2.FullRowSelect = True
        Me.LVUnidades2.HideSelection = False
        Me.LVUnidades2.Name = "LVUnidades2"
        Me.LVUnidades2.UseCompatibleStateImageBehavior = False
        Me.LVUnidades2.View = System.Windows.Forms.View.Details
        '
        'colUnidadeID2
        '
        resources.ApplyResources(Me.colUnidadeID2, "colUnidadeID2")
        '
        'colUnidade2
        '
        resources.ApplyResources(Me.colUnidade2, "colUnidade2")
        '
        'BtnTodos
        '
        resources.ApplyResources(Me.BtnTodos, "BtnTodos")
        Me.BtnTodos.Appearance.GradientMode = CType(resources.GetObject("BtnTodos.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTodos.Appearance.Image = CType(resources.GetObject("BtnTodos.Appearance.Image"), System.Drawing.Image)
        Me.BtnTodos.Appearance.Options.UseFont = True
        Me.BtnTodos.Appearance.Options.UseTextOptions = True
        Me.BtnTodos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnTodos.ImageLocation = CType(3, DevExpress.XtraEditors.ImageLocation)
        Me.BtnTodos.Name = "BtnTodos"
        '
        'BtnNenhum
        '
        resources.ApplyResources(Me.BtnNenhum, "BtnNenhum")
        Me.BtnNenhum.Appearance.GradientMode = CType(resources.GetObject("BtnNenhum.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnNenhum.Appearance.Image = CType(resources.GetObject("BtnNenhum.Appearance.Image"), System.Drawing.Image)
        Me.BtnNenhum.Appearance.Options.UseFont = True
        Me.BtnNenhum.Appearance.Options.UseTextOptions = True
        Me.BtnNenhum.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnNenhum.ImageLocation = CType(3, DevExpress.XtraEditors.ImageLocation)
        Me.BtnNenhum.Name = "BtnNenhum"
        '
        'FrmContasTransfer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnNenhum)
        Me.Controls.Add(Me.BtnTodos)
        Me.Controls.Add(Me.CboContas2)
        Me.Controls.Add(Me.LVUnidades2)
        Me.Controls.Add(Me.BtnTransferir)
        Me.Controls.Add(Me.CboContas)
        Me.Controls.Add(Me.LVUnidades)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmContasTransfer"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CboContas As System.Windows.Forms.ComboBox
    Friend WithEvents LVUnidades As System.Windows.Forms.ListView
    Friend WithEvents chUnidadeBox As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUnidadeID As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUnidade As System.Windows.Forms.ColumnHeader
    Friend WithEvents BtnTransferir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CboContas2 As System.Windows.Forms.ComboBox
    Friend WithEvents LVUnidades2 As System.Windows.Forms.ListView
    Friend WithEvents colUnidadeID2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents colUnidade2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents BtnTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNenhum As DevExpress.XtraEditors.SimpleButton
End Class
