<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPDRLoad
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

    Friend WithEvents chID As System.Windows.Forms.ColumnHeader
    Friend WithEvents chType As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLista As System.Windows.Forms.ListView
    Friend WithEvents LinkAll As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkNone As System.Windows.Forms.LinkLabel
    Friend WithEvents chIcon As System.Windows.Forms.ColumnHeader
    Friend WithEvents LinkNew As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnAplicar As System.Windows.Forms.Button
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents LinkRefresh As System.Windows.Forms.LinkLabel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPDRLoad))
        Me.lvLista = New System.Windows.Forms.ListView()
        Me.chIcon = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkAll = New System.Windows.Forms.LinkLabel()
        Me.LinkNone = New System.Windows.Forms.LinkLabel()
        Me.LinkNew = New System.Windows.Forms.LinkLabel()
        Me.BtnAplicar = New System.Windows.Forms.Button()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.LinkRefresh = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'lvLista
        '
        resources.ApplyResources(Me.lvLista, "lvLista")
        Me.lvLista.CheckBoxes = True
        Me.lvLista.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chIcon, Me.chType, Me.chID})
        Me.lvLista.FullRowSelect = True
        Me.lvLista.Name = "lvLista"
        Me.lvLista.SmallImageList = Me.ImageList
        Me.lvLista.UseCompatibleStateImageBehavior = False
        Me.lvLista.View = System.Windows.Forms.View.Details
        '
        'chIcon
        '
        resources.ApplyResources(Me.chIcon, "chIcon")
        '
        'chType
        '
        resources.ApplyResources(Me.chType, "chType")
        '
        'chID
        '
        resources.ApplyResources(Me.chID, "chID")
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "P0.png")
        Me.ImageList.Images.SetKeyName(1, "P1.png")
        Me.ImageList.Images.SetKeyName(2, "P2.png")
        Me.ImageList.Images.SetKeyName(3, "P3.png")
        Me.ImageList.Images.SetKeyName(4, "P4.png")
        Me.ImageList.Images.SetKeyName(5, "P5.png")
        Me.ImageList.Images.SetKeyName(6, "P6.png")
        Me.ImageList.Images.SetKeyName(7, "P7.png")
        Me.ImageList.Images.SetKeyName(8, "P8.png")
        Me.ImageList.Images.SetKeyName(9, "P9.png")
        Me.ImageList.Images.SetKeyName(10, "P10.png")
        Me.ImageList.Images.SetKeyName(11, "P11.png")
        Me.ImageList.Images.SetKeyName(12, "P12.png")
        Me.ImageList.Images.SetKeyName(13, "P13.png")
        Me.ImageList.Images.SetKeyName(14, "P14.png")
        Me.ImageList.Images.SetKeyName(15, "P15.png")
        Me.ImageList.Images.SetKeyName(16, "P16.png")
        Me.ImageList.Images.SetKeyName(17, "P17.png")
        Me.ImageList.Images.SetKeyName(18, "P18.png")
        Me.ImageList.Images.SetKeyName(19, "P19.png")
        Me.ImageList.Images.SetKeyName(20, "P20.png")
        Me.ImageList.Images.SetKeyName(21, "P21.png")
        Me.ImageList.Images.SetKeyName(22, "P22.png")
        Me.ImageList.Images.SetKeyName(23, "P23.png")
        Me.ImageList.Images.SetKeyName(24, "P24.png")
        Me.ImageList.Images.SetKeyName(25, "P25.png")
        Me.ImageList.Images.SetKeyName(26, "P26.png")
        Me.ImageList.Images.SetKeyName(27, "P27.png")
        Me.ImageList.Images.SetKeyName(28, "P28.png")
        Me.ImageList.Images.SetKeyName(29, "P29.png")
        Me.ImageList.Images.SetKeyName(30, "P30.png")
        Me.ImageList.Images.SetKeyName(31, "P31.png")
        Me.ImageList.Images.SetKeyName(32, "P32.png")
        Me.ImageList.Images.SetKeyName(33, "P33.png")
        Me.ImageList.Images.SetKeyName(34, "P34.png")
        '
        'LinkAll
        '
        resources.ApplyResources(Me.LinkAll, "LinkAll")
        Me.LinkAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkAll.Name = "LinkAll"
        Me.LinkAll.TabStop = True
        '
        'LinkNone
        '
        resources.ApplyResources(Me.LinkNone, "LinkNone")
        Me.LinkNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkNone.Name = "LinkNone"
        Me.LinkNone.TabStop = True
        '
        'LinkNew
        '
        resources.ApplyResources(Me.LinkNew, "LinkNew")
        Me.LinkNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkNew.Name = "LinkNew"
        Me.LinkNew.TabStop = True
        '
        'BtnAplicar
        '
        resources.ApplyResources(Me.BtnAplicar, "BtnAplicar")
        Me.BtnAplicar.Name = "BtnAplicar"
        Me.BtnAplicar.UseVisualStyleBackColor = True
        '
        'BtnSair
        '
        resources.ApplyResources(Me.BtnSair, "BtnSair")
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.UseVisualStyleBackColor = True
        '
        'LinkRefresh
        '
        resources.ApplyResources(Me.LinkRefresh, "LinkRefresh")
        Me.LinkRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkRefresh.Name = "LinkRefresh"
        Me.LinkRefresh.TabStop = True
        '
        'FrmPDRLoad
        '
        resources.ApplyResources(Me, "$this")
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkRefresh)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnAplicar)
        Me.Controls.Add(Me.LinkNew)
        Me.Controls.Add(Me.LinkNone)
        Me.Controls.Add(Me.LinkAll)
        Me.Controls.Add(Me.lvLista)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPDRLoad"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
