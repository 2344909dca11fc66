' Collects a name, description, transport mode, toll choice and risk for a route whose coordinates
' are handed in beforehand, and saves it through DClass.NewRoute. The caller must call StartMe
' before the user saves, because Save sends the Coordinates field stored there. Load fills the
' three combo boxes, and the toolbar button tagged "Gravar" runs Save. Save validates the input,
' shows an embedded status window, stores the route, and on success shows the new code and locks
' the inputs. The progress helpers move onto the UI thread when needed and create the status form
' only once.
Imports System.Windows.Forms

Public Class FrmReplayRota
    Dim Ris As RiscoClass

    ''' <summary>
    ''' Working values for DClass.NewRoute: Save fills most of them just before the call, and
    ''' StartMe fills Coordinates and CoordsNumber.
    ''' </summary>
    Dim Route As String
    Dim Description As String
    Dim Mode As String
    Dim TransportMode As Integer
    Dim Toll As Integer
    Dim Time As Integer
    Dim Size As Integer
    Dim Length As Integer
    Dim CoordsNumber As Integer
    Dim Coordinates As String
    Dim RiskID As Integer
    Dim TypeID As Integer

    ''' <summary>
    ''' Created on the first ShowProgressWindow call and reused after that, so the Cancelled handler
    ''' is attached only once.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmReplayRoute_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CboTransMode.Items.Clear()
            CboTransMode.Items.Add(My.Resources.Resource.frmRoteiros_cbotransmode1)
            CboTransMode.Items.Add(My.Resources.Resource.frmRoteiros_cbotransmode2)
            CboTransMode.Items.Add(My.Resources.Resource.frmRoteiros_cbotransmode3)
            CboTransMode.Items.Add(My.Resources.Resource.frmRoteiros_cbotransmode4)
            ' The second entry is preselected, and Save adds 1 to the index, so the default
            ' TransportMode is 2.
            CboTransMode.SelectedIndex = 1
            'end transmode

            CboPedagio.Items.Clear()
            CboPedagio.Items.Add(My.Resources.Resource.frmRoteiros_cboPedagio1)
            CboPedagio.Items.Add(My.Resources.Resource.frmRoteiros_cboPedagio2)
            ' Save stores this index as Toll without adding 1, so the default Toll is 1 and the
            ' other choice gives 0.
            CboPedagio.SelectedIndex = 1
            'end pedagio
            ' популярную список рисков е выбираем первый риск
            Try
                CboRisco.Items.Clear()
                Ris = New RiscoClass
                ' If the bound list is empty, setting SelectedIndex to 0 throws. The inner Catch
                ' reports it, and Load still goes on to focus the name box.
                CboRisco.DataSource = Ris.Lista(False)
                CboRisco.SelectedIndex = 0
            Catch ex As Exception
                ' Errors are shown only while bShowError is set; otherwise they pass silently.
                If bShowError Then Windows.Forms.MessageBox.Show(Me, ex.ToString, "frmReplayRoute_Load", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

            TxtRota.Focus()
        Catch ex As Exception
            If bShowError Then Windows.Forms.MessageBox.Show(Me, ex.ToString, "frmReplayRoute_Load", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            ' Runs even when loading failed, so the save button is always enabled.
            tbbGravar.Enabled = True
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Public Sub StartMe(ByVal Coords As String, ByVal CoordsNum As String)
        Try
            'save coords
            Coordinates = Coords
            ' A non-numeric CoordsNum makes CInt throw after Coordinates has already been stored,
            ' so CoordsNumber keeps its earlier value (0 on a new form).
            CoordsNumber = CInt(CoordsNum)

        Catch ex As Exception
            If bShowError Then Windows.Forms.MessageBox.Show(Me, ex.ToString, "StartMe", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons are matched by their Tag string. A button whose Tag matches neither case
            ' does nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Gravar"
                    Save()
            End Select
        Catch ex As Exception
            If bShowError Then Windows.Forms.MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Save()
        Try
            ' Only an exactly empty name is rejected; a name made of spaces passes.
            If TxtRota.Text = "" Then
                MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_gravar_req_name, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' "[0000]" marks an unsaved form. After a save, the label holds the new ID, so later
            ' clicks return silently. For example, ID 57 shows as "[0057]".
            If LblCodigo.Text <> "[0000]" Then Exit Sub
            ' приготриваем к записи 
            Route = TxtRota.Text
            Description = TxtDescricao.Text
            Mode = "D"
            ' Combo indexes 0 to 3 become transport modes 1 to 4.
            TransportMode = CboTransMode.SelectedIndex + 1
            Toll = CboPedagio.SelectedIndex
            Time = 0
            Size = 0
            Length = 0
            ' Risk ID comes from list position: the first entry (index 0) gives 1. If the risk
            ' list failed to load, SelectedIndex is -1 and the route is not saved.
            If CboRisco.SelectedIndex < 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_gravar_erro, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            RiskID = CboRisco.SelectedIndex + 1
            TypeID = 0

            ' NewRoute runs on the UI thread. DoEvents lets the status window paint before that
            ' blocking call starts.
            ShowProgressWindow("Aguarde", My.Resources.Resource.frmRoteiros_fStatus_saving)
            Application.DoEvents()
            ' -------------------- save now
            Dim NewRoute As DataClass.NewItemStruct = DClass.NewRoute(Route,
                                                             Description,
                                                             Mode,
                                                             CStr(Time),
                                                             CStr(Size),
                                                             CStr(Length),
                                                             Coordinates,
                                                             CStr(RiskID),
                                                             CStr(TypeID))

            ' ErrID 0 means the route was stored. ErrID 1 means a matching route already exists,
            ' and NewID holds its ID for the message. Any other ErrID gets no message.
            Select Case NewRoute.ErrID
                Case 0
                    'ok
                    Dim NewID As Integer = NewRoute.NewID
                    LblCodigo.Text = Format(NewID, "[0000]")
                    LblDate.Text = Format(Now, My.Resources.Resource.DateTimeFormat)
                    ' The inputs are locked so the fields on screen stay the same as the record
                    ' just saved.
                    TxtRota.Enabled = False
                    TxtDescricao.Enabled = False
                    CboTransMode.Enabled = False
                    CboPedagio.Enabled = False
                    CboRisco.Enabled = False

                    HideProgressWindow()
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case 1
                    'old route exists
                    HideProgressWindow()
                    MessageBox.Show(Me, ModFunctions.res(My.Resources.Resource.frmRoteiros_gravar_rv1, CStr(NewRoute.NewID), ""), My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select
            ' Hides the window on every path through the Select, including ErrID values it does
            ' not handle.
            HideProgressWindow()
        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' The generic failure message is always shown; the full exception is shown only when
            ' bShowError is set.
            MessageBox.Show(Me, My.Resources.Resource.frmRoteiros_gravar_erro, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    'start --------------------------------------------- Progress Window
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' When called from another thread, this calls itself again on the UI thread through
            ' Invoke and waits for it to finish.
            If Me.InvokeRequired Then

                Dim D As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(D, New Object() {Caption, Description})
            Else

                If fStatusWnd Is Nothing Then

                    fStatusWnd = New FrmStatusWnd
                    ' A form must stop being top-level before it can take a Parent. Setting Parent
                    ' to Me first would throw.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled

                End If

                fStatusWnd.ShowWindow(Caption, Description)
                ' Brought to the front again on each show so it stays above the form's other
                ' controls.
                fStatusWnd.BringToFront()

            End If
        Catch ex As Exception
            ' Unlike the other handlers, this error message is not gated by bShowError.
            MessageBox.Show(ex.ToString(), "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then

                Dim D As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(D)
            Else

                ' If the window was never shown, fStatusWnd is Nothing and hiding does nothing.
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub Cancelled()

    End Sub
    'end --------------------------------------------- Progress Window
End Class
