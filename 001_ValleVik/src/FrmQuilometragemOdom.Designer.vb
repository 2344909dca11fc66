<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQuilometragemOdom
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NudNovo = New System.Windows.Forms.NumericUpDown()
        Me.BtnGravar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.NudNovo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(43, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Valor corrigido:"
        '
        'NudNovo
        '
        Me.NudNovo.DecimalPlaces = 1
        Me.NudNovo.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudNovo.Location = New System.Drawing.Point(132, 36)
        Me.NudNovo.Maximum = New Decimal(New Integer() {9999999, 0, 0, 65536})
        Me.NudNovo.Name = "NudNovo"
        Me.NudNovo.Size = New System.Drawing.Size(147, 40)
        Me.NudNovo.TabIndex = 3
        Me.NudNovo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudNovo.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        '
        'BtnGravar
        '
        Me.BtnGravar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGravar.Location = New System.Drawing.Point(187, 107)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(92, 28)
        Me.BtnGravar.TabIndex = 4
        Me.BtnGravar.Text = "Gravar"
        '
        'FrmQuilometragemOdom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 167)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.NudNovo)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmQuilometragemOdom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Corrigir Odômetro"
        CType(Me.NudNovo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NudNovo As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnGravar As DevExpress.XtraEditors.SimpleButton
End Class
