<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesCadastrar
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesCadastrar))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUnidades = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HardwareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DomainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboEstado = New System.Windows.Forms.ComboBox()
        Me.btnGravar = New System.Windows.Forms.Button()
        Me.RadDominio = New System.Windows.Forms.RadioButton()
        Me.RadSubdominio = New System.Windows.Forms.RadioButton()
        Me.BtnPerfilComandos = New System.Windows.Forms.Button()
        Me.BtnPerfilParametros = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnPerfilEventos = New System.Windows.Forms.Button()
        Me.lstDominio = New System.Windows.Forms.ListBox()
        Me.lstEquipamento = New System.Windows.Forms.ListBox()
        Me.TxtDominio = New System.Windows.Forms.TextBox()
        CType(Me.HardwareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DomainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtUnidades
        '
        resources.ApplyResources(Me.txtUnidades, "txtUnidades")
        Me.txtUnidades.Name = "txtUnidades"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'HardwareBindingSource
        '
        Me.HardwareBindingSource.DataMember = "Hardware"
        Me.HardwareBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'DomainBindingSource
        '
        Me.DomainBindingSource.DataMember = "Domain"
        Me.DomainBindingSource.DataSource = Me.DSHelios
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cboEstado
        '
        Me.cboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboEstado, "cboEstado")
        Me.cboEstado.FormattingEnabled = True
        Me.cboEstado.Name = "cboEstado"
        '
        'btnGravar
        '
        resources.ApplyResources(Me.btnGravar, "btnGravar")
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.UseVisualStyleBackColor = True
        '
        'RadDominio
        '
        resources.ApplyResources(Me.RadDominio, "RadDominio")
        Me.RadDominio.Name = "RadDominio"
        Me.RadDominio.UseVisualStyleBackColor = True
        '
        'RadSubdominio
        '
        resources.ApplyResources(Me.RadSubdominio, "RadSubdominio")
        Me.RadSubdominio.Name = "RadSubdominio"
        Me.RadSubdominio.UseVisualStyleBackColor = True
        '
        'BtnPerfilComandos
        '
        resources.ApplyResources(Me.BtnPerfilComandos, "BtnPerfilComandos")
        Me.BtnPerfilComandos.Name = "BtnPerfilComandos"
        Me.BtnPerfilComandos.UseVisualStyleBackColor = True
        '
        'BtnPerfilParametros
        '
        resources.ApplyResources(Me.BtnPerfilParametros, "BtnPerfilParametros")
        Me.BtnPerfilParametros.Name = "BtnPerfilParametros"
        Me.BtnPerfilParametros.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'BtnPerfilEventos
        '
        resources.ApplyResources(Me.BtnPerfilEventos, "BtnPerfilEventos")
        Me.BtnPerfilEventos.Name = "BtnPerfilEventos"
        Me.BtnPerfilEventos.UseVisualStyleBackColor = True
        '
        'lstDominio
        '
        resources.ApplyResources(Me.lstDominio, "lstDominio")
        Me.lstDominio.DataSource = Me.DomainBindingSource
        Me.lstDominio.DisplayMember = "Domain"
        Me.lstDominio.FormattingEnabled = True
        Me.lstDominio.Name = "lstDominio"
        Me.lstDominio.ValueMember = "DomainID"
        '
        'lstEquipamento
        '
        resources.ApplyResources(Me.lstEquipamento, "lstEquipamento")
        Me.lstEquipamento.DataSource = Me.HardwareBindingSource
        Me.lstEquipamento.DisplayMember = "Hardware"
        Me.lstEquipamento.FormattingEnabled = True
        Me.lstEquipamento.Name = "lstEquipamento"
        Me.lstEquipamento.ValueMember = "HardwareID"
        '
        'TxtDominio
        '
        resources.ApplyResources(Me.TxtDominio, "TxtDominio")
        Me.TxtDominio.Name = "TxtDominio"
        '
        'FrmUnidadesCadastrar
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TxtDominio)
        Me.Controls.Add(Me.lstEquipamento)
        Me.Controls.Add(Me.lstDominio)
        Me.Controls.Add(Me.BtnPerfilEventos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnPerfilParametros)
        Me.Controls.Add(Me.BtnPerfilComandos)
        Me.Controls.Add(Me.RadSubdominio)
        Me.Controls.Add(Me.RadDominio)
        Me.Controls.Add(Me.cboEstado)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtUnidades)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmUnidadesCadastrar"
        CType(Me.HardwareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DomainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtUnidades As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents DomainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HardwareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RadDominio As System.Windows.Forms.RadioButton
    Friend WithEvents RadSubdominio As System.Windows.Forms.RadioButton
    Friend WithEvents BtnPerfilComandos As System.Windows.Forms.Button
    Friend WithEvents BtnPerfilParametros As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnPerfilEventos As System.Windows.Forms.Button
    Friend WithEvents lstDominio As System.Windows.Forms.ListBox
    Friend WithEvents lstEquipamento As System.Windows.Forms.ListBox
    Friend WithEvents TxtDominio As System.Windows.Forms.TextBox
End Class
