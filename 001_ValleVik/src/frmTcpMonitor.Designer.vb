<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTcpMonitor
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

    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents BtnStop As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents TxtLog As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTcpMonitor))
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.BtnStop = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.TxtLog = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'BtnStart
        '
        resources.ApplyResources(Me.BtnStart, "BtnStart")
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.UseVisualStyleBackColor = True
        '
        'BtnStop
        '
        resources.ApplyResources(Me.BtnStop, "BtnStop")
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        resources.ApplyResources(Me.BtnClear, "BtnClear")
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'TxtLog
        '
        Me.TxtLog.AcceptsReturn = True
        Me.TxtLog.AcceptsTab = True
        resources.ApplyResources(Me.TxtLog, "TxtLog")
        Me.TxtLog.Name = "TxtLog"
        '
        'FrmTcpMonitor
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.TxtLog)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnStop)
        Me.Controls.Add(Me.BtnStart)
        Me.Name = "FrmTcpMonitor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
