<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTelemetriaPeso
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CboMarca = New System.Windows.Forms.ComboBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CboModelo = New System.Windows.Forms.ComboBox()
        Me.BtnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.LblPeso1 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso1 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso2 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso2 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso3 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso3 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso4 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso4 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso5 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso5 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso6 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso6 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso7 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso7 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso8 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso8 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso9 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso9 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso10 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso10 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso11 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso11 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso12 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso12 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso13 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso13 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso14 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso14 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso15 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso15 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso16 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso16 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso17 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso17 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso18 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso18 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso19 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso19 = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPeso20 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinPeso20 = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.SpinPeso1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinPeso20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Marca"
        '
        'CboMarca
        '
        Me.CboMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMarca.Location = New System.Drawing.Point(70, 16)
        Me.CboMarca.Name = "CboMarca"
        Me.CboMarca.Size = New System.Drawing.Size(200, 21)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(290, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Modelo"
        '
        'CboModelo
        '
        Me.CboModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboModelo.Location = New System.Drawing.Point(344, 16)
        Me.CboModelo.Name = "CboModelo"
        Me.CboModelo.Size = New System.Drawing.Size(200, 21)
        '
        'LblPeso1
        '
        Me.LblPeso1.Location = New System.Drawing.Point(16, 59)
        Me.LblPeso1.Name = "LblPeso1"
        Me.LblPeso1.Text = "Parâmetro 1"
        '
        'SpinPeso1
        '
        Me.SpinPeso1.EditValue = 0
        Me.SpinPeso1.Location = New System.Drawing.Point(116, 56)
        Me.SpinPeso1.Name = "SpinPeso1"
        Me.SpinPeso1.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso1.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso2
        '
        Me.LblPeso2.Location = New System.Drawing.Point(16, 87)
        Me.LblPeso2.Name = "LblPeso2"
        Me.LblPeso2.Text = "Parâmetro 2"
        '
        'SpinPeso2
        '
        Me.SpinPeso2.EditValue = 0
        Me.SpinPeso2.Location = New System.Drawing.Point(116, 84)
        Me.SpinPeso2.Name = "SpinPeso2"
        Me.SpinPeso2.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso2.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso3
        '
        Me.LblPeso3.Location = New System.Drawing.Point(16, 115)
        Me.LblPeso3.Name = "LblPeso3"
        Me.LblPeso3.Text = "Parâmetro 3"
        '
        'SpinPeso3
        '
        Me.SpinPeso3.EditValue = 0
        Me.SpinPeso3.Location = New System.Drawing.Point(116, 112)
        Me.SpinPeso3.Name = "SpinPeso3"
        Me.SpinPeso3.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso3.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso4
        '
        Me.LblPeso4.Location = New System.Drawing.Point(16, 143)
        Me.LblPeso4.Name = "LblPeso4"
        Me.LblPeso4.Text = "Parâmetro 4"
        '
        'SpinPeso4
        '
        Me.SpinPeso4.EditValue = 0
        Me.SpinPeso4.Location = New System.Drawing.Point(116, 140)
        Me.SpinPeso4.Name = "SpinPeso4"
        Me.SpinPeso4.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso4.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso5
        '
        Me.LblPeso5.Location = New System.Drawing.Point(16, 171)
        Me.LblPeso5.Name = "LblPeso5"
        Me.LblPeso5.Text = "Parâmetro 5"
        '
        'SpinPeso5
        '
        Me.SpinPeso5.EditValue = 0
        Me.SpinPeso5.Location = New System.Drawing.Point(116, 168)
        Me.SpinPeso5.Name = "SpinPeso5"
        Me.SpinPeso5.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso5.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso6
        '
        Me.LblPeso6.Location = New System.Drawing.Point(16, 199)
        Me.LblPeso6.Name = "LblPeso6"
        Me.LblPeso6.Text = "Parâmetro 6"
        '
        'SpinPeso6
        '
        Me.SpinPeso6.EditValue = 0
        Me.SpinPeso6.Location = New System.Drawing.Point(116, 196)
        Me.SpinPeso6.Name = "SpinPeso6"
        Me.SpinPeso6.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso6.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso7
        '
        Me.LblPeso7.Location = New System.Drawing.Point(16, 227)
        Me.LblPeso7.Name = "LblPeso7"
        Me.LblPeso7.Text = "Parâmetro 7"
        '
        'SpinPeso7
        '
        Me.SpinPeso7.EditValue = 0
        Me.SpinPeso7.Location = New System.Drawing.Point(116, 224)
        Me.SpinPeso7.Name = "SpinPeso7"
        Me.SpinPeso7.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso7.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso8
        '
        Me.LblPeso8.Location = New System.Drawing.Point(16, 255)
        Me.LblPeso8.Name = "LblPeso8"
        Me.LblPeso8.Text = "Parâmetro 8"
        '
        'SpinPeso8
        '
        Me.SpinPeso8.EditValue = 0
        Me.SpinPeso8.Location = New System.Drawing.Point(116, 252)
        Me.SpinPeso8.Name = "SpinPeso8"
        Me.SpinPeso8.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso8.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso9
        '
        Me.LblPeso9.Location = New System.Drawing.Point(16, 283)
        Me.LblPeso9.Name = "LblPeso9"
        Me.LblPeso9.Text = "Parâmetro 9"
        '
        'SpinPeso9
        '
        Me.SpinPeso9.EditValue = 0
        Me.SpinPeso9.Location = New System.Drawing.Point(116, 280)
        Me.SpinPeso9.Name = "SpinPeso9"
        Me.SpinPeso9.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso9.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso10
        '
        Me.LblPeso10.Location = New System.Drawing.Point(16, 311)
        Me.LblPeso10.Name = "LblPeso10"
        Me.LblPeso10.Text = "Parâmetro 10"
        '
        'SpinPeso10
        '
        Me.SpinPeso10.EditValue = 0
        Me.SpinPeso10.Location = New System.Drawing.Point(116, 308)
        Me.SpinPeso10.Name = "SpinPeso10"
        Me.SpinPeso10.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso10.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso11
        '
        Me.LblPeso11.Location = New System.Drawing.Point(296, 59)
        Me.LblPeso11.Name = "LblPeso11"
        Me.LblPeso11.Text = "Parâmetro 11"
        '
        'SpinPeso11
        '
        Me.SpinPeso11.EditValue = 0
        Me.SpinPeso11.Location = New System.Drawing.Point(396, 56)
        Me.SpinPeso11.Name = "SpinPeso11"
        Me.SpinPeso11.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso11.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso12
        '
        Me.LblPeso12.Location = New System.Drawing.Point(296, 87)
        Me.LblPeso12.Name = "LblPeso12"
        Me.LblPeso12.Text = "Parâmetro 12"
        '
        'SpinPeso12
        '
        Me.SpinPeso12.EditValue = 0
        Me.SpinPeso12.Location = New System.Drawing.Point(396, 84)
        Me.SpinPeso12.Name = "SpinPeso12"
        Me.SpinPeso12.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso12.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso13
        '
        Me.LblPeso13.Location = New System.Drawing.Point(296, 115)
        Me.LblPeso13.Name = "LblPeso13"
        Me.LblPeso13.Text = "Parâmetro 13"
        '
        'SpinPeso13
        '
        Me.SpinPeso13.EditValue = 0
        Me.SpinPeso13.Location = New System.Drawing.Point(396, 112)
        Me.SpinPeso13.Name = "SpinPeso13"
        Me.SpinPeso13.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso13.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso14
        '
        Me.LblPeso14.Location = New System.Drawing.Point(296, 143)
        Me.LblPeso14.Name = "LblPeso14"
        Me.LblPeso14.Text = "Parâmetro 14"
        '
        'SpinPeso14
        '
        Me.SpinPeso14.EditValue = 0
        Me.SpinPeso14.Location = New System.Drawing.Point(396, 140)
        Me.SpinPeso14.Name = "SpinPeso14"
        Me.SpinPeso14.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso14.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso15
        '
        Me.LblPeso15.Location = New System.Drawing.Point(296, 171)
        Me.LblPeso15.Name = "LblPeso15"
        Me.LblPeso15.Text = "Parâmetro 15"
        '
        'SpinPeso15
        '
        Me.SpinPeso15.EditValue = 0
        Me.SpinPeso15.Location = New System.Drawing.Point(396, 168)
        Me.SpinPeso15.Name = "SpinPeso15"
        Me.SpinPeso15.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso15.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso16
        '
        Me.LblPeso16.Location = New System.Drawing.Point(296, 199)
        Me.LblPeso16.Name = "LblPeso16"
        Me.LblPeso16.Text = "Parâmetro 16"
        '
        'SpinPeso16
        '
        Me.SpinPeso16.EditValue = 0
        Me.SpinPeso16.Location = New System.Drawing.Point(396, 196)
        Me.SpinPeso16.Name = "SpinPeso16"
        Me.SpinPeso16.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso16.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso17
        '
        Me.LblPeso17.Location = New System.Drawing.Point(296, 227)
        Me.LblPeso17.Name = "LblPeso17"
        Me.LblPeso17.Text = "Parâmetro 17"
        '
        'SpinPeso17
        '
        Me.SpinPeso17.EditValue = 0
        Me.SpinPeso17.Location = New System.Drawing.Point(396, 224)
        Me.SpinPeso17.Name = "SpinPeso17"
        Me.SpinPeso17.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso17.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso18
        '
        Me.LblPeso18.Location = New System.Drawing.Point(296, 255)
        Me.LblPeso18.Name = "LblPeso18"
        Me.LblPeso18.Text = "Parâmetro 18"
        '
        'SpinPeso18
        '
        Me.SpinPeso18.EditValue = 0
        Me.SpinPeso18.Location = New System.Drawing.Point(396, 252)
        Me.SpinPeso18.Name = "SpinPeso18"
        Me.SpinPeso18.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso18.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso19
        '
        Me.LblPeso19.Location = New System.Drawing.Point(296, 283)
        Me.LblPeso19.Name = "LblPeso19"
        Me.LblPeso19.Text = "Parâmetro 19"
        '
        'SpinPeso19
        '
        Me.SpinPeso19.EditValue = 0
        Me.SpinPeso19.Location = New System.Drawing.Point(396, 280)
        Me.SpinPeso19.Name = "SpinPeso19"
        Me.SpinPeso19.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso19.Size = New System.Drawing.Size(80, 20)
        '
        'LblPeso20
        '
        Me.LblPeso20.Location = New System.Drawing.Point(296, 311)
        Me.LblPeso20.Name = "LblPeso20"
        Me.LblPeso20.Text = "Parâmetro 20"
        '
        'SpinPeso20
        '
        Me.SpinPeso20.EditValue = 0
        Me.SpinPeso20.Location = New System.Drawing.Point(396, 308)
        Me.SpinPeso20.Name = "SpinPeso20"
        Me.SpinPeso20.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SpinPeso20.Size = New System.Drawing.Size(80, 20)
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Location = New System.Drawing.Point(464, 340)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(80, 23)
        Me.BtnSalvar.Text = "Salvar"
        '
        'FrmTelemetriaPeso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.CboMarca)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.CboModelo)
        Me.Controls.Add(Me.LblPeso1)
        Me.Controls.Add(Me.SpinPeso1)
        Me.Controls.Add(Me.LblPeso2)
        Me.Controls.Add(Me.SpinPeso2)
        Me.Controls.Add(Me.LblPeso3)
        Me.Controls.Add(Me.SpinPeso3)
        Me.Controls.Add(Me.LblPeso4)
        Me.Controls.Add(Me.SpinPeso4)
        Me.Controls.Add(Me.LblPeso5)
        Me.Controls.Add(Me.SpinPeso5)
        Me.Controls.Add(Me.LblPeso6)
        Me.Controls.Add(Me.SpinPeso6)
        Me.Controls.Add(Me.LblPeso7)
        Me.Controls.Add(Me.SpinPeso7)
        Me.Controls.Add(Me.LblPeso8)
        Me.Controls.Add(Me.SpinPeso8)
        Me.Controls.Add(Me.LblPeso9)
        Me.Controls.Add(Me.SpinPeso9)
        Me.Controls.Add(Me.LblPeso10)
        Me.Controls.Add(Me.SpinPeso10)
        Me.Controls.Add(Me.LblPeso11)
        Me.Controls.Add(Me.SpinPeso11)
        Me.Controls.Add(Me.LblPeso12)
        Me.Controls.Add(Me.SpinPeso12)
        Me.Controls.Add(Me.LblPeso13)
        Me.Controls.Add(Me.SpinPeso13)
        Me.Controls.Add(Me.LblPeso14)
        Me.Controls.Add(Me.SpinPeso14)
        Me.Controls.Add(Me.LblPeso15)
        Me.Controls.Add(Me.SpinPeso15)
        Me.Controls.Add(Me.LblPeso16)
        Me.Controls.Add(Me.SpinPeso16)
        Me.Controls.Add(Me.LblPeso17)
        Me.Controls.Add(Me.SpinPeso17)
        Me.Controls.Add(Me.LblPeso18)
        Me.Controls.Add(Me.SpinPeso18)
        Me.Controls.Add(Me.LblPeso19)
        Me.Controls.Add(Me.SpinPeso19)
        Me.Controls.Add(Me.LblPeso20)
        Me.Controls.Add(Me.SpinPeso20)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Name = "FrmTelemetriaPeso"
        CType(Me.SpinPeso1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinPeso20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboMarca As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboModelo As System.Windows.Forms.ComboBox
    Friend WithEvents LblPeso1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso6 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso7 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso8 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso9 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso10 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso11 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso12 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso13 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso14 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso15 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso16 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso17 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso18 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso19 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPeso20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinPeso20 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BtnSalvar As DevExpress.XtraEditors.SimpleButton
End Class
