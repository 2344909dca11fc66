<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAlertasNota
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAlertasNota))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtRegistro = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblUsuario = New System.Windows.Forms.Label()
        Me.LblMsgID = New System.Windows.Forms.Label()
        Me.LblEvento = New System.Windows.Forms.Label()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TxtRegistro
        '
        resources.ApplyResources(Me.TxtRegistro, "TxtRegistro")
        Me.TxtRegistro.Name = "TxtRegistro"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'LblUsuario
        '
        resources.ApplyResources(Me.LblUsuario, "LblUsuario")
        Me.LblUsuario.Name = "LblUsuario"
        '
        'LblMsgID
        '
        resources.ApplyResources(Me.LblMsgID, "LblMsgID")
        Me.LblMsgID.Name = "LblMsgID"
        '
        'LblEvento
        '
        resources.ApplyResources(Me.LblEvento, "LblEvento")
        Me.LblEvento.Name = "LblEvento"
        '
        'BtnGravar
        '
        resources.ApplyResources(Me.BtnGravar, "BtnGravar")
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.UseVisualStyleBackColor = True
        '
        'FrmAlertasNota
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.LblEvento)
        Me.Controls.Add(Me.LblMsgID)
        Me.Controls.Add(Me.LblUsuario)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtRegistro)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmAlertasNota"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TxtRegistro As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblUsuario As Label
    Friend WithEvents LblMsgID As Label
    Friend WithEvents LblEvento As Label
    Friend WithEvents BtnGravar As Button
End Class
