<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLembrete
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLembrete))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblUnidade = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtLembrete = New DevExpress.XtraEditors.MemoEdit()
        Me.BtnLimpar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGravar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSair = New DevExpress.XtraEditors.SimpleButton()
        Me.LblUnitID = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TxtLembrete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
        '
        'LblUnidade
        '
        resources.ApplyResources(Me.LblUnidade, "LblUnidade")
        Me.LblUnidade.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LblUnidade.Name = "LblUnidade"
        '
        'LabelControl3
        '
        resources.ApplyResources(Me.LabelControl3, "LabelControl3")
        Me.LabelControl3.Name = "LabelControl3"
        '
        'TxtLembrete
        '
        resources.ApplyResources(Me.TxtLembrete, "TxtLembrete")
        Me.TxtLembrete.Name = "TxtLembrete"
        Me.TxtLembrete.Properties.AccessibleDescription = resources.GetString("TxtLembrete.Properties.AccessibleDescription")
        Me.TxtLembrete.Properties.AccessibleName = resources.GetString("TxtLembrete.Properties.AccessibleName")
        Me.TxtLembrete.Properties.Appearance.BackColor = CType(resources.GetObject("TxtLembrete.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.TxtLembrete.Properties.Appearance.GradientMode = CType(resources.GetObject("TxtLembrete.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.TxtLembrete.Properties.Appearance.Image = CType(resources.GetObject("TxtLembrete.Properties.Appearance.Image"), System.Drawing.Image)
        Me.TxtLembrete.Properties.Appearance.Options.UseBackColor = True
        Me.TxtLembrete.Properties.NullValuePrompt = resources.GetString("TxtLembrete.Properties.NullValuePrompt")
        Me.TxtLembrete.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtLembrete.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'BtnLimpar
        '
        resources.ApplyResources(Me.BtnLimpar, "BtnLimpar")
        Me.BtnLimpar.Name = "BtnLimpar"
        '
        'BtnGravar
        '
        resources.ApplyResources(Me.BtnGravar, "BtnGravar")
        Me.BtnGravar.Name = "BtnGravar"
        '
        'BtnSair
        '
        resources.ApplyResources(Me.BtnSair, "BtnSair")
        Me.BtnSair.Name = "BtnSair"
        '
        'LblUnitID
        '
        resources.ApplyResources(Me.LblUnitID, "LblUnitID")
        Me.LblUnitID.Name = "LblUnitID"
        '
        'FrmLembrete
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LblUnitID)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.BtnLimpar)
        Me.Controls.Add(Me.TxtLembrete)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LblUnidade)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLembrete"
        CType(Me.TxtLembrete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblUnidade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtLembrete As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BtnLimpar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblUnitID As DevExpress.XtraEditors.LabelControl

End Class
