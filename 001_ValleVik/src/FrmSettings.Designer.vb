<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmSettings
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chbEnable As System.Windows.Forms.CheckBox
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents nudPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents BtnGravar As System.Windows.Forms.Button
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents CboCulture As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ListViewDomains As System.Windows.Forms.ListView
    Friend WithEvents ColumnIP As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnDominio As System.Windows.Forms.ColumnHeader
    Friend WithEvents BtnRemover As System.Windows.Forms.Button
    Friend WithEvents BtnAdicionar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtDominio As System.Windows.Forms.TextBox
    Friend WithEvents TxtHostAddress As System.Windows.Forms.TextBox
    Friend WithEvents BtnEditar As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CboSkins As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSettings))
        Me.chbEnable = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nudPort = New System.Windows.Forms.NumericUpDown()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPwd = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboCulture = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BtnEditar = New System.Windows.Forms.Button()
        Me.ListViewDomains = New System.Windows.Forms.ListView()
        Me.ColumnDominio = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnIP = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BtnRemover = New System.Windows.Forms.Button()
        Me.BtnAdicionar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtDominio = New System.Windows.Forms.TextBox()
        Me.TxtHostAddress = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CboSkins = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.BtnSair = New System.Windows.Forms.Button()
        CType(Me.nudPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'chbEnable
        '
        resources.ApplyResources(Me.chbEnable, "chbEnable")
        Me.chbEnable.Name = "chbEnable"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'txtIP
        '
        resources.ApplyResources(Me.txtIP, "txtIP")
        Me.txtIP.Name = "txtIP"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'nudPort
        '
        resources.ApplyResources(Me.nudPort, "nudPort")
        Me.nudPort.Maximum = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.nudPort.Name = "nudPort"
        Me.nudPort.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'txtUser
        '
        resources.ApplyResources(Me.txtUser, "txtUser")
        Me.txtUser.Name = "txtUser"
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
        'txtPwd
        '
        resources.ApplyResources(Me.txtPwd, "txtPwd")
        Me.txtPwd.Name = "txtPwd"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.CboCulture)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Tag = "Culture"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'CboCulture
        '
        Me.CboCulture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCulture.FormattingEnabled = True
        resources.ApplyResources(Me.CboCulture, "CboCulture")
        Me.CboCulture.Name = "CboCulture"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BtnEditar)
        Me.TabPage2.Controls.Add(Me.ListViewDomains)
        Me.TabPage2.Controls.Add(Me.BtnRemover)
        Me.TabPage2.Controls.Add(Me.BtnAdicionar)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.TxtDominio)
        Me.TabPage2.Controls.Add(Me.TxtHostAddress)
        Me.TabPage2.Controls.Add(Me.Label7)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Tag = "Host"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BtnEditar
        '
        resources.ApplyResources(Me.BtnEditar, "BtnEditar")
        Me.BtnEditar.Name = "BtnEditar"
        Me.BtnEditar.UseVisualStyleBackColor = True
        '
        'ListViewDomains
        '
        Me.ListViewDomains.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnDominio, Me.ColumnIP})
        Me.ListViewDomains.FullRowSelect = True
        resources.ApplyResources(Me.ListViewDomains, "ListViewDomains")
        Me.ListViewDomains.Name = "ListViewDomains"
        Me.ListViewDomains.UseCompatibleStateImageBehavior = False
        Me.ListViewDomains.View = System.Windows.Forms.View.Details
        '
        'ColumnDominio
        '
        resources.ApplyResources(Me.ColumnDominio, "ColumnDominio")
        '
        'ColumnIP
        '
        resources.ApplyResources(Me.ColumnIP, "ColumnIP")
        '
        'BtnRemover
        '
        resources.ApplyResources(Me.BtnRemover, "BtnRemover")
        Me.BtnRemover.Name = "BtnRemover"
        Me.BtnRemover.UseVisualStyleBackColor = True
        '
        'BtnAdicionar
        '
        resources.ApplyResources(Me.BtnAdicionar, "BtnAdicionar")
        Me.BtnAdicionar.Name = "BtnAdicionar"
        Me.BtnAdicionar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TxtDominio
        '
        Me.TxtDominio.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        resources.ApplyResources(Me.TxtDominio, "TxtDominio")
        Me.TxtDominio.Name = "TxtDominio"
        '
        'TxtHostAddress
        '
        resources.ApplyResources(Me.TxtHostAddress, "TxtHostAddress")
        Me.TxtHostAddress.Name = "TxtHostAddress"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.chbEnable)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.txtPwd)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.txtUser)
        Me.TabPage3.Controls.Add(Me.txtIP)
        Me.TabPage3.Controls.Add(Me.nudPort)
        Me.TabPage3.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Tag = "Proxy"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CboSkins)
        Me.TabPage4.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CboSkins
        '
        Me.CboSkins.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSkins.FormattingEnabled = True
        resources.ApplyResources(Me.CboSkins, "CboSkins")
        Me.CboSkins.Name = "CboSkins"
        Me.CboSkins.Sorted = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'BtnGravar
        '
        resources.ApplyResources(Me.BtnGravar, "BtnGravar")
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.UseVisualStyleBackColor = True
        '
        'BtnSair
        '
        resources.ApplyResources(Me.BtnSair, "BtnSair")
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.UseVisualStyleBackColor = True
        '
        'FrmSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmSettings"
        Me.TopMost = True
        CType(Me.nudPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
