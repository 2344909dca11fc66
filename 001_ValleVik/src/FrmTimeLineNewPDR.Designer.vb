<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTimeLineNewPDR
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTimeLineNewPDR))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnSelecionar = New System.Windows.Forms.Button()
        Me.lstTipo = New System.Windows.Forms.ListBox()
        Me.lvPDR = New System.Windows.Forms.ListView()
        Me.chPDIn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPDI = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NudDistancia = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LblDataChegadaAntes = New System.Windows.Forms.Label()
        Me.DateEditChegada = New DevExpress.XtraEditors.DateEdit()
        Me.DateEditPartida = New DevExpress.XtraEditors.DateEdit()
        Me.LblDataPartidaAntes = New System.Windows.Forms.Label()
        Me.LblDataChegadaDepois = New System.Windows.Forms.Label()
        Me.LblDataPartidaDepois = New System.Windows.Forms.Label()
        Me.LblSeqAntes = New System.Windows.Forms.Label()
        Me.LblSeqDepois = New System.Windows.Forms.Label()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnAcima = New System.Windows.Forms.Button()
        Me.BtnAbaixo = New System.Windows.Forms.Button()
        Me.LblSequencia = New System.Windows.Forms.Label()
        CType(Me.NudDistancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditChegada.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditChegada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditPartida.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditPartida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'BtnSelecionar
        '
        resources.ApplyResources(Me.BtnSelecionar, "BtnSelecionar")
        Me.BtnSelecionar.Name = "BtnSelecionar"
        Me.BtnSelecionar.UseVisualStyleBackColor = True
        '
        'lstTipo
        '
        resources.ApplyResources(Me.lstTipo, "lstTipo")
        Me.lstTipo.Name = "lstTipo"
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'NudDistancia
        '
        resources.ApplyResources(Me.NudDistancia, "NudDistancia")
        Me.NudDistancia.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NudDistancia.Name = "NudDistancia"
        Me.NudDistancia.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'LblDataChegadaAntes
        '
        resources.ApplyResources(Me.LblDataChegadaAntes, "LblDataChegadaAntes")
        Me.LblDataChegadaAntes.ForeColor = System.Drawing.Color.Gray
        Me.LblDataChegadaAntes.Name = "LblDataChegadaAntes"
        '
        'DateEditChegada
        '
        resources.ApplyResources(Me.DateEditChegada, "DateEditChegada")
        Me.DateEditChegada.Name = "DateEditChegada"
        Me.DateEditChegada.Properties.AccessibleDescription = resources.GetString("DateEditChegada.Properties.AccessibleDescription")
        Me.DateEditChegada.Properties.AccessibleName = resources.GetString("DateEditChegada.Properties.AccessibleName")
        Me.DateEditChegada.Properties.Appearance.Font = CType(resources.GetObject("DateEditChegada.Properties.Appearance.Font"), System.Drawing.Font)
        Me.DateEditChegada.Properties.Appearance.GradientMode = CType(resources.GetObject("DateEditChegada.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.DateEditChegada.Properties.Appearance.Image = CType(resources.GetObject("DateEditChegada.Properties.Appearance.Image"), System.Drawing.Image)
        Me.DateEditChegada.Properties.Appearance.Options.UseFont = True
        Me.DateEditChegada.Properties.AutoHeight = CType(resources.GetObject("DateEditChegada.Properties.AutoHeight"), Boolean)
        Me.DateEditChegada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEditChegada.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEditChegada.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        Me.DateEditChegada.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditChegada.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm"
        Me.DateEditChegada.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditChegada.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEditChegada.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditChegada.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEditChegada.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEditChegada.Properties.Mask.EditMask = resources.GetString("DateEditChegada.Properties.Mask.EditMask")
        Me.DateEditChegada.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditChegada.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditChegada.Properties.Mask.MaskType = CType(resources.GetObject("DateEditChegada.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditChegada.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEditChegada.Properties.Mask.PlaceHolder"), Char)
        Me.DateEditChegada.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEditChegada.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEditChegada.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditChegada.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditChegada.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditChegada.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditChegada.Properties.NullValuePrompt = resources.GetString("DateEditChegada.Properties.NullValuePrompt")
        Me.DateEditChegada.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditChegada.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEditChegada.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditChegada.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditChegada.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEditChegada.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEditChegada.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEditChegada.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEditChegada.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEditChegada.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEditChegada.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditChegada.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditChegada.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEditChegada.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEditChegada.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditChegada.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'DateEditPartida
        '
        resources.ApplyResources(Me.DateEditPartida, "DateEditPartida")
        Me.DateEditPartida.Name = "DateEditPartida"
        Me.DateEditPartida.Properties.AccessibleDescription = resources.GetString("DateEditPartida.Properties.AccessibleDescription")
        Me.DateEditPartida.Properties.AccessibleName = resources.GetString("DateEditPartida.Properties.AccessibleName")
        Me.DateEditPartida.Properties.Appearance.Font = CType(resources.GetObject("DateEditPartida.Properties.Appearance.Font"), System.Drawing.Font)
        Me.DateEditPartida.Properties.Appearance.GradientMode = CType(resources.GetObject("DateEditPartida.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.DateEditPartida.Properties.Appearance.Image = CType(resources.GetObject("DateEditPartida.Properties.Appearance.Image"), System.Drawing.Image)
        Me.DateEditPartida.Properties.Appearance.Options.UseFont = True
        Me.DateEditPartida.Properties.Appearance.Options.UseTextOptions = True
        Me.DateEditPartida.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DateEditPartida.Properties.AutoHeight = CType(resources.GetObject("DateEditPartida.Properties.AutoHeight"), Boolean)
        Me.DateEditPartida.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEditPartida.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEditPartida.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm"
        Me.DateEditPartida.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditPartida.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm"
        Me.DateEditPartida.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditPartida.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEditPartida.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditPartida.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEditPartida.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEditPartida.Properties.Mask.EditMask = resources.GetString("DateEditPartida.Properties.Mask.EditMask")
        Me.DateEditPartida.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditPartida.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditPartida.Properties.Mask.MaskType = CType(resources.GetObject("DateEditPartida.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditPartida.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEditPartida.Properties.Mask.PlaceHolder"), Char)
        Me.DateEditPartida.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEditPartida.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEditPartida.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditPartida.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditPartida.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditPartida.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditPartida.Properties.NullValuePrompt = resources.GetString("DateEditPartida.Properties.NullValuePrompt")
        Me.DateEditPartida.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditPartida.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEditPartida.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditPartida.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditPartida.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEditPartida.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEditPartida.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEditPartida.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEditPartida.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEditPartida.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEditPartida.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditPartida.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditPartida.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEditPartida.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEditPartida.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditPartida.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LblDataPartidaAntes
        '
        resources.ApplyResources(Me.LblDataPartidaAntes, "LblDataPartidaAntes")
        Me.LblDataPartidaAntes.ForeColor = System.Drawing.Color.Gray
        Me.LblDataPartidaAntes.Name = "LblDataPartidaAntes"
        '
        'LblDataChegadaDepois
        '
        resources.ApplyResources(Me.LblDataChegadaDepois, "LblDataChegadaDepois")
        Me.LblDataChegadaDepois.ForeColor = System.Drawing.Color.Gray
        Me.LblDataChegadaDepois.Name = "LblDataChegadaDepois"
        '
        'LblDataPartidaDepois
        '
        resources.ApplyResources(Me.LblDataPartidaDepois, "LblDataPartidaDepois")
        Me.LblDataPartidaDepois.ForeColor = System.Drawing.Color.Gray
        Me.LblDataPartidaDepois.Name = "LblDataPartidaDepois"
        '
        'LblSeqAntes
        '
        resources.ApplyResources(Me.LblSeqAntes, "LblSeqAntes")
        Me.LblSeqAntes.ForeColor = System.Drawing.Color.Gray
        Me.LblSeqAntes.Name = "LblSeqAntes"
        '
        'LblSeqDepois
        '
        resources.ApplyResources(Me.LblSeqDepois, "LblSeqDepois")
        Me.LblSeqDepois.ForeColor = System.Drawing.Color.Gray
        Me.LblSeqDepois.Name = "LblSeqDepois"
        '
        'BtnCancelar
        '
        resources.ApplyResources(Me.BtnCancelar, "BtnCancelar")
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnAcima
        '
        resources.ApplyResources(Me.BtnAcima, "BtnAcima")
        Me.BtnAcima.Image = My.Resources.Resources.Acima1
        Me.BtnAcima.Name = "BtnAcima"
        Me.BtnAcima.UseVisualStyleBackColor = True
        '
        'BtnAbaixo
        '
        resources.ApplyResources(Me.BtnAbaixo, "BtnAbaixo")
        Me.BtnAbaixo.Image = My.Resources.Resources.Abaixo
        Me.BtnAbaixo.Name = "BtnAbaixo"
        Me.BtnAbaixo.UseVisualStyleBackColor = True
        '
        'LblSequencia
        '
        resources.ApplyResources(Me.LblSequencia, "LblSequencia")
        Me.LblSequencia.BackColor = System.Drawing.Color.White
        Me.LblSequencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblSequencia.ForeColor = System.Drawing.Color.Gray
        Me.LblSequencia.Name = "LblSequencia"
        '
        'FrmTimeLineNewPDR
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LblSequencia)
        Me.Controls.Add(Me.BtnAbaixo)
        Me.Controls.Add(Me.BtnAcima)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.LblSeqDepois)
        Me.Controls.Add(Me.LblSeqAntes)
        Me.Controls.Add(Me.LblDataPartidaDepois)
        Me.Controls.Add(Me.LblDataChegadaDepois)
        Me.Controls.Add(Me.LblDataPartidaAntes)
        Me.Controls.Add(Me.DateEditPartida)
        Me.Controls.Add(Me.DateEditChegada)
        Me.Controls.Add(Me.LblDataChegadaAntes)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NudDistancia)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnSelecionar)
        Me.Controls.Add(Me.lstTipo)
        Me.Controls.Add(Me.lvPDR)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTimeLineNewPDR"
        CType(Me.NudDistancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditChegada.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditChegada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditPartida.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditPartida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnSelecionar As System.Windows.Forms.Button
    Friend WithEvents lstTipo As System.Windows.Forms.ListBox
    Friend WithEvents lvPDR As System.Windows.Forms.ListView
    Friend WithEvents chPDIn As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPDI As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NudDistancia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblDataChegadaAntes As System.Windows.Forms.Label
    Friend WithEvents DateEditChegada As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEditPartida As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblDataPartidaAntes As System.Windows.Forms.Label
    Friend WithEvents LblDataChegadaDepois As System.Windows.Forms.Label
    Friend WithEvents LblDataPartidaDepois As System.Windows.Forms.Label
    Friend WithEvents LblSeqAntes As System.Windows.Forms.Label
    Friend WithEvents LblSeqDepois As System.Windows.Forms.Label
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnAcima As System.Windows.Forms.Button
    Friend WithEvents BtnAbaixo As System.Windows.Forms.Button
    Friend WithEvents LblSequencia As System.Windows.Forms.Label
End Class
