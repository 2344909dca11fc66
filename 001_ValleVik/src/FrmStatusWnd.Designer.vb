<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStatusWnd
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PnlBack As System.Windows.Forms.Panel
    Friend WithEvents LblCaption As System.Windows.Forms.Label
    Friend WithEvents LblDescription As System.Windows.Forms.Label
    Friend WithEvents PrgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PnlBack = New System.Windows.Forms.Panel()
        Me.LblCaption = New System.Windows.Forms.Label()
        Me.LblDescription = New System.Windows.Forms.Label()
        Me.PrgBar = New System.Windows.Forms.ProgressBar()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PnlBack.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlBack
        '
        Me.PnlBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlBack.Controls.Add(Me.LblCaption)
        Me.PnlBack.Controls.Add(Me.LblDescription)
        Me.PnlBack.Controls.Add(Me.PrgBar)
        Me.PnlBack.Controls.Add(Me.BtnCancelar)
        Me.PnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlBack.Location = New System.Drawing.Point(0, 0)
        Me.PnlBack.Name = "PnlBack"
        Me.PnlBack.Size = New System.Drawing.Size(320, 110)
        Me.PnlBack.TabIndex = 0
        '
        'LblCaption
        '
        Me.LblCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblCaption.Location = New System.Drawing.Point(10, 8)
        Me.LblCaption.Name = "LblCaption"
        Me.LblCaption.Size = New System.Drawing.Size(298, 18)
        Me.LblCaption.TabIndex = 0
        Me.LblCaption.Text = "Aguarde"
        '
        'LblDescription
        '
        Me.LblDescription.Location = New System.Drawing.Point(10, 30)
        Me.LblDescription.Name = "LblDescription"
        Me.LblDescription.Size = New System.Drawing.Size(298, 32)
        Me.LblDescription.TabIndex = 1
        '
        'PrgBar
        '
        Me.PrgBar.Location = New System.Drawing.Point(10, 66)
        Me.PrgBar.MarqueeAnimationSpeed = 50
        Me.PrgBar.Name = "PrgBar"
        Me.PrgBar.Size = New System.Drawing.Size(210, 18)
        Me.PrgBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.PrgBar.TabIndex = 2
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(228, 62)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(80, 26)
        Me.BtnCancelar.TabIndex = 3
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'FrmStatusWnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 110)
        Me.Controls.Add(Me.PnlBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmStatusWnd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Aguarde"
        Me.PnlBack.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
