' Loads one stored rule into the editing controls, lists all rules, and runs the sensor, schedule,
' zone and reference-picker controls, plus an embedded progress overlay. GetRule reads a single
' rule row and turns its packed integer masks (inputs, weekdays, actions, outputs) into checkboxes
' and radio buttons. It tests each mask from the highest bit down and subtracts each bit it finds.
' The reference picker runs as a chain: opening the popup binds CboTipo, choosing a type calls
' FillLista, and BtnSelecionar writes the chosen ID and name back into PCEditReferencia. The
' progress methods move calls from other threads onto the UI thread with Invoke, and they create a
' single status form inside this one on first use.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports System.Drawing.Printing
Imports Google.KML
Imports DevExpress.XtraBars

Partial Public Class FrmUnidadesRegras
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Methods "

#Region " Rules "

    ''' <summary>
    ''' Mask decoding here only ever sets checkboxes and radio buttons to checked; it never clears
    ''' controls that are already checked. Any exception stops the load at that point, and fields
    ''' set before it keep their new values.
    ''' </summary>
    Private Sub GetRule(RuleID As Int32)
        Try

            'Init Variables
            Dim i As Integer
            Dim Inp As String

            'Rules
            With DClass.GetRule(RuleID)
                ' Only a lookup that returns exactly one row is used; zero rows, or more than one,
                ' leave every control as it was.
                If .Rows.Count = 1 Then
                    With CType(.Rows(0), DSHelios.RuleRow)

                        'Info Gerais
                        LblRuleID.Text = .RuleID
                        TxtRule.Text = .Rule
                        ' Status "A" checks RadAtiva and "I" checks RadInativa; any other value
                        ' leaves both radios unchanged.
                        Select Case .Status
                            Case "A"
                                RadAtiva.Checked = True
                            Case "I"
                                RadInativa.Checked = True
                        End Select

                        'Alimentacao
                        If .MainPower = 0 Then
                            ' A zero MainPower means the feature is off: the checkbox is cleared
                            ' and the combo is reset to its first entry.
                            ChkMainPower.Checked = False
                            CboMainPower.SelectedIndex = 0
                        Else
                            ChkMainPower.Checked = True
                            ' A nonzero value is a 1-based position in the combo, so MainPower 2
                            ' selects index 1.
                            CboMainPower.SelectedIndex = .MainPower - 1
                        End If
                        ' GPRS uses the same encoding as MainPower: zero means off, otherwise
                        ' value minus one is the combo index.
                        If .GPRS = 0 Then
                            ChkGPRS.Checked = False
                            CboGPRS.SelectedIndex = 0
                        Else
                            ChkGPRS.Checked = True
                            CboGPRS.SelectedIndex = .GPRS - 1
                        End If

                        ' Input Mask
                        If .InputMask > 0 Then
                            ' InputMask bits map 8 to sensor 4, 4 to sensor 3, 2 to sensor 2 and 1
                            ' to sensor 1. For example, 10 checks sensor 4, leaves 2, then checks
                            ' sensor 2.
                            i = .InputMask
                            ' The On state of each enabled sensor is read from characters 4 to 7
                            ' of this string: position 4 for sensor 4 down to position 7 for
                            ' sensor 1. The string must be at least eight characters long, or
                            ' Substring throws.
                            Inp = DecimalToBinary(.InputControl)
                            If i >= 8 Then
                                ChkSensor4.Checked = True
                                If Inp.Substring(4, 1) = "1" Then
                                    RadSensor4On.Checked = True
                                End If
                                i -= 8
                            End If
                            If i >= 4 Then
                                ChkSensor3.Checked = True
                                If Inp.Substring(5, 1) = "1" Then
                                    RadSensor3On.Checked = True
                                End If
                                i -= 4
                            End If
                            If i >= 2 Then
                                ChkSensor2.Checked = True
                                If Inp.Substring(6, 1) = "1" Then
                                    RadSensor2On.Checked = True
                                End If
                                i -= 2
                            End If
                            If i = 1 Then
                                ChkSensor1.Checked = True
                                If Inp.Substring(7, 1) = "1" Then
                                    RadSensor1On.Checked = True
                                End If
                            End If
                        End If

                        ' Referencia
                        If Not .IsReferenceIDNull Then
                            ' Tag holds the reference ID. On this path it comes from the row; on
                            ' the null path it is the string "0"; BtnSelecionar stores a UInt32.
                            ' Code that reads Tag has to accept each of these.
                            PCEditReferencia.Tag = .ReferenceID
                            PCEditReferencia.Text = .Reference
                        Else
                            PCEditReferencia.Tag = "0"
                            PCEditReferencia.Text = ""
                        End If

                        'Zona
                        Select Case .ZoneControl
                            ' ZoneControl is a string code. "0" turns zone control off, and "1" to
                            ' "4" turn it on with combo index 0 to 3. Any other value leaves both
                            ' controls unchanged.
                            Case "0"
                                ChkZone.Checked = False
                                CboZoneControl.SelectedIndex = 0
                            Case "1"
                                ChkZone.Checked = True
                                CboZoneControl.SelectedIndex = 0
                            Case "2"
                                ChkZone.Checked = True
                                CboZoneControl.SelectedIndex = 1
                            Case "3"
                                ChkZone.Checked = True
                                CboZoneControl.SelectedIndex = 2
                            Case "4"
                                ChkZone.Checked = True
                                CboZoneControl.SelectedIndex = 3
                        End Select

                        'Velocidade
                        If .MinSpeed = 0 Then
                            ' Zero means the limit is off, for the minimum speed, the maximum
                            ' speed and the tolerance alike. A nonzero value checks the box and
                            ' loads the spinner.
                            ChkSpeedMin.Checked = False
                            NudSpeedMin.Value = 0
                        Else
                            ChkSpeedMin.Checked = True
                            ' NumericUpDown.Value throws ArgumentOutOfRangeException when the
                            ' value is outside the spinner's Minimum and Maximum. The outer Catch
                            ' handles it, and the rest of the rule is not loaded.
                            NudSpeedMin.Value = .MinSpeed
                        End If
                        If .MaxSpeed = 0 Then
                            ChkSpeedMax.Checked = False
                            NudSpeedMax.Value = 0
                        Else
                            ChkSpeedMax.Checked = True
                            NudSpeedMax.Value = .MaxSpeed
                        End If
                        If .Tolerance = 0 Then
                            ChkTolerance.Checked = False
                            NudTolerance.Value = 0
                        Else
                            ChkTolerance.Checked = True
                            NudTolerance.Value = .Tolerance
                        End If

                        ' Horario
                        Dim Timeper1, Timeper2 As String
                        Dim DT As Date
                        ' A nonzero ScheduleControl turns the schedule on and is also the 1-based
                        ' index for cboScheduleControl. When it is zero, the schedule controls are
                        ' not touched.
                        If .ScheduleControl <> 0 Then
                            ChkSchedule.Checked = True
                            PnlSchedule.Enabled = True
                            ' Times are stored as integers in HHmm form. Padding with "0000" makes
                            ' the hour and minute substrings fixed, so 830 becomes "0830", which
                            ' gives hour 8 and minute 30.
                            Timeper1 = .StartTime.ToString("0000")
                            Timeper2 = .EndTime.ToString("0000")
                            ' The substrings are converted implicitly to the Integer hour and
                            ' minute arguments, and only the time of day of DT is used. A Date
                            ' built this way has Kind Unspecified, which ToLocalTime treats as
                            ' UTC. The stored time is therefore shown shifted to local time; at
                            ' UTC-3, 0830 displays as 05:30.
                            DT = New Date(2000, 6, 6, Timeper1.Substring(0, 2), Timeper1.Substring(2, 2), 0)
                            DtpSchedule1.Text = Format(DT.ToLocalTime, DtpSchedule1.CustomFormat)
                            DT = New Date(2000, 6, 6, Timeper2.Substring(0, 2), Timeper2.Substring(2, 2), 0)
                            DtpSchedule2.Text = Format(DT.ToLocalTime, DtpSchedule2.CustomFormat)
                            ' DaysOfWeek bits: 64 ChkScheduleSab, 32 Sex, 16 Qui, 8 Qua, 4 Ter, 2
                            ' Seg, 1 Dom. For example, 62 checks Sex, Qui, Qua, Ter and Seg, and
                            ' leaves 0.
                            i = .DaysOfWeek
                            If i >= 64 Then
                                ChkScheduleSab.Checked = True
                                i -= 64
                            End If
                            If i >= 32 Then
                                ChkScheduleSex.Checked = True
                                i -= 32
                            End If
                            If i >= 16 Then
                                ChkScheduleQui.Checked = True
                                i -= 16
                            End If
                            If i >= 8 Then
                                ChkScheduleQua.Checked = True
                                i -= 8
                            End If
                            If i >= 4 Then
                                ChkScheduleTer.Checked = True
                                i -= 4
                            End If
                            If i >= 2 Then
                                ChkScheduleSeg.Checked = True
                                i -= 2
                            End If
                            If i = 1 Then
                                ChkScheduleDom.Checked = True
                            End If
                            cboScheduleControl.SelectedIndex = .ScheduleControl - 1
                        End If

                        'Acoes
                        i = .ActionMask

                        ' ActionMask bits tested: 128 USB, 32 voice, 16 tracking, 8 logging, 4
                        ' SMS, 2 polling, 1 serial; there is no test for 64. For example, 164
                        ' gives USB (36 left), then voice (4 left), then SMS.
                        If i >= 128 Then
                            ChkUSB.Checked = True
                            i -= 128
                        End If

                        If i >= 32 Then
                            ChkVoice.Checked = True
                            ' VoiceCall 0 selects the central radio, and 1 to 10 select RadVoz1 to
                            ' RadVoz10. Any other value leaves every voice radio unchanged.
                            Select Case .VoiceCall
                                Case 0
                                    RadVozCentral.Checked = True
                                Case 1
                                    RadVoz1.Checked = True
                                Case 2
                                    RadVoz2.Checked = True
                                Case 3
                                    RadVoz3.Checked = True
                                Case 4
                                    RadVoz4.Checked = True
                                Case 5
                                    RadVoz5.Checked = True
                                Case 6
                                    RadVoz6.Checked = True
                                Case 7
                                    RadVoz7.Checked = True
                                Case 8
                                    RadVoz8.Checked = True
                                Case 9
                                    RadVoz9.Checked = True
                                Case 10
                                    RadVoz10.Checked = True
                            End Select
                            i -= 32
                        End If
                        If i >= 16 Then
                            ChkTracking.Checked = True
                            ' TimeInterval is loaded only when the tracking bit is set; otherwise
                            ' NudTracking keeps its current value.
                            NudTracking.Value = .TimeInterval
                            i -= 16
                        End If
                        If i >= 8 Then
                            ChkLogging.Checked = True
                            i -= 8
                        End If
                        If i >= 4 Then
                            ChkSMS.Checked = True
                            ' SMS uses the same numbering as VoiceCall: 0 is the central radio,
                            ' and 1 to 10 select RadSMS1 to RadSMS10.
                            Select Case .SMS
                                Case 0
                                    RadSMSCentral.Checked = True
                                Case 1
                                    RadSMS1.Checked = True
                                Case 2
                                    RadSMS2.Checked = True
                                Case 3
                                    RadSMS3.Checked = True
                                Case 4
                                    RadSMS4.Checked = True
                                Case 5
                                    RadSMS5.Checked = True
                                Case 6
                                    RadSMS6.Checked = True
                                Case 7
                                    RadSMS7.Checked = True
                                Case 8
                                    RadSMS8.Checked = True
                                Case 9
                                    RadSMS9.Checked = True
                                Case 10
                                    RadSMS10.Checked = True
                            End Select
                            i -= 4
                        End If
                        If i >= 2 Then
                            ChkPolling.Checked = True
                            i -= 2
                        End If
                        If i = 1 Then
                            ChkSerial.Checked = True
                        End If

                        'Saidas
                        i = .OutputMask
                        ' OutputMask bits map 8 to output 4 down to 1 to output 1. For each
                        ' output, oscillation wins when both timing values are nonzero. Otherwise
                        ' state "D" selects inactive and "E" selects active; any other state
                        ' selects no radio.
                        If i >= 8 Then ' Saida 4
                            ChkOutput4.Checked = True

                            If (.Output4ActiveTime <> 0) And (.Output4InactiveTime <> 0) Then
                                RadOutput4Oscilar.Checked = True
                            ElseIf (.Output4State = "D") Then
                                RadOutput4Inativo.Checked = True
                            ElseIf (.Output4State = "E") Then
                                RadOutput4Ativo.Checked = True
                            End If

                            ' Stored times are in tenths, so 25 is shown as 2.5. A value outside
                            ' the spinner's range throws and ends the load.
                            NudOutput4Ativo.Value = .Output4ActiveTime * 0.1
                            NudOutput4Inativo.Value = .Output4InactiveTime * 0.1
                            NudOutput4Oscilacoes.Value = .Output4ToggleTimes

                            i -= 8
                        End If
                        If i >= 4 Then ' Saida 3
                            ChkOutput3.Checked = True

                            If (.Output3ActiveTime <> 0) And (.Output3InactiveTime <> 0) Then
                                RadOutput3Oscilar.Checked = True
                            ElseIf (.Output3State = "D") Then
                                RadOutput3Inativo.Checked = True
                            ElseIf (.Output3State = "E") Then
                                RadOutput3Ativo.Checked = True
                            End If

                            NudOutput3Ativo.Value = .Output3ActiveTime * 0.1
                            NudOutput3Inativo.Value = .Output3InactiveTime * 0.1
                            NudOutput3Oscilacoes.Value = .Output3ToggleTimes

                            i -= 4
                        End If
                        If i >= 2 Then ' Saida 2
                            ChkOutput2.Checked = True

                            If (.Output2ActiveTime <> 0) And (.Output2InactiveTime <> 0) Then
                                RadOutput2Oscilar.Checked = True
                            ElseIf (.Output2State = "D") Then
                                RadOutput2Inativo.Checked = True
                            ElseIf (.Output2State = "E") Then
                                RadOutput2Ativo.Checked = True
                            End If

                            NudOutput2Ativo.Value = .Output2ActiveTime * 0.1
                            NudOutput2Inativo.Value = .Output2InactiveTime * 0.1
                            NudOutput2Oscilacoes.Value = .Output2ToggleTimes

                            i -= 2
                        End If
                        If i = 1 Then ' Saida 1
                            ChkOutput1.Checked = True

                            If (.Output1ActiveTime <> 0) And (.Output1InactiveTime <> 0) Then
                                RadOutput1Oscilar.Checked = True
                            ElseIf (.Output1State = "D") Then
                                RadOutput1Inativo.Checked = True
                            ElseIf (.Output1State = "E") Then
                                RadOutput1Ativo.Checked = True
                            End If

                            NudOutput1Ativo.Value = .Output1ActiveTime * 0.1
                            NudOutput1Inativo.Value = .Output1InactiveTime * 0.1
                            NudOutput1Oscilacoes.Value = .Output1ToggleTimes
                        End If

                    End With
                End If
            End With

        Catch ex As Exception
            ' Errors appear only when bShowError is set; otherwise the load stops silently at the
            ' failing field.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRule", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one item per rule, with the ID as the item text and the rule name as its subitem. It
    ''' does not clear LVRegras first, so each call adds to the items already there.
    ''' </summary>
    Private Sub GetRules()
        Try
            Dim lstItem As ListViewItem
            With DClass.GetRules
                For Each row As DSHelios.RuleRow In .Rows
                    lstItem = New ListViewItem
                    lstItem.Text = row.RuleID
                    lstItem.SubItems.Add(row.Rule)
                    LVRegras.Items.Add(lstItem)
                Next
            End With
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRules", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " Inputs "

    ''' <summary>
    ''' Unchecking disables the sensor panel and forces the Off radio, so an unused sensor always
    ''' reads as off. The other three sensor handlers follow the same pattern.
    ''' </summary>
    Private Sub ChkSensor1_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSensor1.CheckStateChanged
        PnlInput1.Enabled = ChkSensor1.Checked
        If Not ChkSensor1.Checked Then RadSensor1Off.Checked = True
    End Sub

    ''' <summary>
    ''' Same pattern as sensor 1, for PnlInput2 and RadSensor2Off.
    ''' </summary>
    Private Sub ChkSensor2_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSensor2.CheckStateChanged
        PnlInput2.Enabled = ChkSensor2.Checked
        If Not ChkSensor2.Checked Then RadSensor2Off.Checked = True
    End Sub

    ''' <summary>
    ''' Same pattern as sensor 1, for PnlInput3 and RadSensor3Off.
    ''' </summary>
    Private Sub ChkSensor3_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSensor3.CheckStateChanged
        PnlInput3.Enabled = ChkSensor3.Checked
        If Not ChkSensor3.Checked Then RadSensor3Off.Checked = True
    End Sub

    ''' <summary>
    ''' Same pattern as sensor 1, for PnlInput4 and RadSensor4Off.
    ''' </summary>
    Private Sub ChkSensor4_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSensor4.CheckStateChanged
        PnlInput4.Enabled = ChkSensor4.Checked
        If Not ChkSensor4.Checked Then RadSensor4Off.Checked = True
    End Sub

#End Region

#Region " Horarios "

    ''' <summary>
    ''' The schedule panel is editable only while ChkSchedule is checked; GetRule also enables it
    ''' directly when a rule has a schedule.
    ''' </summary>
    Private Sub ChkSchedule_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSchedule.CheckStateChanged
        PnlSchedule.Enabled = ChkSchedule.Checked
    End Sub

    ''' <summary>
    ''' ChkZone controls PnlReferencia, so a reference can be picked only while zone control is on.
    ''' </summary>
    Private Sub ChkZone_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkZone.CheckStateChanged
        PnlReferencia.Enabled = ChkZone.Checked
    End Sub

    ''' <summary>
    ''' Copies the state of the "all" box to each of the seven weekday boxes, so unchecking it also
    ''' clears them all. Any exception is ignored.
    ''' </summary>
    Private Sub ChkScheduleAll_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkScheduleAll.CheckStateChanged
        Try
            ChkScheduleDom.Checked = ChkScheduleAll.Checked
            ChkScheduleSeg.Checked = ChkScheduleAll.Checked
            ChkScheduleTer.Checked = ChkScheduleAll.Checked
            ChkScheduleQua.Checked = ChkScheduleAll.Checked
            ChkScheduleQui.Checked = ChkScheduleAll.Checked
            ChkScheduleSex.Checked = ChkScheduleAll.Checked
            ChkScheduleSab.Checked = ChkScheduleAll.Checked
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " Referencia "

    ''' <summary>
    ''' Runs each time the reference popup is about to open. It creates a new ReferenciaTipoClass,
    ''' stores it in Tip, and rebinds CboTipo to its list.
    ''' </summary>
    Private Sub PopupContainerEditReferencia_QueryPopUp(sender As Object, e As CancelEventArgs) Handles PCEditReferencia.QueryPopUp
        Try
            Cursor.Current = Cursors.WaitCursor
            ' A bound ComboBox throws if its Items collection is changed, so Items is cleared only
            ' while no DataSource is set.
            If CboTipo.DataSource Is Nothing Then CboTipo.Items.Clear()

            Tip = New ReferenciaTipoClass
            CboTipo.DataSource = Tip.Lista(True)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub CboTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboTipo.SelectedIndexChanged
        Try
            ' Loads the references of the chosen type into lvPDR. If nothing is selected, the cast
            ' or the RFT_ID access fails and the error path runs.
            FillLista(CType(CboTipo.SelectedItem, ReferenciaTipoClass).RFT_ID)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FillLista(TypeID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The list is cleared first so it shows only the references of the type just chosen.
            lvPDR.Items.Clear()

            With DClass.GetReferencesByType(TypeID)
                Dim lstItem As ListViewItem
                For Each row As DSHelios.ReferenceRow In .Rows
                    lstItem = New ListViewItem
                    ' The "##000" format pads IDs to at least three digits, so 7 becomes "007" and
                    ' 1234 stays "1234". BtnSelecionar later parses this text back to a number,
                    ' and the leading zeros do not change the value.
                    lstItem.Text = Format(row.ReferenceID.ToString("##000"), "")
                    lstItem.SubItems.Add(row.Reference)
                    lvPDR.Items.Add(lstItem)
                Next
            End With
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnSelecionar_Click(sender As Object, e As EventArgs) Handles BtnSelecionar.Click
        Try
            ' Column 0 holds the padded ID and column 1 the reference name. With no row selected,
            ' SelectedItems(0) throws, the empty Catch ignores it, and the popup stays open.
            PCEditReferencia.Tag = Convert.ToUInt32(lvPDR.SelectedItems(0).Text)
            PCEditReferencia.Text = lvPDR.SelectedItems(0).SubItems(1).Text
            PCEditReferencia.ClosePopup()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The sorter is created on the first click and assigned on that click, which sorts the list;
    ''' later clicks only update ck and call Sort. Each click calls InvertSortOrder, so clicking
    ''' repeatedly switches the order back and forth. Calls on sender are late-bound because it is
    ''' typed as Object.
    ''' </summary>
    Private Sub lvPDR_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvPDR.ColumnClick
        Try
            If ck Is Nothing Then
                ck = New ListViewItemSorterClass
                ' Clearing the sorter when ck is first created makes the check below assign ck,
                ' instead of calling Sort with some other sorter.
                sender.ListViewItemSorter = Nothing
            End If

            ck.CultureInfoName = SClass.CultureUI.ToString
            ck.Column = e.Column
            ck.ColumnType = ck.DetectColumnType(sender, e.Column)
            ck.CompareMethod = CompareMethod.Binary
            ck.CompareFromLeftToDiff = False
            ck.InvertSortOrder()

            If sender.ListViewItemSorter Is Nothing Then
                sender.ListViewItemSorter = ck
            Else
                sender.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#End Region

#Region " Status "

    ''' <summary>
    ''' From a non-UI thread, the method calls itself again on the UI thread through Invoke and
    ''' waits for it to finish. The status form is created once, as a borderless child hosted inside
    ''' this form. Its Cancelled handler is attached only at creation, so the handler is not added
    ''' more than once.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' Unlike the rule methods, this error message is not controlled by bShowError.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same thread marshalling as ShowProgressWindow. It only hides the status form, which
    ''' stays available for the next show call, and does nothing if the form was never created.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' These signatures match ShowProgressWindow and HideProgressWindow, so the methods can pass
    ''' themselves to Invoke.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Attached to the status form's Cancelled event in ShowProgressWindow.
    ''' </summary>
    Private Sub Cancelled()

    End Sub

    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

#End Region

#End Region

End Class
