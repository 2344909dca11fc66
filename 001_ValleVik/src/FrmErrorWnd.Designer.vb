<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmErrorWnd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmErrorWnd))
        Me.LblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.BtnDetalhes = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEnviar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtMessage = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblDescription
        '
        resources.ApplyResources(Me.LblDescription, "LblDescription")
        Me.LblDescription.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LblDescription.Name = "LblDescription"
        '
        'BtnDetalhes
        '
        resources.ApplyResources(Me.BtnDetalhes, "BtnDetalhes")
        Me.BtnDetalhes.Name = "BtnDetalhes"
        '
        'BtnEnviar
        '
        resources.ApplyResources(Me.BtnEnviar, "BtnEnviar")
        Me.BtnEnviar.Name = "BtnEnviar"
        '
        'BtnFechar
        '
        resources.ApplyResources(Me.BtnFechar, "BtnFechar")
        Me.BtnFechar.Name = "BtnFechar"
        '
        'TxtMessage
        '
        resources.ApplyResources(Me.TxtMessage, "TxtMessage")
        Me.TxtMessage.Name = "TxtMessage"
        Me.TxtMessage.ReadOnly = True
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = Global.ValleVik.My.Resources.Resources.Alerta
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'FrmErrorWnd
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TxtMessage)
        Me.Controls.Add(Me.BtnFechar)
        Me.Controls.Add(Me.BtnEnviar)
        Me.Controls.Add(Me.BtnDetalhes)
        Me.Controls.Add(Me.LblDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmErrorWnd"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents LblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnDetalhes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtMessage As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
