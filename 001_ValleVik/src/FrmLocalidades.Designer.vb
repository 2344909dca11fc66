<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocalidades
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
        Me.GrpPaises = New DevExpress.XtraEditors.GroupControl()
        Me.GridPaises = New DevExpress.XtraGrid.GridControl()
        Me.ViewPaises = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCountryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountryCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtPaisID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtPais = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtPaisSigla = New System.Windows.Forms.TextBox()
        Me.BtnPaisNovo = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPaisGravar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPaisExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.GrpEstados = New DevExpress.XtraEditors.GroupControl()
        Me.GridEstados = New DevExpress.XtraGrid.GridControl()
        Me.ViewEstados = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colStateID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStateCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtEstadoID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtEstado = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtEstadoSigla = New System.Windows.Forms.TextBox()
        Me.BtnEstadoNovo = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEstadoGravar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEstadoExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.GrpCidades = New DevExpress.XtraEditors.GroupControl()
        Me.GridCidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewCidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtCidadeID = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCidade = New System.Windows.Forms.TextBox()
        Me.BtnCidadeNovo = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCidadeGravar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCidadeExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridPaises, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPaises, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpPaises.SuspendLayout()
        CType(Me.GridEstados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEstados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpEstados.SuspendLayout()
        CType(Me.GridCidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewCidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCidades.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrpPaises
        '
        Me.GrpPaises.Location = New System.Drawing.Point(12, 12)
        Me.GrpPaises.Name = "GrpPaises"
        Me.GrpPaises.Size = New System.Drawing.Size(290, 450)
        Me.GrpPaises.Text = "Países"
        Me.GridPaises.Location = New System.Drawing.Point(8, 26)
        Me.GridPaises.MainView = Me.ViewPaises
        Me.GridPaises.Name = "GridPaises"
        Me.GridPaises.Size = New System.Drawing.Size(274, 290)
        Me.GridPaises.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewPaises})
        Me.ViewPaises.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCountryID, Me.colCountry, Me.colCountryCode})
        Me.ViewPaises.GridControl = Me.GridPaises
        Me.ViewPaises.Name = "ViewPaises"
        Me.ViewPaises.OptionsBehavior.Editable = False
        Me.ViewPaises.OptionsView.ShowGroupPanel = False
        Me.colCountryID.Caption = "País#"
        Me.colCountryID.FieldName = "CountryID"
        Me.colCountryID.Name = "colCountryID"
        Me.colCountryID.Visible = True
        Me.colCountryID.VisibleIndex = 0
        Me.colCountryID.Width = 60
        Me.colCountry.Caption = "País"
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.Visible = True
        Me.colCountry.VisibleIndex = 1
        Me.colCountry.Width = 140
        Me.colCountryCode.Caption = "Sigla"
        Me.colCountryCode.FieldName = "CountryCode"
        Me.colCountryCode.Name = "colCountryCode"
        Me.colCountryCode.Visible = True
        Me.colCountryCode.VisibleIndex = 2
        Me.colCountryCode.Width = 50
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 329)
        Me.Label1.Text = "ID"
        Me.TxtPaisID.Location = New System.Drawing.Point(60, 326)
        Me.TxtPaisID.Name = "TxtPaisID"
        Me.TxtPaisID.Size = New System.Drawing.Size(80, 20)
        Me.TxtPaisID.ReadOnly = True
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(8, 355)
        Me.Label2.Text = "País"
        Me.TxtPais.Location = New System.Drawing.Point(60, 352)
        Me.TxtPais.Name = "TxtPais"
        Me.TxtPais.Size = New System.Drawing.Size(222, 20)
        Me.TxtPais.MaxLength = 50
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 381)
        Me.Label3.Text = "Sigla"
        Me.TxtPaisSigla.Location = New System.Drawing.Point(60, 378)
        Me.TxtPaisSigla.Name = "TxtPaisSigla"
        Me.TxtPaisSigla.Size = New System.Drawing.Size(60, 20)
        Me.TxtPaisSigla.MaxLength = 5
        Me.BtnPaisNovo.Location = New System.Drawing.Point(8, 410)
        Me.BtnPaisNovo.Name = "BtnPaisNovo"
        Me.BtnPaisNovo.Size = New System.Drawing.Size(86, 26)
        Me.BtnPaisNovo.Text = "Novo"
        Me.BtnPaisGravar.Location = New System.Drawing.Point(100, 410)
        Me.BtnPaisGravar.Name = "BtnPaisGravar"
        Me.BtnPaisGravar.Size = New System.Drawing.Size(86, 26)
        Me.BtnPaisGravar.Text = "Salvar"
        Me.BtnPaisExcluir.Location = New System.Drawing.Point(192, 410)
        Me.BtnPaisExcluir.Name = "BtnPaisExcluir"
        Me.BtnPaisExcluir.Size = New System.Drawing.Size(86, 26)
        Me.BtnPaisExcluir.Text = "Excluir"
        Me.GrpPaises.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridPaises, Me.Label1, Me.TxtPaisID, Me.Label2, Me.TxtPais, Me.Label3, Me.TxtPaisSigla, Me.BtnPaisNovo, Me.BtnPaisGravar, Me.BtnPaisExcluir})
        '
        'GrpEstados
        '
        Me.GrpEstados.Location = New System.Drawing.Point(312, 12)
        Me.GrpEstados.Name = "GrpEstados"
        Me.GrpEstados.Size = New System.Drawing.Size(290, 450)
        Me.GrpEstados.Text = "Estados"
        Me.GridEstados.Location = New System.Drawing.Point(8, 26)
        Me.GridEstados.MainView = Me.ViewEstados
        Me.GridEstados.Name = "GridEstados"
        Me.GridEstados.Size = New System.Drawing.Size(274, 290)
        Me.GridEstados.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewEstados})
        Me.ViewEstados.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colStateID, Me.colState, Me.colStateCode})
        Me.ViewEstados.GridControl = Me.GridEstados
        Me.ViewEstados.Name = "ViewEstados"
        Me.ViewEstados.OptionsBehavior.Editable = False
        Me.ViewEstados.OptionsView.ShowGroupPanel = False
        Me.colStateID.Caption = "Estado#"
        Me.colStateID.FieldName = "StateID"
        Me.colStateID.Name = "colStateID"
        Me.colStateID.Visible = True
        Me.colStateID.VisibleIndex = 0
        Me.colStateID.Width = 60
        Me.colState.Caption = "Estado"
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 1
        Me.colState.Width = 140
        Me.colStateCode.Caption = "Sigla"
        Me.colStateCode.FieldName = "StateCode"
        Me.colStateCode.Name = "colStateCode"
        Me.colStateCode.Visible = True
        Me.colStateCode.VisibleIndex = 2
        Me.colStateCode.Width = 50
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 329)
        Me.Label4.Text = "ID"
        Me.TxtEstadoID.Location = New System.Drawing.Point(60, 326)
        Me.TxtEstadoID.Name = "TxtEstadoID"
        Me.TxtEstadoID.Size = New System.Drawing.Size(80, 20)
        Me.TxtEstadoID.ReadOnly = True
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(8, 355)
        Me.Label5.Text = "Estado"
        Me.TxtEstado.Location = New System.Drawing.Point(60, 352)
        Me.TxtEstado.Name = "TxtEstado"
        Me.TxtEstado.Size = New System.Drawing.Size(222, 20)
        Me.TxtEstado.MaxLength = 50
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 381)
        Me.Label6.Text = "Sigla"
        Me.TxtEstadoSigla.Location = New System.Drawing.Point(60, 378)
        Me.TxtEstadoSigla.Name = "TxtEstadoSigla"
        Me.TxtEstadoSigla.Size = New System.Drawing.Size(60, 20)
        Me.TxtEstadoSigla.MaxLength = 5
        Me.BtnEstadoNovo.Location = New System.Drawing.Point(8, 410)
        Me.BtnEstadoNovo.Name = "BtnEstadoNovo"
        Me.BtnEstadoNovo.Size = New System.Drawing.Size(86, 26)
        Me.BtnEstadoNovo.Text = "Novo"
        Me.BtnEstadoGravar.Location = New System.Drawing.Point(100, 410)
        Me.BtnEstadoGravar.Name = "BtnEstadoGravar"
        Me.BtnEstadoGravar.Size = New System.Drawing.Size(86, 26)
        Me.BtnEstadoGravar.Text = "Salvar"
        Me.BtnEstadoExcluir.Location = New System.Drawing.Point(192, 410)
        Me.BtnEstadoExcluir.Name = "BtnEstadoExcluir"
        Me.BtnEstadoExcluir.Size = New System.Drawing.Size(86, 26)
        Me.BtnEstadoExcluir.Text = "Excluir"
        Me.GrpEstados.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridEstados, Me.Label4, Me.TxtEstadoID, Me.Label5, Me.TxtEstado, Me.Label6, Me.TxtEstadoSigla, Me.BtnEstadoNovo, Me.BtnEstadoGravar, Me.BtnEstadoExcluir})
        '
        'GrpCidades
        '
        Me.GrpCidades.Location = New System.Drawing.Point(612, 12)
        Me.GrpCidades.Name = "GrpCidades"
        Me.GrpCidades.Size = New System.Drawing.Size(290, 450)
        Me.GrpCidades.Text = "Cidades"
        Me.GridCidades.Location = New System.Drawing.Point(8, 26)
        Me.GridCidades.MainView = Me.ViewCidades
        Me.GridCidades.Name = "GridCidades"
        Me.GridCidades.Size = New System.Drawing.Size(274, 290)
        Me.GridCidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewCidades})
        Me.ViewCidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCityID, Me.colCity})
        Me.ViewCidades.GridControl = Me.GridCidades
        Me.ViewCidades.Name = "ViewCidades"
        Me.ViewCidades.OptionsBehavior.Editable = False
        Me.ViewCidades.OptionsView.ShowGroupPanel = False
        Me.colCityID.Caption = "Cidade#"
        Me.colCityID.FieldName = "CityID"
        Me.colCityID.Name = "colCityID"
        Me.colCityID.Visible = True
        Me.colCityID.VisibleIndex = 0
        Me.colCityID.Width = 60
        Me.colCity.Caption = "Cidade"
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 1
        Me.colCity.Width = 190
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 329)
        Me.Label7.Text = "ID"
        Me.TxtCidadeID.Location = New System.Drawing.Point(60, 326)
        Me.TxtCidadeID.Name = "TxtCidadeID"
        Me.TxtCidadeID.Size = New System.Drawing.Size(80, 20)
        Me.TxtCidadeID.ReadOnly = True
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(8, 355)
        Me.Label8.Text = "Cidade"
        Me.TxtCidade.Location = New System.Drawing.Point(60, 352)
        Me.TxtCidade.Name = "TxtCidade"
        Me.TxtCidade.Size = New System.Drawing.Size(222, 20)
        Me.TxtCidade.MaxLength = 50
        Me.BtnCidadeNovo.Location = New System.Drawing.Point(8, 410)
        Me.BtnCidadeNovo.Name = "BtnCidadeNovo"
        Me.BtnCidadeNovo.Size = New System.Drawing.Size(86, 26)
        Me.BtnCidadeNovo.Text = "Novo"
        Me.BtnCidadeGravar.Location = New System.Drawing.Point(100, 410)
        Me.BtnCidadeGravar.Name = "BtnCidadeGravar"
        Me.BtnCidadeGravar.Size = New System.Drawing.Size(86, 26)
        Me.BtnCidadeGravar.Text = "Salvar"
        Me.BtnCidadeExcluir.Location = New System.Drawing.Point(192, 410)
        Me.BtnCidadeExcluir.Name = "BtnCidadeExcluir"
        Me.BtnCidadeExcluir.Size = New System.Drawing.Size(86, 26)
        Me.BtnCidadeExcluir.Text = "Excluir"
        Me.GrpCidades.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridCidades, Me.Label7, Me.TxtCidadeID, Me.Label8, Me.TxtCidade, Me.BtnCidadeNovo, Me.BtnCidadeGravar, Me.BtnCidadeExcluir})
        '
        'BtnFechar
        '
        Me.BtnFechar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnFechar.Location = New System.Drawing.Point(814, 472)
        Me.BtnFechar.Name = "BtnFechar"
        Me.BtnFechar.Size = New System.Drawing.Size(86, 26)
        Me.BtnFechar.Text = "Fechar"
        '
        'FrmLocalidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnFechar
        Me.ClientSize = New System.Drawing.Size(912, 510)
        Me.Controls.Add(Me.GrpPaises)
        Me.Controls.Add(Me.GrpEstados)
        Me.Controls.Add(Me.GrpCidades)
        Me.Controls.Add(Me.BtnFechar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLocalidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Localidades"
        CType(Me.GridPaises, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPaises, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpPaises.ResumeLayout(False)
        Me.GrpPaises.PerformLayout()
        CType(Me.GridEstados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEstados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpEstados.ResumeLayout(False)
        Me.GrpEstados.PerformLayout()
        CType(Me.GridCidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewCidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpCidades.ResumeLayout(False)
        Me.GrpCidades.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrpPaises As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridPaises As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewPaises As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCountryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountryCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtPaisID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtPais As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtPaisSigla As System.Windows.Forms.TextBox
    Friend WithEvents BtnPaisNovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPaisGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPaisExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GrpEstados As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridEstados As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewEstados As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStateID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStateCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtEstadoID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtEstado As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtEstadoSigla As System.Windows.Forms.TextBox
    Friend WithEvents BtnEstadoNovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEstadoGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEstadoExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GrpCidades As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridCidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewCidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCityID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtCidadeID As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCidade As System.Windows.Forms.TextBox
    Friend WithEvents BtnCidadeNovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCidadeGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCidadeExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnFechar As DevExpress.XtraEditors.SimpleButton
End Class
