' Runs the main window's lifecycle and its menu. On load it applies the application skin, shows
' the login dialog modally, subscribes to system-panel and reconnection events from ModMain,
' DClass and MClass, and starts the clock timer. A reconnection notice opens a progress window,
' and the matching connected or reconnected event hides it. Every way of closing goes through
' CloseIt, which asks for confirmation and sets IsAppClosing so the FormClosing handler does not
' ask again. StartPlay and StopPlay drive a looping alert sound, and most menu items just open
' their screen.
Imports System.Device.Location

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid.Handler
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Selection
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Try
            ' The skin is set before FrmLogin is created, so the login dialog is already drawn
            ' with the default skin.
            UserLookAndFeel.Default.SkinName = SClass.SkinName 'Aplica o skin default da aplicação para o desktop

            SetText()

            fLogin = New FrmLogin
            ' NewUser is subscribed only while the modal login is open: ShowDialog blocks until
            ' the dialog closes, and the handler is then removed.
            AddHandler fLogin.NewUser, AddressOf NewUser
            fLogin.ShowDialog(Me)
            RemoveHandler fLogin.NewUser, AddressOf NewUser
            Catch ex As Exception
                System.Diagnostics.Trace.WriteLine(ex.ToString())
            End Try

            ' MClass.MsgConnected and DClass.Reconnected both go to HideProgressWindow, so
            ' whichever source reconnects closes the window that its Reconnecting event opened.
            AddHandler ModMain.ShowSystemPanel, AddressOf Me.ShowSystemPanel
            AddHandler DClass.ShowSystemPanel, AddressOf Me.ShowSystemPanel
            AddHandler MClass.Reconnecting, AddressOf Me.Reconnecting
            AddHandler MClass.MsgConnected, AddressOf Me.HideProgressWindow
            AddHandler DClass.Reconnecting, AddressOf Me.Reconnecting
            AddHandler DClass.Reconnected, AddressOf Me.HideProgressWindow

            ' If any earlier step throws, it is caught and traced above, so the handlers and the
            ' clock timer are still set up.
            TimerDateTime.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Reconnecting(msg As String)
        Try
            ShowProgressWindow("Aguarde", msg)
            ' DoEvents pumps pending messages so the progress window is painted before control
            ' returns to whoever raised the event.
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Closing is always cancelled here, and it prompts only while IsAppClosing is False.
            ' For example, clicking X runs CloseIt, and answering Yes sets IsAppClosing. The
            ' Me.Close inside CloseIt then raises FormClosing again, which is cancelled without a
            ' second prompt, and StopApplication runs next.
            e.Cancel = True
            If Not IsAppClosing Then CloseIt()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LblAlerta_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LblAlerta.LinkClicked
        OpenAlertas()
    End Sub

#Region "Media Playing"

    Private Sub StartPlay()
        Try
            PlayAlert = True
            ' The file is looked up in a sounds folder under the executable's startup folder,
            ' giving startup folder\sounds\Alert.wav.
            Me.Player.SoundLocation = String.Format("{0}\sounds\Alert.wav", System.Windows.Forms.Application.StartupPath)
            ' LoadAsync returns at once. Playback starts only in Player_LoadCompleted once the
            ' file has loaded.
            Me.Player.LoadAsync()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Player_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles Player.LoadCompleted
        Try
            ' If the load did not complete, for example because the file is missing, no sound
            ' plays and the method returns silently.
            If Me.Player.IsLoadCompleted Then
                Me.Player.PlayLooping()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub StopPlay()
        Try
            ' PlayAlert is cleared together with stopping the player, so the flag and playback
            ' stay in step.
            PlayAlert = False
            Me.Player.Stop()
        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        CloseIt()
    End Sub
    Private Sub CloseIt()
        Try
            ' Only a Yes answer proceeds. No, or closing the message box, leaves the application
            ' running with IsAppClosing still False.
            If System.Windows.Forms.MessageBox.Show(Me, My.Resources.Resource.fechar_confirma, My.Resources.Resource.msgBoxCaption, System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                RemoveHandler ModMain.ShowSystemPanel, AddressOf Me.ShowSystemPanel
                ' IsAppClosing must be set before Me.Close, or the FormClosing handler would call
                ' CloseIt and prompt again.
                IsAppClosing = True
                CloseWindows()
                Me.Close()
                StopApplication()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripMenuItem.Click
        OpenMenu()
    End Sub

    Private Sub AtualizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtualizarToolStripMenuItem.Click
        UpdateApp()
    End Sub

    Private Sub TrocarUsuarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocarUsuarioToolStripMenuItem.Click
        OpenLogin()
    End Sub

    Private Sub TcpMonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TcpMonitorToolStripMenuItem.Click
        OpenMonitor()
    End Sub

    Private Sub LocalidadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalidadesToolStripMenuItem.Click
        OpenLocalidades()
    End Sub

    Private Sub ConfiguracoesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguracoesToolStripMenuItem.Click
        OpenConfiguracoes()
    End Sub

    Private Sub GerenciarToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles GerenciarToolStripMenuItem.DropDownOpening
        Try
            ' The TCP monitor item is re-evaluated each time the menu opens, so it tracks the
            ' current user after a login switch. It is shown only when UsrName equals "MASTER".
            If SClass.UsrName = "MASTER" Then
                TcpMonitorToolStripMenuItem.Visible = True
            Else
                TcpMonitorToolStripMenuItem.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DomíniosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomíniosToolStripMenuItem.Click
        OpenDominio()
    End Sub

    Private Sub CadastroDeUsuariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroDeUsuariosToolStripMenuItem.Click
        OpenUsuarios()
    End Sub

    Private Sub CadastroDeGruposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroDeGruposToolStripMenuItem.Click
        OpenGrupos()
    End Sub

    Private Sub HistoricoDeAcoesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoricoDeAcoesToolStripMenuItem.Click
        OpenLog()
    End Sub
    Private Sub ContasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContasToolStripMenuItem.Click
        OpenContas()
    End Sub

    Private Sub ListaDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaDeVeiculosToolStripMenuItem.Click
        ' This item and the one below open the same vehicles screen, differing only in the tab
        ' selected.
        OpenVeiculosTab0()
    End Sub

    Private Sub CadastroDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroDeVeiculosToolStripMenuItem.Click
        OpenVeiculosTab1()
    End Sub

End Class
