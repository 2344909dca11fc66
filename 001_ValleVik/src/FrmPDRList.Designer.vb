<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPDRList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPDRList))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvPDR = New System.Windows.Forms.ListView()
        Me.chPDIn = New System.Windows.Forms.ColumnHeader()
        Me.chPDI = New System.Windows.Forms.ColumnHeader()
        Me.lstTipo = New System.Windows.Forms.ListBox()
        Me.BtnSelecionar = New System.Windows.Forms.Button()
        Me.BtnFechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'lvPDR
        '
        resources.ApplyResources(Me.lvPDR, "lvPDR")
        Me.lvPDR.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvPDR.BackColor = System.Drawing.Color.White
        Me.lvPDR.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chPDIn, Me.chPDI})
        Me.lvPDR.FullRowSelect = True
        Me.lvPDR.HideSelection = False
        Me.lvPDR.MultiSelect = False
        Me.lvPDR.Name = "lvPDR"
        Me.lvPDR.UseCompatibleStateImageBehavior = False
        Me.lvPDR.View = System.Windows.Forms.View.Details
        '
        'chPDIn
        '
        resources.ApplyResources(Me.chPDIn, "chPDIn")
        '
        'chPDI
        '
        resources.ApplyResources(Me.chPDI, "chPDI")
        '
        'lstTipo
        '
        resources.ApplyResources(Me.lstTipo, "lstTipo")
        Me.lstTipo.Name = "lstTipo"
        '
        'BtnSelecionar
        '
        resources.ApplyResources(Me.BtnSelecionar, "BtnSelecionar")
        Me.BtnSelecionar.Name = "BtnSelecionar"
        Me.BtnSelecionar.UseVisualStyleBackColor = True
        '
        'BtnFechar
        '
        resources.ApplyResources(Me.BtnFechar, "BtnFechar")
        Me.BtnFechar.Name = "BtnFechar"
        Me.BtnFechar.UseVisualStyleBackColor = True
        '
        'FrmPDRList
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.BtnFechar)
        Me.Controls.Add(Me.BtnSelecionar)
        Me.Controls.Add(Me.lstTipo)
        Me.Controls.Add(Me.lvPDR)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPDRList"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chPDIn As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPDI As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvPDR As System.Windows.Forms.ListView
    Friend WithEvents lstTipo As System.Windows.Forms.ListBox
    Friend WithEvents BtnSelecionar As System.Windows.Forms.Button
    Friend WithEvents BtnFechar As System.Windows.Forms.Button
End Class
