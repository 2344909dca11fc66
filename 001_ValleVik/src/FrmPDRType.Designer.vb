<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPDRType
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
    Friend WithEvents lvLista As System.Windows.Forms.ListView
    Friend WithEvents chIcon As System.Windows.Forms.ColumnHeader
    Friend WithEvents chType As System.Windows.Forms.ColumnHeader
    Friend WithEvents chID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTipo As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents LblDown As System.Windows.Forms.Label
    Friend WithEvents LblTop As System.Windows.Forms.Label
    Friend WithEvents LblLeft As System.Windows.Forms.Label
    Friend WithEvents CboIcon As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LinkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnExcluir As System.Windows.Forms.Button
    Friend WithEvents BtnSalvar As System.Windows.Forms.Button
    Friend WithEvents BtnNovo As System.Windows.Forms.Button
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPDRType))
        Me.lvLista = New System.Windows.Forms.ListView()
        Me.chIcon = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTipo = New System.Windows.Forms.TextBox()
        Me.CboIcon = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnSalvar = New System.Windows.Forms.Button()
        Me.BtnNovo = New System.Windows.Forms.Button()
        Me.lblRight = New System.Windows.Forms.Label()
        Me.LblDown = New System.Windows.Forms.Label()
        Me.LblTop = New System.Windows.Forms.Label()
        Me.LblLeft = New System.Windows.Forms.Label()
        Me.LinkRefresh = New System.Windows.Forms.LinkLabel()
        CType(Me.CboIcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvLista
        '
        resources.ApplyResources(Me.lvLista, "lvLista")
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtID
        '
        resources.ApplyResources(Me.txtID, "txtID")
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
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
        'txtTipo
        '
        resources.ApplyResources(Me.txtTipo, "txtTipo")
        Me.txtTipo.Name = "txtTipo"
        '
        'CboIcon
        '
        resources.ApplyResources(Me.CboIcon, "CboIcon")
        Me.CboIcon.Name = "CboIcon"
        Me.CboIcon.Properties.AccessibleDescription = resources.GetString("CboIcon.Properties.AccessibleDescription")
        Me.CboIcon.Properties.AccessibleName = resources.GetString("CboIcon.Properties.AccessibleName")
        Me.CboIcon.Properties.Appearance.GradientMode = CType(resources.GetObject("CboIcon.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.CboIcon.Properties.Appearance.Image = CType(resources.GetObject("CboIcon.Properties.Appearance.Image"), System.Drawing.Image)
        Me.CboIcon.Properties.Appearance.Options.UseFont = True
        Me.CboIcon.Properties.AutoHeight = CType(resources.GetObject("CboIcon.Properties.AutoHeight"), Boolean)
        Me.CboIcon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CboIcon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("CboIcon.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CboIcon.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CboIcon.Properties.GlyphAlignment = CType(resources.GetObject("CboIcon.Properties.GlyphAlignment"), DevExpress.Utils.HorzAlignment)
        Me.CboIcon.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items"), resources.GetObject("CboIcon.Properties.Items1"), CType(resources.GetObject("CboIcon.Properties.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items3"), resources.GetObject("CboIcon.Properties.Items4"), CType(resources.GetObject("CboIcon.Properties.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items6"), resources.GetObject("CboIcon.Properties.Items7"), CType(resources.GetObject("CboIcon.Properties.Items8"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items9"), resources.GetObject("CboIcon.Properties.Items10"), CType(resources.GetObject("CboIcon.Properties.Items11"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items12"), resources.GetObject("CboIcon.Properties.Items13"), CType(resources.GetObject("CboIcon.Properties.Items14"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items15"), resources.GetObject("CboIcon.Properties.Items16"), CType(resources.GetObject("CboIcon.Properties.Items17"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items18"), resources.GetObject("CboIcon.Properties.Items19"), CType(resources.GetObject("CboIcon.Properties.Items20"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items21"), resources.GetObject("CboIcon.Properties.Items22"), CType(resources.GetObject("CboIcon.Properties.Items23"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items24"), resources.GetObject("CboIcon.Properties.Items25"), CType(resources.GetObject("CboIcon.Properties.Items26"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items27"), resources.GetObject("CboIcon.Properties.Items28"), CType(resources.GetObject("CboIcon.Properties.Items29"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items30"), resources.GetObject("CboIcon.Properties.Items31"), CType(resources.GetObject("CboIcon.Properties.Items32"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items33"), resources.GetObject("CboIcon.Properties.Items34"), CType(resources.GetObject("CboIcon.Properties.Items35"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items36"), resources.GetObject("CboIcon.Properties.Items37"), CType(resources.GetObject("CboIcon.Properties.Items38"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items39"), resources.GetObject("CboIcon.Properties.Items40"), CType(resources.GetObject("CboIcon.Properties.Items41"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items42"), resources.GetObject("CboIcon.Properties.Items43"), CType(resources.GetObject("CboIcon.Properties.Items44"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items45"), resources.GetObject("CboIcon.Properties.Items46"), CType(resources.GetObject("CboIcon.Properties.Items47"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items48"), resources.GetObject("CboIcon.Properties.Items49"), CType(resources.GetObject("CboIcon.Properties.Items50"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items51"), resources.GetObject("CboIcon.Properties.Items52"), CType(resources.GetObject("CboIcon.Properties.Items53"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items54"), resources.GetObject("CboIcon.Properties.Items55"), CType(resources.GetObject("CboIcon.Properties.Items56"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items57"), resources.GetObject("CboIcon.Properties.Items58"), CType(resources.GetObject("CboIcon.Properties.Items59"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items60"), resources.GetObject("CboIcon.Properties.Items61"), CType(resources.GetObject("CboIcon.Properties.Items62"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items63"), resources.GetObject("CboIcon.Properties.Items64"), CType(resources.GetObject("CboIcon.Properties.Items65"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items66"), resources.GetObject("CboIcon.Properties.Items67"), CType(resources.GetObject("CboIcon.Properties.Items68"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items69"), resources.GetObject("CboIcon.Properties.Items70"), CType(resources.GetObject("CboIcon.Properties.Items71"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items72"), resources.GetObject("CboIcon.Properties.Items73"), CType(resources.GetObject("CboIcon.Properties.Items74"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items75"), resources.GetObject("CboIcon.Properties.Items76"), CType(resources.GetObject("CboIcon.Properties.Items77"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items78"), resources.GetObject("CboIcon.Properties.Items79"), CType(resources.GetObject("CboIcon.Properties.Items80"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items81"), resources.GetObject("CboIcon.Properties.Items82"), CType(resources.GetObject("CboIcon.Properties.Items83"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items84"), resources.GetObject("CboIcon.Properties.Items85"), CType(resources.GetObject("CboIcon.Properties.Items86"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items87"), resources.GetObject("CboIcon.Properties.Items88"), CType(resources.GetObject("CboIcon.Properties.Items89"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items90"), resources.GetObject("CboIcon.Properties.Items91"), CType(resources.GetObject("CboIcon.Properties.Items92"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items93"), resources.GetObject("CboIcon.Properties.Items94"), CType(resources.GetObject("CboIcon.Properties.Items95"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items96"), resources.GetObject("CboIcon.Properties.Items97"), CType(resources.GetObject("CboIcon.Properties.Items98"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items99"), resources.GetObject("CboIcon.Properties.Items100"), CType(resources.GetObject("CboIcon.Properties.Items101"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items102"), resources.GetObject("CboIcon.Properties.Items103"), CType(resources.GetObject("CboIcon.Properties.Items104"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items105"), resources.GetObject("CboIcon.Properties.Items106"), CType(resources.GetObject("CboIcon.Properties.Items107"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items108"), resources.GetObject("CboIcon.Properties.Items109"), CType(resources.GetObject("CboIcon.Properties.Items110"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items111"), resources.GetObject("CboIcon.Properties.Items112"), CType(resources.GetObject("CboIcon.Properties.Items113"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items114"), resources.GetObject("CboIcon.Properties.Items115"), CType(resources.GetObject("CboIcon.Properties.Items116"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("CboIcon.Properties.Items117"), resources.GetObject("CboIcon.Properties.Items118"), CType(resources.GetObject("CboIcon.Properties.Items119"), Integer))})
        Me.CboIcon.Properties.NullValuePrompt = resources.GetString("CboIcon.Properties.NullValuePrompt")
        Me.CboIcon.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("CboIcon.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.CboIcon.Properties.SmallImages = Me.ImageList
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.BtnExcluir)
        Me.Panel4.Controls.Add(Me.BtnSalvar)
        Me.Panel4.Controls.Add(Me.BtnNovo)
        Me.Panel4.Controls.Add(Me.lblRight)
        Me.Panel4.Controls.Add(Me.LblDown)
        Me.Panel4.Controls.Add(Me.LblTop)
        Me.Panel4.Controls.Add(Me.LblLeft)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.CboIcon)
        Me.Panel4.Controls.Add(Me.txtID)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.txtTipo)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Name = "Panel4"
        '
        'BtnExcluir
        '
        resources.ApplyResources(Me.BtnExcluir, "BtnExcluir")
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.UseVisualStyleBackColor = True
        '
        'BtnSalvar
        '
        resources.ApplyResources(Me.BtnSalvar, "BtnSalvar")
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'BtnNovo
        '
        resources.ApplyResources(Me.BtnNovo, "BtnNovo")
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.UseVisualStyleBackColor = True
        '
        'lblRight
        '
        resources.ApplyResources(Me.lblRight, "lblRight")
        Me.lblRight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRight.Name = "lblRight"
        '
        'LblDown
        '
        resources.ApplyResources(Me.LblDown, "LblDown")
        Me.LblDown.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblDown.Name = "LblDown"
        '
        'LblTop
        '
        resources.ApplyResources(Me.LblTop, "LblTop")
        Me.LblTop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblTop.Name = "LblTop"
        '
        'LblLeft
        '
        resources.ApplyResources(Me.LblLeft, "LblLeft")
        Me.LblLeft.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblLeft.Name = "LblLeft"
        '
        'LinkRefresh
        '
        resources.ApplyResources(Me.LinkRefresh, "LinkRefresh")
        Me.LinkRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkRefresh.Name = "LinkRefresh"
        Me.LinkRefresh.TabStop = True
        '
        'FrmPDRType
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.LinkRefresh)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lvLista)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPDRType"
        Me.TopMost = True
        CType(Me.CboIcon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
