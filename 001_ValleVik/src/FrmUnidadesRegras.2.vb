' Builds a rule from the form's condition and action controls, encodes it as a fixed set of
' strings, and saves or deletes it through DClass while keeping the LVRegras list in step.
' SaveRule first validates the form, then turns check boxes into flags and bit masks, numeric
' boxes into text, and output, voice and SMS choices into codes. LblRuleID is the shared state:
' when it is blank, DClass.NewRule inserts the rule and the label then receives the new id;
' otherwise DClass.SetRule updates that id. DelRule reads the same label to pick the rule to
' remove. Errors are caught and reported by message box, with the detail controlled by bShowError.
Imports DevExpress.XtraEditors.Controls

Partial Public Class FrmUnidadesRegras
    Inherits DevExpress.XtraEditors.XtraForm


#Region " Save Rule "

    ''' <summary>
    ''' Validation runs in three stages: at least one condition, a valid schedule if one is used,
    ''' and at least one action. The first failing stage shows its message and returns before
    ''' anything is encoded or saved.
    ''' </summary>
    Private Sub SaveRule()

        Try
            ' Every field starts as an empty string. A field stays empty only where a Select Case
            ' below finds no checked radio button, and it is then passed empty to the database
            ' call.
            Dim id As Integer = 0
            Dim strRule As String = ""
            Dim strState As String = ""
            Dim strA As String = ""
            Dim strB As String = ""
            Dim strC As String = ""
            Dim strD As String = ""
            Dim strE As String = ""
            Dim strF As String = ""
            Dim strG As String = ""
            Dim strH As String = ""
            Dim strI As String = ""
            Dim strJ As String = ""
            Dim strK As String = ""
            Dim strL As String = ""
            Dim strM As String = ""
            Dim strN As String = ""
            Dim strO As String = ""
            Dim strP As String = ""
            Dim strQ As String = ""
            Dim strR As String = ""
            Dim strS As String = ""
            Dim strT As String = ""
            Dim strU As String = ""
            Dim strV As String = ""
            Dim strW As String = ""
            Dim strX As String = ""
            Dim strY As String = ""
            Dim strZ As String = ""
            Dim strAA As String = ""
            Dim strAB As String = ""
            Dim strAC As String = ""
            Dim strAD As String = ""
            Dim strAE As String = ""
            Dim strAF As String = ""
            Dim strAG As String = ""
            Dim strAH As String = ""

            ' The condition check covers the four sensors, zone, schedule, main power, GPRS, both
            ' speed limits and tolerance. Tracking and the outputs count as actions and are
            ' checked separately below.
            If ChkSensor1.Checked = False And ChkSensor2.Checked = False And ChkSensor3.Checked = False _
                And ChkSensor4.Checked = False And ChkZone.Checked = False And ChkSchedule.Checked = False _
                 And ChkMainPower.Checked = False And ChkGPRS.Checked = False And ChkSpeedMin.Checked = False _
                  And ChkSpeedMax.Checked = False And ChkTolerance.Checked = False Then
                MessageBox.Show(Me, My.Resources.Resource.frmObcConfig_btnRptSave_req_condition, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            If ChkSchedule.Checked = True Then
                'Verifica a validade dos horários
                If DateDiff(DateInterval.Minute, DtpSchedule1.Value, DtpSchedule2.Value) < 1 Then
                    MessageBox.Show(Me, My.Resources.Resource.frmObcConfig_btnRptSave_req_schedule, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return
                End If

                If ChkScheduleSeg.Checked = False And ChkScheduleTer.Checked = False And ChkScheduleQua.Checked = False _
                And ChkScheduleQui.Checked = False And ChkScheduleSex.Checked = False And ChkScheduleSab.Checked = False _
                And ChkScheduleDom.Checked = False Then
                    MessageBox.Show(Me, My.Resources.Resource.frmObcConfig_btnRptSave_req_week, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return
                End If
            End If

            If ChkLogging.Checked = False And ChkPolling.Checked = False And ChkTracking.Checked = False _
                And ChkSMS.Checked = False And ChkOutput1.Checked = False And ChkOutput2.Checked = False _
                And ChkOutput3.Checked = False And ChkOutput4.Checked = False And ChkSerial.Checked = False _
                And ChkUSB.Checked = False And ChkVoice.Checked = False Then

                MessageBox.Show(Me, My.Resources.Resource.frmObcConfig_btnRptSave_req_action, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If

            'Put data into string
            If LblRuleID.Text = Nothing Then id = 0 _
            Else id = Convert.ToInt32(LblRuleID.Text)
            strRule = TxtRule.Text
            ' State is "A" when RadAtiva is checked and "I" otherwise.
            strState = IIf(RadAtiva.Checked = True, "A", "I")
            If ChkMainPower.Checked = True Then
                ' SelectedIndex + 1 makes the first combo entry 1, so 0 can mean the condition is
                ' off, and the assignment turns the Integer into text. With no selection,
                ' SelectedIndex is -1 and the value is also 0.
                strA = CboMainPower.SelectedIndex + 1
            Else
                strA = "0"
            End If
            If ChkGPRS.Checked = True Then
                strB = CboGPRS.SelectedIndex + 1
            Else
                strB = "0"
            End If

            ' Sensor selection is built as a four-character binary string with sensor 4 as the
            ' leftmost digit, so sensors 1 and 3 checked give "0101", which BinaryToDecimal then
            ' converts.
            strC = IIf(ChkSensor4.Checked = True, "1", "0")
            strC = strC & IIf(ChkSensor3.Checked = True, "1", "0")
            strC = strC & IIf(ChkSensor2.Checked = True, "1", "0")
            strC = strC & IIf(ChkSensor1.Checked = True, "1", "0")
            strC = BinaryToDecimal(strC)

            ' This uses the same layout as strC, but a digit is 1 only when the sensor is selected
            ' and its On radio is checked, and an unselected sensor is always 0. For example,
            ' sensor 2 selected with On and sensor 1 selected without On gives "0010".
            strD = IIf(ChkSensor4.Checked = True, IIf(RadSensor4On.Checked = True, "1", "0"), "0")
            strD = strD & IIf(ChkSensor3.Checked = True, IIf(RadSensor3On.Checked = True, "1", "0"), "0")
            strD = strD & IIf(ChkSensor2.Checked = True, IIf(RadSensor2On.Checked = True, "1", "0"), "0")
            strD = strD & IIf(ChkSensor1.Checked = True, IIf(RadSensor1On.Checked = True, "1", "0"), "0")
            strD = BinaryToDecimal(strD)

            If ChkZone.Checked = True Then
                ' The zone reference comes from the editor's Tag, not its text. If Tag is Nothing,
                ' ToString throws and the Catch reports the error.
                strE = PCEditReferencia.Tag.ToString
            Else
                strE = ""
            End If
            If ChkZone.Checked = True Then
                strF = CboZoneControl.SelectedIndex + 1
            Else
                strF = "0"
            End If

            ' Unselected speed and tolerance limits are sent as "0" rather than their box values.
            If ChkSpeedMin.Checked = True Then strG = NudSpeedMin.Value.ToString _
            Else strG = "0"
            If ChkSpeedMax.Checked = True Then strH = NudSpeedMax.Value.ToString _
            Else strH = "0"
            If ChkTolerance.Checked = True Then strI = NudTolerance.Value.ToString _
            Else strI = "0"

            If ChkSchedule.Checked = True Then
                ' Weekdays form a bit mask: Dom = 1, Seg = 2, Ter = 4, Qua = 8, Qui = 16, Sex =
                ' 32, Sab = 64. Each step parses the previous text with CInt and adds its bit, so
                ' Seg and Sex checked give 2 + 32 = 34.
                strJ = IIf(ChkScheduleDom.Checked = True, "1", "0")
                strJ = IIf(ChkScheduleSeg.Checked = True, 2 + CInt(strJ), strJ)
                strJ = IIf(ChkScheduleTer.Checked = True, 4 + CInt(strJ), strJ)
                strJ = IIf(ChkScheduleQua.Checked = True, 8 + CInt(strJ), strJ)
                strJ = IIf(ChkScheduleQui.Checked = True, 16 + CInt(strJ), strJ)
                strJ = IIf(ChkScheduleSex.Checked = True, 32 + CInt(strJ), strJ)
                strJ = IIf(ChkScheduleSab.Checked = True, 64 + CInt(strJ), strJ)
            Else
                strJ = "0"
            End If


            ' Both times are converted to UTC before being formatted as four digits, so a picker
            ' showing 14:05 local in a UTC-3 zone gives "1705". The validation above compares the
            ' local values.
            If ChkSchedule.Checked = True Then strK = Format(DtpSchedule1.Value.ToUniversalTime, "HHmm") _
            Else strK = "0"
            If ChkSchedule.Checked = True Then strL = Format(DtpSchedule2.Value.ToUniversalTime, "HHmm") _
            Else strL = "0"
            ' Schedule control uses the same index + 1 coding as main power and GPRS. strM is
            ' passed to NewRule and SetRule ahead of strJ, strK and strL, so the argument order
            ' differs from the order in which the values are built here.
            If ChkSchedule.Checked = True Then strM = cboScheduleControl.SelectedIndex + 1 _
            Else strM = "0"

            ' Action mask: Serial 1, Polling 2, SMS 4, Logging 8, Tracking 16, Voice 32, USB 128.
            ' Bit 64 is never set here, and outputs have their own mask in strP. Polling, Logging
            ' and USB together give 2 + 8 + 128 = 138.
            strN = "0"
            strN = IIf(ChkSerial.Checked = True, 1 + CInt(strN), strN)
            strN = IIf(ChkPolling.Checked = True, 2 + CInt(strN), strN)
            strN = IIf(ChkSMS.Checked = True, 4 + CInt(strN), strN)
            strN = IIf(ChkLogging.Checked = True, 8 + CInt(strN), strN)
            strN = IIf(ChkTracking.Checked = True, 16 + CInt(strN), strN)
            strN = IIf(ChkVoice.Checked = True, 32 + CInt(strN), strN)
            strN = IIf(ChkUSB.Checked = True, 128 + CInt(strN), strN)

            ' When tracking is off, the box's Minimum is sent instead of "0".
            If ChkTracking.Checked = True Then strO = NudTracking.Value.ToString _
            Else strO = NudTracking.Minimum.ToString

            ' Outputs 1 to 4 map to bits 1, 2, 4 and 8, so outputs 1 and 4 give 9.
            strP = "0"
            strP = IIf(ChkOutput1.Checked = True, 1 + CInt(strP), strP)
            strP = IIf(ChkOutput2.Checked = True, 2 + CInt(strP), strP)
            strP = IIf(ChkOutput3.Checked = True, 4 + CInt(strP), strP)
            strP = IIf(ChkOutput4.Checked = True, 8 + CInt(strP), strP)

            ' Each output block yields four values: an "E"/"D" flag, on time, off time and count.
            ' Ativo sends "E" with zeros, Inativo sends "D" with zeros, and Oscilar sends "E" with
            ' the timings. An unselected output sends "D" with zeros, the same as Inativo.
            If ChkOutput1.Checked = True Then
                Select Case True
                    Case RadOutput1Ativo.Checked = True
                        strQ = "E"
                        strR = "0"
                        strS = "0"
                        strT = "0"
                    Case RadOutput1Inativo.Checked = True
                        strQ = "D"
                        strR = "0"
                        strS = "0"
                        strT = "0"
                    Case RadOutput1Oscilar.Checked = True
                        strQ = "E"
                        ' Dividing by 0.1 expresses the time in tenths of the box's unit, so 1.5
                        ' becomes "15". The count is sent as the box value unchanged.
                        strR = Convert.ToString(Convert.ToDouble(NudOutput1Ativo.Value) / 0.1)
                        strS = Convert.ToString(Convert.ToDouble(NudOutput1Inativo.Value) / 0.1)
                        strT = NudOutput1Oscilacoes.Value.ToString
                End Select
            Else
                strQ = "D"
                strR = "0"
                strS = "0"
                strT = "0"
            End If

            ' The blocks for outputs 2 to 4 repeat the output 1 coding with their own controls and
            ' fields.
            If ChkOutput2.Checked = True Then
                Select Case True
                    Case RadOutput2Ativo.Checked = True
                        strU = "E"
                        strV = "0"
                        strW = "0"
                        strX = "0"
                    Case RadOutput2Inativo.Checked = True
                        strU = "D"
                        strV = "0"
                        strW = "0"
                        strX = "0"
                    Case RadOutput2Oscilar.Checked = True
                        strU = "E"
                        strV = Convert.ToString(Convert.ToDouble(NudOutput2Ativo.Value) / 0.1)
                        strW = Convert.ToString(Convert.ToDouble(NudOutput2Inativo.Value) / 0.1)
                        strX = NudOutput2Oscilacoes.Value.ToString
                End Select
            Else
                strU = "D"
                strV = "0"
                strW = "0"
                strX = "0"
            End If

            If ChkOutput3.Checked = True Then
                Select Case True
                    Case RadOutput3Ativo.Checked = True
                        strY = "E"
                        strZ = "0"
                        strAA = "0"
                        strAB = "0"
                    Case RadOutput3Inativo.Checked = True
                        strY = "D"
                        strZ = "0"
                        strAA = "0"
                        strAB = "0"
                    Case RadOutput3Oscilar.Checked = True
                        strY = "E"
                        strZ = Convert.ToString(Convert.ToDouble(NudOutput3Ativo.Value) / 0.1)
                        strAA = Convert.ToString(Convert.ToDouble(NudOutput3Inativo.Value) / 0.1)
                        strAB = NudOutput3Oscilacoes.Value.ToString
                End Select
            Else
                strY = "D"
                strZ = "0"
                strAA = "0"
                strAB = "0"
            End If

            If ChkOutput4.Checked = True Then
                Select Case True
                    Case RadOutput4Ativo.Checked = True
                        strAC = "E"
                        strAD = "0"
                        strAE = "0"
                        strAF = "0"
                    Case RadOutput4Inativo.Checked = True
                        strAC = "D"
                        strAD = "0"
                        strAE = "0"
                        strAF = "0"
                    Case RadOutput4Oscilar.Checked = True
                        strAC = "E"
                        strAD = Convert.ToString(Convert.ToDouble(NudOutput4Ativo.Value) / 0.1)
                        strAE = Convert.ToString(Convert.ToDouble(NudOutput4Inativo.Value) / 0.1)
                        strAF = NudOutput4Oscilacoes.Value.ToString
                End Select
            Else
                strAC = "D"
                strAD = "0"
                strAE = "0"
                strAF = "0"
            End If

            ' Voice target is 0 for RadVozCentral and 1 to 10 for the numbered radios. With voice
            ' off it is also "0", so off and central send the same value, and only the voice bit
            ' in strN tells them apart.
            If ChkVoice.Checked = True Then
                Select Case True
                    Case RadVozCentral.Checked = True
                        strAG = "0"
                    Case RadVoz1.Checked = True
                        strAG = "1"
                    Case RadVoz2.Checked = True
                        strAG = "2"
                    Case RadVoz3.Checked = True
                        strAG = "3"
                    Case RadVoz4.Checked = True
                        strAG = "4"
                    Case RadVoz5.Checked = True
                        strAG = "5"
                    Case RadVoz6.Checked = True
                        strAG = "6"
                    Case RadVoz7.Checked = True
                        strAG = "7"
                    Case RadVoz8.Checked = True
                        strAG = "8"
                    Case RadVoz9.Checked = True
                        strAG = "9"
                    Case RadVoz10.Checked = True
                        strAG = "10"
                End Select
            Else
                strAG = "0"
            End If

            ' SMS target uses the same 0 to 10 coding as voice, and the SMS bit in strN likewise
            ' separates off from central.
            If ChkSMS.Checked = True Then
                Select Case True
                    Case RadSMSCentral.Checked = True
                        strAH = "0"
                    Case RadSMS1.Checked = True
                        strAH = "1"
                    Case RadSMS2.Checked = True
                        strAH = "2"
                    Case RadSMS3.Checked = True
                        strAH = "3"
                    Case RadSMS4.Checked = True
                        strAH = "4"
                    Case RadSMS5.Checked = True
                        strAH = "5"
                    Case RadSMS6.Checked = True
                        strAH = "6"
                    Case RadSMS7.Checked = True
                        strAH = "7"
                    Case RadSMS8.Checked = True
                        strAH = "8"
                    Case RadSMS9.Checked = True
                        strAH = "9"
                    Case RadSMS10.Checked = True
                        strAH = "10"
                End Select
            Else
                strAH = "0"
            End If

            If id = 0 Then
                'Insert data base
                Dim rule As DataClass.NewItemStruct
                ' Only ErrID = 0 counts as success. On any other value no list row or message is
                ' added and the label stays blank.
                rule = DClass.NewRule(strRule, strState, strA, strB, strC, strD, strE, strF, strG, strH, strI, strM, strJ, strK, strL, strN, strO, strP, strQ, strR, strS, strT, strU, strV, strW, strX, strY, strZ, strAA, strAB, strAC, strAD, strAE, strAF, strAG, strAH)

                If rule.ErrID = 0 Then
                    'Insert listview item
                    LblRuleID.Text = rule.NewID
                    Dim LV As New ListViewItem
                    LV.Text = rule.NewID
                    LV.SubItems.Add(strRule)
                    LVRegras.Items.Add(LV)
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else
                'Update database
                If DClass.SetRule(id, strRule, strState, strA, strB, strC, strD, strE, strF, strG, strH, strI, strM, strJ, strK, strL, strN, strO, strP, strQ, strR, strS, strT, strU, strV, strW, strX, strY, strZ, strAA, strAB, strAC, strAD, strAE, strAF, strAG, strAH) = True Then
                    'Update listview item
                    Dim aux As Integer = 0
                    ' Rows are matched by comparing their text with id, which VB converts for the
                    ' comparison. Only the first match gets the new name, and the list is
                    ' unchanged if no row matches or if SetRule returned False.
                    For aux = 0 To LVRegras.Items.Count - 1
                        If LVRegras.Items(aux).Text = id Then
                            LVRegras.Items(aux).SubItems(1).Text = strRule
                            Exit For
                        End If
                    Next
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            ' With bShowError off, only the exception message is shown. The database and the list
            ' may then not reflect the attempt.
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "SaveRule", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

#End Region


#Region " Del Rule "

    Private Sub DelRule()
        Try
            ' A blank label means no saved rule is loaded, so there is nothing to delete.
            If LblRuleID.Text = Nothing Then Exit Sub
            Dim id As Integer = Convert.ToInt32(LblRuleID.Text)
            ' The list row is removed only after DClass.DelRule returns True. A False result
            ' leaves the list and the label unchanged, with no message.
            If DClass.DelRule(id) = True Then
                ' Only the first row whose text matches id is removed.
                For aux As Integer = 0 To LVRegras.Items.Count - 1
                    If LVRegras.Items(aux).Text = id Then
                        LVRegras.Items(aux).Remove()
                        Exit For
                    End If
                Next
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' With bShowError off, an exception here is swallowed with no message at all, unlike
            ' SaveRule, which always shows one.
            If bShowError = True Then MessageBox.Show(Me, ex.ToString, "DelRule", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
