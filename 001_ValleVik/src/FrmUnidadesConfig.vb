''' <summary>
''' Lists the units; Configurar (or a double click) opens the configuration window of the focused
''' unit's hardware (TK, ST, MXT, E3, Easy, HM) beside this one and loads the unit into it. The
''' windows it opens report through this form's ShowWindowPanel and ShowRuleWindow.
''' </summary>
Public Class FrmUnidadesConfig
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRuleWindow()

    Public Sub New()
        InitializeComponent()
        Me.Text = "Configuração de Unidades"
    End Sub

    Private Sub FrmUnidadesConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list is loaded when the form opens and again on each Listar.
        GetUnits()
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        GetUnits()
    End Sub

    Private Sub BtnRegras_Click(sender As Object, e As EventArgs) Handles BtnRegras.Click
        RaiseEvent ShowRuleWindow()
    End Sub

    Private Sub BtnConfigurar_Click(sender As Object, e As EventArgs) Handles BtnConfigurar.Click
        Configurar()
    End Sub

    Private Sub ViewUnits_DoubleClick(sender As Object, e As EventArgs) Handles ViewUnits.DoubleClick
        Configurar()
    End Sub

    Private Sub GetUnits()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Errors are swallowed, so a failed load leaves the grid as it was. The Finally block
            ' resets the cursor either way.
            GridUnits.DataSource = DClass.GetUnitsReport()
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the configuration window that matches the focused unit's hardware name and loads the
    ''' unit into it once it is shown.
    ''' </summary>
    Private Sub Configurar()
        Try
            Dim drv As DSHelios.UnitsReportRow = CType(ViewUnits.GetFocusedDataRow(), DSHelios.UnitsReportRow)
            If drv Is Nothing Then
                MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim UnitID As String = drv.UnitID
            ' The name is trimmed and upper-cased before it is matched. For example, " st300 "
            ' becomes "ST300" and goes to the ST branch. A null hardware becomes "" and reaches
            ' Case Else.
            Dim hw As String = If(drv.IsNull("Hardware"), "", drv.Hardware.Trim.ToUpper)

            Cursor.Current = Cursors.WaitCursor
            ' Select Case True checks each prefix in order, and only the first match runs.
            Select Case True
                Case hw.StartsWith("TK")
                    ' Each branch works the same way: a new window every time, even for a unit
                    ' already open. Its events are relayed before it is shown, and the unit is
                    ' loaded only after ShowChild.
                    Dim frm As New FrmUnidadesConfigTK
                    AddHandler frm.ShowWindowPanel, AddressOf Child_ShowWindowPanel
                    AddHandler frm.ShowRuleWindow, AddressOf Child_ShowRuleWindow
                    ShowChild(frm)
                    frm.GetUnitConfig(UnitID)
                Case hw.StartsWith("ST")
                    Dim frm As New FrmUnidadesConfigST
                    AddHandler frm.ShowWindowPanel, AddressOf Child_ShowWindowPanel
                    AddHandler frm.ShowRuleWindow, AddressOf Child_ShowRuleWindow
                    ShowChild(frm)
                    frm.GetUnitConfig(UnitID)
                Case hw.StartsWith("MXT")
                    Dim frm As New FrmUnidadesConfigMXT
                    AddHandler frm.ShowWindowPanel, AddressOf Child_ShowWindowPanel
                    AddHandler frm.ShowRuleWindow, AddressOf Child_ShowRuleWindow
                    ShowChild(frm)
                    frm.GetUnitConfig(UnitID)
                Case hw.StartsWith("E3")
                    Dim frm As New FrmUnidadesConfigE3
                    AddHandler frm.ShowWindowPanel, AddressOf Child_ShowWindowPanel
                    AddHandler frm.ShowRuleWindow, AddressOf Child_ShowRuleWindow
                    ShowChild(frm)
                    frm.GetUnitConfig(UnitID)
                Case hw.StartsWith("EASY")
                    Dim frm As New FrmUnidadesConfigEasy
                    AddHandler frm.ShowWindowPanel, AddressOf Child_ShowWindowPanel
                    AddHandler frm.ShowRuleWindow, AddressOf Child_ShowRuleWindow
                    ShowChild(frm)
                    frm.GetUnitConfig(UnitID)
                Case hw.StartsWith("HM")
                    Dim frm As New FrmUnidadesConfigHM
                    AddHandler frm.ShowWindowPanel, AddressOf Child_ShowWindowPanel
                    AddHandler frm.ShowRuleWindow, AddressOf Child_ShowRuleWindow
                    ShowChild(frm)
                    frm.GetUnitConfig(UnitID)
                Case Else
                    ' The message names the hardware as normalised above. When the hardware is
                    ' null, the name is empty.
                    MessageBox.Show(Me, "Não há configuração para o equipamento " & hw & ".", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "Configurar", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            ' This also runs on the early Exit Sub, so the wait cursor never stays on.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows a configuration window as a tab of the main window when this form is one, or on its
    ''' own otherwise.
    ''' </summary>
    Private Sub ShowChild(ByVal frm As Form)
        ' TypeOf is False when MdiParent is Nothing, so a form with no MDI parent opens the window
        ' on its own.
        If TypeOf Me.MdiParent Is FrmMain Then
            DirectCast(Me.MdiParent, FrmMain).ShowFormInControl(frm)
        Else
            frm.Show()
        End If
    End Sub

    Private Sub Child_ShowWindowPanel(ByVal value As String)
        ' Forwards a child window's request to whoever listens to this form. These handlers are
        ' never removed.
        RaiseEvent ShowWindowPanel(value)
    End Sub

    Private Sub Child_ShowRuleWindow()
        ' This is the same event that BtnRegras raises, so listeners can't tell whether it came
        ' from this form or a child window.
        RaiseEvent ShowRuleWindow()
    End Sub

End Class
