<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSenha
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

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlBack As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents txtSenha2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSenha1 As System.Windows.Forms.TextBox
    Friend WithEvents lblUsuario As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblCodUsr As Label

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSenha))
        Me.btnSair = New System.Windows.Forms.Button()
        Me.btnGravar = New System.Windows.Forms.Button()
        Me.txtSenha2 = New System.Windows.Forms.TextBox()
        Me.txtSenha1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlBack = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCodUsr = New System.Windows.Forms.Label()
        Me.pnlBack.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSair
        '
        resources.ApplyResources(Me.btnSair, "btnSair")
        Me.btnSair.BackColor = System.Drawing.SystemColors.Control
        Me.btnSair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSair.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSair.Name = "btnSair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'btnGravar
        '
        resources.ApplyResources(Me.btnGravar, "btnGravar")
        Me.btnGravar.BackColor = System.Drawing.SystemColors.Control
        Me.btnGravar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGravar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.UseVisualStyleBackColor = True
        '
        'txtSenha2
        '
        resources.ApplyResources(Me.txtSenha2, "txtSenha2")
        Me.txtSenha2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSenha2.Name = "txtSenha2"
        '
        'txtSenha1
        '
        resources.ApplyResources(Me.txtSenha1, "txtSenha1")
        Me.txtSenha1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSenha1.Name = "txtSenha1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'pnlBack
        '
        resources.ApplyResources(Me.pnlBack, "pnlBack")
        Me.pnlBack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBack.Controls.Add(Me.Label6)
        Me.pnlBack.Controls.Add(Me.PictureBox1)
        Me.pnlBack.Name = "pnlBack"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.Image = My.Resources.Resources.Senha
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lblUsuario
        '
        resources.ApplyResources(Me.lblUsuario, "lblUsuario")
        Me.lblUsuario.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUsuario.Name = "lblUsuario"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'lblCodUsr
        '
        resources.ApplyResources(Me.lblCodUsr, "lblCodUsr")
        Me.lblCodUsr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCodUsr.Name = "lblCodUsr"
        '
        'FrmSenha
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.lblCodUsr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblUsuario)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.txtSenha2)
        Me.Controls.Add(Me.txtSenha1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmSenha"
        Me.pnlBack.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
