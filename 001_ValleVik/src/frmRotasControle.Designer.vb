<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRotasControle
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRotasControle))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.BtnInserir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlRotas = New DevExpress.XtraGrid.GridControl()
        Me.LogisticsEmbeddedRoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewRotas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogisticsEmbeddedRoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.TabStop = True
        '
        'tbbSair
        '
        resources.ApplyResources(Me.tbbSair, "tbbSair")
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnInserir
        '
        resources.ApplyResources(Me.BtnInserir, "BtnInserir")
        Me.BtnInserir.Name = "BtnInserir"
        '
        'BtnRemover
        '
        resources.ApplyResources(Me.BtnRemover, "BtnRemover")
        Me.BtnRemover.Name = "BtnRemover"
        '
        'GridControlRotas
        '
        resources.ApplyResources(Me.GridControlRotas, "GridControlRotas")
        Me.GridControlRotas.DataSource = Me.LogisticsEmbeddedRoutesBindingSource
        Me.GridControlRotas.MainView = Me.GridViewRotas
        Me.GridControlRotas.Name = "GridControlRotas"
        Me.GridControlRotas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRotas})
        '
        'LogisticsEmbeddedRoutesBindingSource
        '
        Me.LogisticsEmbeddedRoutesBindingSource.DataMember = "LogisticsEmbeddedRoutes"
        Me.LogisticsEmbeddedRoutesBindingSource.DataSource = Me.DSHelios
        '
        'GridViewRotas
        '
        Me.GridViewRotas.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewRotas.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewRotas.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewRotas.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewRotas.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRotas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewRotas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewRotas.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewRotas.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewRotas.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewRotas.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewRotas.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRotas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewRotas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewRotas.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewRotas.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewRotas.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewRotas.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewRotas.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRotas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewRotas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewRotas.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewRotas.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewRotas.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewRotas.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRotas.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewRotas.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRotas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewRotas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewRotas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colUnitID, Me.colRouteID, Me.colRoute, Me.colDescription, Me.colDate, Me.colUserID, Me.colUser})
        Me.GridViewRotas.GridControl = Me.GridControlRotas
        resources.ApplyResources(Me.GridViewRotas, "GridViewRotas")
        Me.GridViewRotas.Name = "GridViewRotas"
        Me.GridViewRotas.OptionsBehavior.Editable = False
        '
        'colRepositoryID
        '
        resources.ApplyResources(Me.colRepositoryID, "colRepositoryID")
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        '
        'colRepository
        '
        resources.ApplyResources(Me.colRepository, "colRepository")
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        '
        'colUnitID
        '
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        '
        'colRouteID
        '
        resources.ApplyResources(Me.colRouteID, "colRouteID")
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        '
        'colRoute
        '
        resources.ApplyResources(Me.colRoute, "colRoute")
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        '
        'colDescription
        '
        resources.ApplyResources(Me.colDescription, "colDescription")
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        '
        'colDate
        '
        resources.ApplyResources(Me.colDate, "colDate")
        Me.colDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDate.FieldName = "[Date]"
        Me.colDate.Name = "colDate"
        '
        'colUserID
        '
        resources.ApplyResources(Me.colUserID, "colUserID")
        Me.colUserID.FieldName = "UserID"
        Me.colUserID.Name = "colUserID"
        '
        'colUser
        '
        resources.ApplyResources(Me.colUser, "colUser")
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        '
        'BtnAtualizar
        '
        resources.ApplyResources(Me.BtnAtualizar, "BtnAtualizar")
        Me.BtnAtualizar.Image = CType(resources.GetObject("BtnAtualizar.Image"), System.Drawing.Image)
        Me.BtnAtualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.BtnAtualizar.Name = "BtnAtualizar"
        '
        'BtnImprimir
        '
        resources.ApplyResources(Me.BtnImprimir, "BtnImprimir")
        Me.BtnImprimir.Name = "BtnImprimir"
        '
        'FrmRotasControle
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.GridControlRotas)
        Me.Controls.Add(Me.BtnRemover)
        Me.Controls.Add(Me.BtnInserir)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmRotasControle"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlRotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogisticsEmbeddedRoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents BtnInserir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemover As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlRotas As DevExpress.XtraGrid.GridControl
    Friend WithEvents LogisticsEmbeddedRoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridViewRotas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
End Class
