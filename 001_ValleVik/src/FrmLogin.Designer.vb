<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblDominio As System.Windows.Forms.Label
    Friend WithEvents CboDominio As System.Windows.Forms.ComboBox
    Friend WithEvents LblUsuario As System.Windows.Forms.Label
    Friend WithEvents TxtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents LblSenha As System.Windows.Forms.Label
    Friend WithEvents TxtSenha As System.Windows.Forms.TextBox
    Friend WithEvents BtnEntrar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblDominio = New System.Windows.Forms.Label()
        Me.CboDominio = New System.Windows.Forms.ComboBox()
        Me.LblUsuario = New System.Windows.Forms.Label()
        Me.TxtUsuario = New System.Windows.Forms.TextBox()
        Me.LblSenha = New System.Windows.Forms.Label()
        Me.TxtSenha = New System.Windows.Forms.TextBox()
        Me.BtnEntrar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblDominio
        '
        Me.LblDominio.AutoSize = True
        Me.LblDominio.Location = New System.Drawing.Point(16, 19)
        Me.LblDominio.Name = "LblDominio"
        Me.LblDominio.TabIndex = 0
        Me.LblDominio.Text = "Domínio"
        '
        'CboDominio
        '
        Me.CboDominio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDominio.Location = New System.Drawing.Point(90, 16)
        Me.CboDominio.Name = "CboDominio"
        Me.CboDominio.Size = New System.Drawing.Size(200, 21)
        Me.CboDominio.TabIndex = 1
        '
        'LblUsuario
        '
        Me.LblUsuario.AutoSize = True
        Me.LblUsuario.Location = New System.Drawing.Point(16, 51)
        Me.LblUsuario.Name = "LblUsuario"
        Me.LblUsuario.TabIndex = 2
        Me.LblUsuario.Text = "Usuário"
        '
        'TxtUsuario
        '
        Me.TxtUsuario.Location = New System.Drawing.Point(90, 48)
        Me.TxtUsuario.MaxLength = 50
        Me.TxtUsuario.Name = "TxtUsuario"
        Me.TxtUsuario.Size = New System.Drawing.Size(200, 20)
        Me.TxtUsuario.TabIndex = 3
        '
        'LblSenha
        '
        Me.LblSenha.AutoSize = True
        Me.LblSenha.Location = New System.Drawing.Point(16, 83)
        Me.LblSenha.Name = "LblSenha"
        Me.LblSenha.TabIndex = 4
        Me.LblSenha.Text = "Senha"
        '
        'TxtSenha
        '
        Me.TxtSenha.Location = New System.Drawing.Point(90, 80)
        Me.TxtSenha.MaxLength = 50
        Me.TxtSenha.Name = "TxtSenha"
        Me.TxtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSenha.Size = New System.Drawing.Size(200, 20)
        Me.TxtSenha.TabIndex = 5
        '
        'BtnEntrar
        '
        Me.BtnEntrar.Location = New System.Drawing.Point(128, 118)
        Me.BtnEntrar.Name = "BtnEntrar"
        Me.BtnEntrar.Size = New System.Drawing.Size(78, 26)
        Me.BtnEntrar.TabIndex = 6
        Me.BtnEntrar.Text = "Entrar"
        Me.BtnEntrar.UseVisualStyleBackColor = True
        '
        'BtnCancelar
        '
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.Location = New System.Drawing.Point(212, 118)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(78, 26)
        Me.BtnCancelar.TabIndex = 7
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'FrmLogin
        '
        Me.AcceptButton = Me.BtnEntrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(308, 158)
        Me.Controls.Add(Me.LblDominio)
        Me.Controls.Add(Me.CboDominio)
        Me.Controls.Add(Me.LblUsuario)
        Me.Controls.Add(Me.TxtUsuario)
        Me.Controls.Add(Me.LblSenha)
        Me.Controls.Add(Me.TxtSenha)
        Me.Controls.Add(Me.BtnEntrar)
        Me.Controls.Add(Me.BtnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLogin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Entrar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
