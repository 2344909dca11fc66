Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Skins
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraLayout

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows one event row for this screen's unit on the configuration tabs. 407 and 408 carry GSM
    ''' readings and 908 carries a list of settings. Can be called from any thread; the
    ''' InvokeRequired check moves the work to the form's thread.
    ''' </summary>
    Private Sub UpdateInterface(dr As DSHelios.EventsRow)
        ' The outer Try wraps the unit filter, the thread hand-off and the choice of case. The
        ' 407, 408 and 908 cases each catch their own errors. What reaches the last Catch
        ' therefore comes from reading dr, from BeginInvoke, or from splitting the 908 string
        ' before its loop starts. A Nothing row fails at the first read of dr.UnitID and is
        ' handled there as well.
        Try
            ' Events for any other unit are dropped before marshalling, so they never queue work
            ' on the UI thread.
            If UnitID <> dr.UnitID Then Exit Sub


            ' Events may arrive on a thread other than the UI thread. BeginInvoke posts this same
            ' call to the form's thread and returns at once, so the caller does not wait for the
            ' controls to update. The posted call repeats the UnitID check and then takes the Else
            ' branch.
            If Me.XtraTabControl1.InvokeRequired Then
                ' UpdateInterfaceCallBack must keep the same signature as this method for
                ' AddressOf to bind to it.
                Dim d As New UpdateInterfaceCallBack(AddressOf UpdateInterface)
                ' The posted delegate holds a reference to dr, not a copy of its fields. The
                ' posted call reads UnitID, EventID and Parameters only when it runs on the form's
                ' thread. Several events posted in a row run in the order they were posted, and
                ' each one updates the controls on its own. BeginInvoke needs the form's window
                ' handle. If it cannot post, it throws and the outer Catch handles it.
                Me.BeginInvoke(d, New Object() {dr})

            Else
                ' Only EventIDs 407, 408 and 908 change the screen. Any other event passes through
                ' without effect.
                Select Case dr.EventID

                    ' Example: the payload " A = 5 " splits into " A " and " 5 ", and LblGsmEstado
                    ' shows "5". A payload without "=" splits into one element, so reading
                    ' param(1) throws and the label keeps its text.
                    Case 407
                        ' Each event case has its own Try. A malformed 407 payload is reported
                        ' here, when bShowError is True, and never reaches the outer handler.
                        Try
                            ' The 407 payload is a single ID=value pair, and only the trimmed
                            ' value is shown.
                            Dim param() As String = dr.Parameters.Split("=")
                            Dim varID As String = param(0).Trim
                            ' Split keeps every "="-separated part, but only the second one is
                            ' read here. A value that contains "=" is cut at it: "A=1=2" shows
                            ' "1".
                            Dim varValor As String = param(1).Trim
                            ' An empty value after "=" still replaces the label and leaves it
                            ' blank. Only a thrown exception leaves the old text in place.
                            LblGsmEstado.Text = varValor
                        Catch ex As Exception
                            ' With bShowError off, a parse failure is dropped silently and the
                            ' labels keep their previous text.
                            If bShowError Then
                                ' ex.ToString gives the exception type, message and stack trace.
                                ' Passing Me as the owner makes the box modal to this form, so
                                ' this method does not return until the box is closed.
                                MessageBox.Show(Me, ex.ToString, "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                        End Try
                    ' For 408, only the part after the first "=" is read. That part is then split
                    ' a second time, on commas, into the fields listed below.
                    Case 408
                        ' This Try is separate from the 407 Try and from the outer one. A
                        ' malformed 408 list is reported under the same caption when bShowError is
                        ' True, and the method then ends normally.
                        Try
                            ' The 408 payload is ID=list. The list holds 15 comma-separated
                            ' fields: LblGsmLAC first, then seven pairs of cell ID and signal.
                            Dim param() As String = dr.Parameters.Split("=")
                            ' Anything after a second "=" in the payload is dropped before the
                            ' comma split, because only param(1) is kept.
                            Dim varvalor As String = param(1).Trim
                            ' Fields are assigned in order. A shorter list throws at the first
                            ' missing index; earlier labels are already updated and the rest keep
                            ' their old text. Example: "10,1,20" sets LblGsmLAC to 10,
                            ' LblGsmCellID1 to 1 and LblGsmSignal1 to 20, then fails on var(3).
                            ' The fields are not trimmed, so a space after a comma reaches the
                            ' label.
                            Dim var() As String = varvalor.Split(",")
                            ' From var(1) on, the fields alternate. An odd index k fills
                            ' LblGsmCellID((k + 1) / 2), and the even index after it fills the
                            ' matching LblGsmSignal. Example: var(9) fills LblGsmCellID5 and
                            ' var(10) fills LblGsmSignal5.
                            LblGsmLAC.Text = var(0)
                            LblGsmCellID1.Text = var(1)
                            ' Empty fields still count as positions. "10,,20" leaves LblGsmCellID1
                            ' blank and puts "20" in LblGsmSignal1, so a missing reading does not
                            ' shift the fields after it.
                            LblGsmSignal1.Text = var(2)
                            LblGsmCellID2.Text = var(3)
                            LblGsmSignal2.Text = var(4)
                            LblGsmCellID3.Text = var(5)
                            LblGsmSignal3.Text = var(6)
                            LblGsmCellID4.Text = var(7)
                            LblGsmSignal4.Text = var(8)
                            LblGsmCellID5.Text = var(9)
                            LblGsmSignal5.Text = var(10)
                            LblGsmCellID6.Text = var(11)
                            LblGsmSignal6.Text = var(12)
                            LblGsmCellID7.Text = var(13)
                            ' A list longer than fifteen fields updates the same fifteen labels.
                            ' Fields from var(15) on are split but not shown.
                            LblGsmSignal7.Text = var(14)
                        Catch ex As Exception
                            If bShowError Then
                                MessageBox.Show(Me, ex.ToString, "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                        End Try
                    ' The split of dr.Parameters sits outside the per-pair Try. A failure there
                    ' goes to the outer Catch, and no pair is applied.
                    Case 908
                        ' Event 908 carries many settings in one string: pairs separated by '|',
                        ' each written as ID=value, for example "TLTM=60|TLTRK=E". The pairs are
                        ' applied in order, each in its own Try. A pair that throws is shown
                        ' when bShowError is on and skipped, and the pairs after it are still
                        ' applied. Controls already set by earlier pairs keep their new values.
                        Dim params() As String = dr.Parameters.Split("|")
                        ' GetUpperBound(0) is the last index, so the loop visits each
                        ' "|"-separated piece once, in order. An empty Parameters string still
                        ' yields one empty piece. That piece fails at param(1), so the event
                        ' causes at most one error message and no change on screen.
                        For i As Integer = 0 To params.GetUpperBound(0)
                            ' With bShowError True, each failing pair shows its own message box
                            ' before the loop moves on. A string with three bad pairs shows three
                            ' boxes, one after another.
                            Try
                            ' A pair without '=' leaves param with a single element, so param(1)
                            ' throws IndexOutOfRangeException. This includes the empty entry
                            ' produced by a trailing '|'. A value that itself contains '=' keeps
                            ' only the text up to that character.
                            Dim param() As String = params(i).Split("=")
                            ' Trimming the key lets spaces around "|" and "=" through, so " TLTM =
                            ' 60 " is handled as key TLTM with value 60.
                            Dim varID As String = param(0).Trim
                            ' Both parts are trimmed, so " E " matches "E". Numeric settings go
                            ' through Convert.ToInt32, CInt, CDbl or CDec. These throw on empty or
                            ' non-numeric text, which skips that pair.
                            Dim varvalor As String = param(1).Trim

                            ' A key that matches no Case below does nothing and raises no error.
                            ' The rest of the string is still applied around it. When two pairs in
                            ' one event carry the same key, the later pair decides what is shown,
                            ' because each assignment replaces the one before it.
                            Select Case varID
                                'Versões
                                Case "UPMDL"
                                    ' Identity values are shown as received. UPUNID and UPPWD go
                                    ' to editable text boxes, and the rest go to labels.
                                    LblIDModelo.Text = varvalor
                                ' UPFRW and UPPROT go to labels as received. A later 908 event
                                ' carrying either key replaces the old text, even when the new
                                ' value is empty.
                                Case "UPFRW"
                                    LblIDFirmware.Text = varvalor
                                Case "UPPROT"
                                    LblIDProtocolo.Text = varvalor
                                Case "UPUNID"
                                    ' Text boxes, spin edits and combos set by a 908 event are
                                    ' overwritten. Any text the user typed into TxtIDNumero, or
                                    ' into any other editable control below, is replaced by the
                                    ' value in the event.
                                    TxtIDNumero.Text = varvalor
                                Case "UPBAND", "UPBAND1"

                                Case "UPPWD"
                                    ' TxtIDSenha is filled through its Text property like the
                                    ' other text boxes, so an empty value after "=" clears it.
                                    TxtIDSenha.Text = varvalor
                                    'Entradas
                                Case "ICST[0]"
                                    ' Only "E" and "D" are mapped; any other value leaves the
                                    ' label unchanged. The same E/D rule applies to every two-way
                                    ' setting below.
                                    Select Case varvalor
                                        ' The whole trimmed value is compared, so "E1" or
                                        ' "Enabled" matches neither case and the label keeps its
                                        ' previous text.
                                        Case "E"
                                            LblINPEstado1.Text = "Ativado"
                                        Case "D"
                                            LblINPEstado1.Text = "Desativado"
                                    End Select
                                ' ICST[1] to ICST[3] repeat the rule for inputs 2 to 4. Each key
                                ' changes only its own label, so one 908 event may update any
                                ' subset of the four.
                                Case "ICST[1]"
                                    Select Case varvalor
                                        Case "E"
                                            LblINPEstado2.Text = "Ativado"
                                        Case "D"
                                            LblINPEstado2.Text = "Desativado"
                                    End Select
                                Case "ICST[2]"
                                    Select Case varvalor
                                        Case "E"
                                            LblINPEstado3.Text = "Ativado"
                                        Case "D"
                                            LblINPEstado3.Text = "Desativado"
                                    End Select
                                Case "ICST[3]"
                                    Select Case varvalor
                                        Case "E"
                                            LblINPEstado4.Text = "Ativado"
                                        Case "D"
                                            LblINPEstado4.Text = "Desativado"
                                    End Select
                                ' Convert.ToDecimal parses with the current culture. 10 ^ -1 is
                                ' the Double 0.1, so "3" gives a Double slightly above 0.3.
                                ' Converting that Double to Decimal rounds it to 15 significant
                                ' digits, which gives exactly 0.3.
                                Case "ICDLY[0]"
                                    ' ICDLY[n] fills the delay for input n+1, scaled by one tenth:
                                    ' "25" becomes 2.5. 10 ^ -1 is a Double, so the product is a
                                    ' Double and is converted to Decimal on assignment.
                                    NudInpAtraso1.Value = Convert.ToDecimal(varvalor) * 10 ^ -1
                                Case "ICDLY[1]"
                                    ' A non-numeric ICDLY value throws inside Convert.ToDecimal
                                    ' before NudInpAtraso2 is touched, so the previous delay
                                    ' stays.
                                    NudInpAtraso2.Value = Convert.ToDecimal(varvalor) * 10 ^ -1
                                Case "ICDLY[2]"
                                    NudInpAtraso3.Value = Convert.ToDecimal(varvalor) * 10 ^ -1
                                Case "ICDLY[3]"
                                    NudInpAtraso4.Value = Convert.ToDecimal(varvalor) * 10 ^ -1
                                Case "ICACT[0]"
                                    ' The unit's code is used directly as the item index. The
                                    ' combo's item order must therefore follow the unit's
                                    ' numbering. The same holds for ICMOD, SRBPS and UPSP.
                                    CboINPDisparo1.SelectedIndex = Convert.ToInt32(varvalor)
                                ' Example: "0" selects the first item of CboINPDisparo2 and "2"
                                ' the third. Convert.ToInt32 accepts only whole numbers, so "1.5"
                                ' throws and the selection is not changed.
                                Case "ICACT[1]"
                                    CboINPDisparo2.SelectedIndex = Convert.ToInt32(varvalor)
                                Case "ICACT[2]"
                                    CboINPDisparo3.SelectedIndex = Convert.ToInt32(varvalor)
                                Case "ICACT[3]"
                                    CboINPDisparo4.SelectedIndex = Convert.ToInt32(varvalor)
                                Case "ICCNT[0]"
                                    ' ICCNT values are copied as text with no parsing. Any value,
                                    ' numeric or not, is shown as is, and a non-numeric count does
                                    ' not throw here.
                                    TxtINPPulsos1.Text = varvalor
                                Case "ICCNT[1]"
                                    TxtINPPulsos2.Text = varvalor
                                Case "ICCNT[2]"
                                    TxtINPPulsos3.Text = varvalor
                                Case "ICCNT[3]"
                                    TxtINPPulsos4.Text = varvalor
                                ' The key is matched as literal text, brackets and colon included.
                                Case "IAVAL[0:0]"
                                    ' IAVAL[0:0] is the only analog key this method handles. Its
                                    ' text goes to LblINPEstadoAna1 unparsed.
                                    LblINPEstadoAna1.Text = varvalor
                                Case "PNMOD"
                                    ' PNMOD codes 0, 1 and 2 each select one of three radios. Any
                                    ' other code leaves the previous choice selected.
                                    Select Case varvalor
                                        Case "0"
                                            RadInpPanico249.Checked = True
                                        Case "1"
                                            RadInpPanico250.Checked = True
                                        Case "2"
                                            RadInpPanico251.Checked = True

                                    End Select
                                Case "PNIN"
                                    ' Convert.ToInt32 accepts only whole numbers: "3" and "+3"
                                    ' work, while "3.5" or an empty value throws and skips the
                                    ' pair. PWMSENS further down uses CInt instead.
                                    NudInpPortaPanico.Value = Convert.ToInt32(varvalor)
                                Case "PNTM"
                                    ' PNTM uses the same integer parse. Example: the pair
                                    ' "PNTM=30" sets NudInpIntervaloPanico to 30.
                                    NudInpIntervaloPanico.Value = Convert.ToInt32(varvalor)
                                Case "PNST"
                                    Select Case varvalor
                                        Case "E"
                                            RadInpEstadoPanicoOn.Checked = True
                                        Case "D"
                                            RadInpEstadoPanicoOff.Checked = True

                                    End Select


                                    '00 Stand-Alone
                                    '01 Alarme
                                Case "ICMOD[0]"
                                    ' Convert.ToInt32 ignores leading zeros, so the two-digit
                                    ' codes "00" and "01" select indexes 0 and 1.
                                    CboINPTrabalho1.SelectedIndex = Convert.ToInt32(varvalor)
                                Case "ICMOD[1]"
                                    CboINPTrabalho2.SelectedIndex = Convert.ToInt32(varvalor)
                                Case "ICMOD[2]"
                                    CboINPTrabalho3.SelectedIndex = Convert.ToInt32(varvalor)
                                Case "ICMOD[3]"
                                    CboINPTrabalho4.SelectedIndex = Convert.ToInt32(varvalor)
                                ' E selects RadSerModoDTR and D selects RadSerModoFluxo.
                                Case "SRDTR"
                                    Select Case varvalor
                                        Case "E"
                                            RadSerModoDTR.Checked = True
                                        Case "D"
                                            RadSerModoFluxo.Checked = True

                                    End Select
                                Case "SRACK"
                                    ' SRACK is parsed like the other counts. The parsed number is
                                    ' handed straight to NudSerEspera, and any exception from that
                                    ' assignment is caught by the pair's Try.
                                    NudSerEspera.Value = Convert.ToInt32(varvalor)
                                ' All eight boxes are cleared first, so a bit missing from the new
                                ' value shows as unchecked instead of keeping the state from an
                                ' earlier event.
                                Case "SREV"
                                    ChkSerVelocidade.Checked = False
                                    ChkSerEnergia.Checked = False
                                    ChkSerGPRS.Checked = False
                                    ChkSerAtuadores.Checked = False
                                    ChkSerSensores.Checked = False
                                    ChkSerFirmware.Checked = False
                                    ChkSerPanico.Checked = False
                                    ChkSerRastreamento.Checked = False
                                    ' Convert.ToInt32 reads the text as a decimal integer, so
                                    ' "133" gives 133. The tests below treat it as a bitmask: 128
                                    ' ChkSerVelocidade, 64 ChkSerEnergia, 32 ChkSerGPRS, 16
                                    ' ChkSerAtuadores, 8 ChkSerSensores, 4 ChkSerFirmware, 2
                                    ' ChkSerPanico, 1 ChkSerRastreamento. Example: 133 = 128 + 4 +
                                    ' 1, which checks ChkSerVelocidade, ChkSerFirmware and
                                    ' ChkSerRastreamento.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    ' The tests must run from the largest weight down. Each one
                                    ' subtracts its weight, so a later, smaller test only sees the
                                    ' bits below it. Reordering them would let a small test fire
                                    ' on what is left of a higher bit.
                                    If hHex >= 128 Then
                                        ChkSerVelocidade.Checked = True
                                        ' Example for 133: it passes here and drops to 5. It then
                                        ' fails the 64, 32, 16 and 8 tests, passes the 4 test and
                                        ' drops to 1, fails the 2 test, and equals 1 at the last
                                        ' test.
                                        hHex -= 128
                                    End If

                                    ' Example: 96 fails the 128 test, passes here and drops to 32,
                                    ' then passes the 32 test and drops to 0. Only ChkSerEnergia
                                    ' and ChkSerGPRS end up checked.
                                    If hHex >= 64 Then
                                        ChkSerEnergia.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSerGPRS.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSerAtuadores.Checked = True
                                        hHex -= 16
                                    End If

                                    ' Example: 24 fails the three larger tests, passes the 16 test
                                    ' leaving 8, and passes here leaving 0. ChkSerAtuadores and
                                    ' ChkSerSensores are checked.
                                    If hHex >= 8 Then
                                        ChkSerSensores.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSerFirmware.Checked = True
                                        hHex -= 4
                                    End If

                                    ' A negative value fails every test and the final equality, so
                                    ' all eight boxes stay cleared. A value of 0 gives the same
                                    ' result.
                                    If hHex >= 2 Then
                                        ChkSerPanico.Checked = True
                                        hHex -= 2
                                    End If

                                    ' The mask is expected in 0–255. After the earlier
                                    ' subtractions only 0 or 1 can remain here, so an equality
                                    ' test is enough.
                                    If hHex = 1 Then
                                        ChkSerRastreamento.Checked = True
                                    End If
                                Case "SRBPS"
                                    CboSerTaxa.SelectedIndex = Convert.ToInt32(varvalor)


                                ' UPEGPS and UPEGSM each set their own pair of radios. They do not
                                ' depend on each other or on SRDTR.
                                Case "UPEGPS"
                                    Select Case varvalor
                                        Case "E"
                                            RadSerNMEAOn.Checked = True
                                        Case "D"
                                            RadSerNMEAOff.Checked = True

                                    End Select

                                Case "UPEGSM"
                                    Select Case varvalor
                                        Case "E"
                                            RadSerGSMOn.Checked = True
                                        Case "D"
                                            RadSerGSMOff.Checked = True

                                    End Select
                                Case "PWMOD"
                                    Select Case varvalor
                                        ' PWMOD codes 0–2 select disabled, ignition or distance
                                        ' mode, following the radio names.
                                        Case "0"
                                            RadEnModoDesabilitado.Checked = True
                                        Case "1"
                                            RadEnModoIgnicao.Checked = True
                                        Case "2"
                                            RadEnModoDistancia.Checked = True

                                    End Select
                                Case "PWACC"
                                    ' PWACC, PWDDLY, PWDDUR, PWUDUR and PWDST all go through
                                    ' Convert.ToInt32. Each must be a whole number within the
                                    ' Int32 range; anything else throws and skips only that pair.
                                    NudEnPorta.Value = Convert.ToInt32(varvalor)
                                Case "PWDDLY"
                                    NudEnAtraso.Value = Convert.ToInt32(varvalor)
                                Case "PWDDUR"
                                    NudEnHibernando.Value = Convert.ToInt32(varvalor)
                                Case "PWUDUR"
                                    NudEnAcordado.Value = Convert.ToInt32(varvalor)
                                Case "PWGSM"
                                    ' PWGSM is the only coded radio setting parsed as a number
                                    ' first. "01" still selects code 1, while non-numeric text
                                    ' throws and skips this pair. The other coded settings compare
                                    ' the raw text, so "00" does not match "0" there.
                                    Dim sw As Integer = Convert.ToInt32(varvalor)
                                    ' The selection uses the parsed number, so "1", "+1" and "001"
                                    ' all select RadEnGsmDesconectar. Numbers other than 0, 1 and
                                    ' 2 change no radio.
                                    Select Case sw
                                        Case 0
                                            RadEnGsmParar.Checked = True
                                        Case 1
                                            RadEnGsmDesconectar.Checked = True

                                        Case 2
                                            RadEnGsmDesligar.Checked = True

                                    End Select
                                Case "PWGPS"
                                    Select Case varvalor
                                        Case "0"
                                            ' PWGPS matches the raw text "0" to "2", unlike PWGSM
                                            ' above, which parses first.
                                            RadEnGpsLigado.Checked = True
                                        Case "1"
                                            RadEnGpsDesativado.Checked = True
                                        Case "2"
                                            RadEnGpsDesligado.Checked = True

                                    End Select
                                Case "PWSR"
                                    Select Case varvalor
                                        Case "E"
                                            RadEnSerialLigada.Checked = True
                                        Case "D"
                                            RadEnSerialDesligada.Checked = True

                                    End Select
                                Case "PWDST"
                                    ' PWDST is read as an integer. A distance with a fractional
                                    ' part throws here, and NudEnDistancia keeps its value.
                                    NudEnDistancia.Value = Convert.ToInt32(varvalor)

                                Case "PWVIN"
                                    ' PWVIN and PWVBAT are shown exactly as received, with no
                                    ' parsing, so any text is accepted.
                                    LblEnTensaoPrincipal.Text = varvalor

                                Case "PWVMIN"
                                    ' CDbl parses with the current culture, so a fractional
                                    ' voltage must use that culture's decimal separator. The two
                                    ' voltage limits accept fractions, unlike the integer settings
                                    ' around them.
                                    NudEnTensaoMin.Value = CDbl(varvalor)
                                Case "PWVMAX"
                                    ' PWVMAX is set on its own, and nothing here checks it against
                                    ' PWVMIN. CDbl throws InvalidCastException on an empty value,
                                    ' so a blank limit is skipped.
                                    NudEnTensaoMax.Value = CDbl(varvalor)

                                Case "PWVBAT"
                                    ' As with PWVIN, the backup voltage text goes to the label
                                    ' unchanged, including any unit or separator in the received
                                    ' value.
                                    LblEnTensaoBackup.Text = varvalor

                                Case "PWPRC"
                                    Select Case varvalor
                                        Case "0"
                                            ' PWPRC codes "0", "1" and "2" select RadEnProcAtivo,
                                            ' RadEnProcSlowclock and RadEnProcHibernar in that
                                            ' order. Any other text leaves the choice as it was.
                                            RadEnProcAtivo.Checked = True
                                        Case "1"
                                            RadEnProcSlowclock.Checked = True
                                        Case "2"
                                            RadEnProcHibernar.Checked = True

                                    End Select

                                Case "PWMOV"

                                    Select Case varvalor
                                        Case "E"
                                            RadEnMovHabilitado.Checked = True
                                        Case "D"
                                            RadEnMovDesabilitado.Checked = True

                                    End Select

                                Case "PWMSENS"
                                    ' CInt accepts fractional text and rounds, with ties going to
                                    ' the even integer: "2.5" gives 2. It parses with the current
                                    ' culture.
                                    NudEnMovSensibilidade.Value = CInt(varvalor)
                                    'CONFIGURACOES  GPRS
                                Case "UPPIN"
                                    TxtGsmPin1.Text = varvalor
                                ' UPPIN and UPPIN1 both fill TxtGsmPin1. When both appear in one
                                ' event, the later pair wins.
                                Case "UPPIN1"
                                    TxtGsmPin1.Text = varvalor
                                Case "UPCCID"
                                    ' UPCCID, UPIMEI and UPSIM go to labels, which the user cannot
                                    ' edit. The two PINs go to text boxes instead.
                                    LblGsmCCID.Text = varvalor
                                Case "UPIMEI"
                                    LblGsmIMEI.Text = varvalor
                                Case "UPPIN2"
                                    TxtGsmPin2.Text = varvalor

                                Case "UPSIMTM"
                                    ' UPSIMTM must be a whole number. The parsed value goes to
                                    ' NudGSMRetorno with no scaling.
                                    NudGSMRetorno.Value = Convert.ToInt32(varvalor)
                                Case "UPSIM"
                                    LblGsmSIM.Text = varvalor
                                ' The two digits select the SIM and APN slot: GPAPN12 fills
                                ' TxtGprsSIM1APN2 and GPAPN21 fills TxtGprsSIM2APN1. The GPUSR and
                                ' GPPWD keys follow the same pattern.
                                Case "GPAPN11"
                                    TxtGprsSIM1APN1.Text = varvalor

                                Case "GPUSR11"
                                    TxtGprsUsuarioSIM1APN1.Text = varvalor

                                Case "GPPWD11"
                                    TxtGprsSenhaSIM1APN1.Text = varvalor

                                Case "GPAPN12"
                                    TxtGprsSIM1APN2.Text = varvalor

                                Case "GPUSR12"
                                    TxtGprsUsuarioSIM1APN2.Text = varvalor

                                Case "GPPWD12"
                                    TxtGprsSenhaSIM1APN2.Text = varvalor

                                Case "GPAPN21"
                                    TxtGprsSIM2APN1.Text = varvalor

                                Case "GPUSR21"
                                    TxtGprsUsuarioSIM2APN1.Text = varvalor

                                Case "GPPWD21"
                                    TxtGprsSenhaSIM2APN1.Text = varvalor

                                Case "GPAPN22"
                                    TxtGprsSIM2APN2.Text = varvalor

                                Case "GPUSR22"
                                    TxtGprsUsuarioSIM2APN2.Text = varvalor

                                Case "GPPWD22"
                                    TxtGprsSenhaSIM2APN2.Text = varvalor

                                ' E selects RadGprsProtTcp1 and D selects RadGprsProtUdp1. GPPROT2
                                ' does the same for the second server's radios.
                                Case "GPPROT"
                                    Select Case varvalor
                                        Case "E"
                                            ' The TCP and UDP radios of the first server are set
                                            ' only by GPPROT. GPPROT2 sets only the second
                                            ' server's pair.
                                            RadGprsProtTcp1.Checked = True
                                        Case "D"
                                            RadGprsProtUdp1.Checked = True

                                    End Select


                                Case "GPIP"
                                    ' GPIP is copied as text and not checked as an address. A host
                                    ' name or an empty value goes into TxtGprsIPServidor1 as is.
                                    TxtGprsIPServidor1.Text = varvalor

                                Case "GPPORT"
                                    ' The port is parsed as an Int32, so "8080" and "08080" both
                                    ' give 8080. A port with letters throws and leaves
                                    ' NudGprsPortaServidor1 unchanged.
                                    NudGprsPortaServidor1.Value = Convert.ToInt32(varvalor)

                                Case "GPSYTM"
                                    ' GPSYTM is parsed like the other counts and sets
                                    ' NudGprsSincronismo directly, with no scaling.
                                    NudGprsSincronismo.Value = Convert.ToInt32(varvalor)

                                Case "GPSYCMP"
                                    Select Case varvalor
                                        Case "E"
                                            RadGprsSincCompactado.Checked = True
                                        Case "D"
                                            RadGprsSincExtendido.Checked = True

                                    End Select

                                Case "GPNAME"
                                    ' GPNAME, GPDNS and GPEDNS fill the first server's DNS fields.
                                    ' Each pair is applied on its own, so one 908 event can update
                                    ' any subset of them.
                                    TxtGprsNomeDNS1.Text = varvalor

                                Case "GPDNS"
                                    TxtGprsIPDNS1.Text = varvalor


                                ' E checks the box and D clears it. Any other value leaves it as
                                ' it was. GPEDNS2 and GPEDNSFW follow the same rule.
                                Case "GPEDNS"
                                    Select Case varvalor
                                        Case "E"
                                            ChkGprsHabilitarDNS1.Checked = True
                                        Case "D"
                                            ChkGprsHabilitarDNS1.Checked = False

                                    End Select

                                Case "GPACK"
                                    ' GPACK is parsed as a whole number. Example: "15" sets
                                    ' NudGprsEspera to 15.
                                    NudGprsEspera.Value = Convert.ToInt32(varvalor)

                                Case "GPSQ"
                                    ' A minus sign and the unit are added around the value: "85"
                                    ' is shown as "-85 dBm".
                                    LblGprsQualidade.Text = String.Format("-{0} dBm", varvalor)
                                Case "GPMOD"
                                    Select Case varvalor
                                        Case "0"
                                            ' GPMOD codes "0" to "2" pick the RadGprsTipoDemanda
                                            ' radio with the same digit. Any other text leaves the
                                            ' current choice.
                                            RadGprsTipoDemanda0.Checked = True
                                        Case "1"
                                            RadGprsTipoDemanda1.Checked = True
                                        Case "2"
                                            RadGprsTipoDemanda2.Checked = True

                                    End Select
                                ' GPEV uses the same weights, order and clear-first rule as SREV,
                                ' applied to the ChkGprs boxes.
                                Case "GPEV"
                                    ChkGprsVelocidade.Checked = False
                                    ChkGprsEnergia.Checked = False
                                    ChkGprsGprs.Checked = False
                                    ChkGprsAtuadores.Checked = False
                                    ChkGprsSensores.Checked = False
                                    ChkGprsFirmware.Checked = False
                                    ChkGprsPanico.Checked = False
                                    ChkGprsRastreamento.Checked = False
                                    ' Example: 255 passes every test and checks all eight ChkGprs
                                    ' boxes, while 0 leaves them all cleared.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkGprsVelocidade.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkGprsEnergia.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkGprsGprs.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkGprsAtuadores.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkGprsSensores.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkGprsFirmware.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkGprsPanico.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkGprsRastreamento.Checked = True
                                    End If
                                Case "GPDNS2"
                                    ' GPDNS2 and GPNAME2 fill the second server's DNS fields. They
                                    ' are kept apart from the first server's GPDNS and GPNAME.
                                    TxtGprsIPDNS2.Text = varvalor

                                Case "GPAPNUSE"
                                    ' GPAPNUSE is shown in a label and cannot be edited here,
                                    ' unlike the APN text boxes filled by the GPAPN keys.
                                    LblGprsAPN.Text = varvalor

                                Case "GPPROT2"
                                    Select Case varvalor
                                        Case "E"
                                            RadGprsProtTcp2.Checked = True
                                        Case "D"
                                            RadGprsProtUdp2.Checked = True
                                    End Select

                                Case "GPIP2"
                                    TxtGprsIPServidor2.Text = varvalor

                                Case "GPPORT2"
                                    ' GPPORT2 uses the same parse as GPPORT. A non-numeric port
                                    ' leaves NudGprsPortaServidor2 unchanged.
                                    NudGprsPortaServidor2.Value = Convert.ToInt32(varvalor)

                                Case "GPNAME2"
                                    TxtGprsNomeDNS2.Text = varvalor

                                Case "GPEDNS2"
                                    Select Case varvalor
                                        Case "E"
                                            ChkGprsHabilitarDNS2.Checked = True
                                        Case "D"
                                            ChkGprsHabilitarDNS2.Checked = False
                                    End Select
                                Case "GPDIST"

                                Case "GPIPFW"
                                    ' GPIPFW, GPPORTFW, GPNAMEFW and GPEDNSFW fill the Atualizacao
                                    ' fields. They follow the same text, integer and E/D rules as
                                    ' the first server's keys.
                                    TxtGprsIPServidorAtualizacao.Text = varvalor

                                Case "GPPORTFW"
                                    NudGprsPortaServidorAtualizacao.Value = Convert.ToInt32(varvalor)

                                Case "GPNAMEFW"
                                    TxtGprsNomeDNSAtualizacao.Text = varvalor

                                Case "GPEDNSFW"
                                    Select Case varvalor
                                        Case "E"
                                            ChkGprsHabilitarDNSAtualizacao.Checked = True
                                        Case "D"
                                            ChkGprsHabilitarDNSAtualizacao.Checked = False
                                    End Select
                                Case "GPRSND"
                                    Select Case varvalor
                                        Case "E"
                                            RadGprsReenvioHabilitado.Checked = True
                                        Case "D"
                                            RadGprsReenvioDesabilitado.Checked = True

                                    End Select
                                    'CONFIGURACOES    SMS

                                Case "SMCHK"
                                    ' Codes 0–3 select one of four validation radios. VCCHK uses
                                    ' the same codes for the voice numbers.
                                    Select Case varvalor
                                        Case "0"
                                            RadSmsValidaQualquer.Checked = True
                                        Case "1"
                                            RadSmsValidaCadastrados.Checked = True
                                        Case "2"
                                            RadSmsValidaCentral.Checked = True
                                        Case "3"
                                            RadSmsValidaNenhum.Checked = True

                                    End Select

                                Case "SMBASE"
                                    ' SMBASE is copied as text into TxtSmsNumCentral, without any
                                    ' check of its format.
                                    TxtSmsNumCentral.Text = varvalor

                                ' SMVIP[n] holds SMS number n+1: index 0 fills TxtSmsNum1 and
                                ' index 9 fills TxtSmsNum10.
                                Case "SMVIP[0]"
                                    TxtSmsNum1.Text = varvalor

                                Case "SMVIP[1]"
                                    TxtSmsNum2.Text = varvalor

                                Case "SMVIP[2]"
                                    TxtSmsNum3.Text = varvalor

                                Case "SMVIP[3]"
                                    TxtSmsNum4.Text = varvalor

                                Case "SMVIP[4]"
                                    TxtSmsNum5.Text = varvalor

                                Case "SMVIP[5]"
                                    TxtSmsNum6.Text = varvalor

                                Case "SMVIP[6]"
                                    TxtSmsNum7.Text = varvalor

                                Case "SMVIP[7]"
                                    TxtSmsNum8.Text = varvalor

                                Case "SMVIP[8]"
                                    TxtSmsNum9.Text = varvalor

                                Case "SMVIP[9]"
                                    ' An SMS number changes only when its own SMVIP index arrives.
                                    ' The other slots keep what they showed.
                                    TxtSmsNum10.Text = varvalor

                                Case "SMACK"
                                    ' SMACK must be a whole number. Example: "20" sets
                                    ' NudSmsEspera to 20.
                                    NudSmsEspera.Value = Convert.ToInt32(varvalor)

                                ' SMEV uses the SREV weights for the central-number boxes, which
                                ' end in Central.
                                Case "SMEV"
                                    ChkSmsVelocidadeCentral.Checked = False
                                    ChkSmsEnergiaCentral.Checked = False
                                    ChkSmsGprsCentral.Checked = False
                                    ChkSmsAtuadoresCentral.Checked = False
                                    ChkSmsSensoresCentral.Checked = False
                                    ChkSmsFirmwareCentral.Checked = False
                                    ChkSmsPanicoCentral.Checked = False
                                    ChkSmsRastreamentoCentral.Checked = False
                                    ' Example: 48 fails the 128 and 64 tests, passes 32 leaving
                                    ' 16, and passes 16 leaving 0. Only ChkSmsGprsCentral and
                                    ' ChkSmsAtuadoresCentral are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidadeCentral.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergiaCentral.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprsCentral.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadoresCentral.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensoresCentral.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmwareCentral.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanicoCentral.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamentoCentral.Checked = True
                                    End If

                                ' SMVIPEV[n] is the mask for SMS number n+1. SMVIPEV[0] fills the
                                ' boxes ending in 1 and SMVIPEV[9] those ending in 10. The weights
                                ' and clear-first rule match SREV.
                                Case "SMVIPEV[0]"
                                    ChkSmsVelocidade1.Checked = False
                                    ChkSmsEnergia1.Checked = False
                                    ChkSmsGprs1.Checked = False
                                    ChkSmsAtuadores1.Checked = False
                                    ChkSmsSensores1.Checked = False
                                    ChkSmsFirmware1.Checked = False
                                    ChkSmsPanico1.Checked = False
                                    ChkSmsRastreamento1.Checked = False
                                    ' Example: 6 passes the 4 test leaving 2 and the 2 test
                                    ' leaving 0, so ChkSmsFirmware1 and ChkSmsPanico1 are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade1.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia1.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs1.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores1.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores1.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware1.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico1.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento1.Checked = True
                                    End If

                                ' Each SMVIPEV index clears and sets only its own eight boxes. An
                                ' event carrying just SMVIPEV[1] leaves the boxes for numbers 1
                                ' and 3 to 10 as they were.
                                Case "SMVIPEV[1]"
                                    ChkSmsVelocidade2.Checked = False
                                    ChkSmsEnergia2.Checked = False
                                    ChkSmsGprs2.Checked = False
                                    ChkSmsAtuadores2.Checked = False
                                    ChkSmsSensores2.Checked = False
                                    ChkSmsFirmware2.Checked = False
                                    ChkSmsPanico2.Checked = False
                                    ChkSmsRastreamento2.Checked = False
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade2.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia2.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs2.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores2.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores2.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware2.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico2.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento2.Checked = True
                                    End If

                                Case "SMVIPEV[2]"
                                    ChkSmsVelocidade3.Checked = False
                                    ChkSmsEnergia3.Checked = False
                                    ChkSmsGprs3.Checked = False
                                    ChkSmsAtuadores3.Checked = False
                                    ChkSmsSensores3.Checked = False
                                    ChkSmsFirmware3.Checked = False
                                    ChkSmsPanico3.Checked = False
                                    ChkSmsRastreamento3.Checked = False
                                    ' Example: 129 passes the 128 test leaving 1, fails the middle
                                    ' tests and matches the final equality. ChkSmsVelocidade3 and
                                    ' ChkSmsRastreamento3 are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade3.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia3.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs3.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores3.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores3.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware3.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico3.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento3.Checked = True
                                    End If

                                Case "SMVIPEV[3]"
                                    ChkSmsVelocidade4.Checked = False
                                    ChkSmsEnergia4.Checked = False
                                    ChkSmsGprs4.Checked = False
                                    ChkSmsAtuadores4.Checked = False
                                    ChkSmsSensores4.Checked = False
                                    ChkSmsFirmware4.Checked = False
                                    ChkSmsPanico4.Checked = False
                                    ChkSmsRastreamento4.Checked = False
                                    ' Example: 3 passes the 2 test leaving 1 and then matches the
                                    ' equality, so ChkSmsPanico4 and ChkSmsRastreamento4 are
                                    ' checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade4.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia4.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs4.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores4.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores4.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware4.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico4.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento4.Checked = True
                                    End If

                                Case "SMVIPEV[4]"
                                    ChkSmsVelocidade5.Checked = False
                                    ChkSmsEnergia5.Checked = False
                                    ChkSmsGprs5.Checked = False
                                    ChkSmsAtuadores5.Checked = False
                                    ChkSmsSensores5.Checked = False
                                    ChkSmsFirmware5.Checked = False
                                    ChkSmsPanico5.Checked = False
                                    ChkSmsRastreamento5.Checked = False
                                    ' Example: 80 = 64 + 16, which checks ChkSmsEnergia5 and
                                    ' ChkSmsAtuadores5 and leaves the other six cleared.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade5.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia5.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs5.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores5.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores5.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware5.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico5.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento5.Checked = True
                                    End If

                                Case "SMVIPEV[5]"
                                    ChkSmsVelocidade6.Checked = False
                                    ChkSmsEnergia6.Checked = False
                                    ChkSmsGprs6.Checked = False
                                    ChkSmsAtuadores6.Checked = False
                                    ChkSmsSensores6.Checked = False
                                    ChkSmsFirmware6.Checked = False
                                    ChkSmsPanico6.Checked = False
                                    ChkSmsRastreamento6.Checked = False
                                    ' Example: 10 = 8 + 2, which checks ChkSmsSensores6 and
                                    ' ChkSmsPanico6.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade6.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia6.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs6.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores6.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores6.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware6.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico6.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento6.Checked = True
                                    End If

                                Case "SMVIPEV[6]"
                                    ChkSmsVelocidade7.Checked = False
                                    ChkSmsEnergia7.Checked = False
                                    ChkSmsGprs7.Checked = False
                                    ChkSmsAtuadores7.Checked = False
                                    ChkSmsSensores7.Checked = False
                                    ChkSmsFirmware7.Checked = False
                                    ChkSmsPanico7.Checked = False
                                    ChkSmsRastreamento7.Checked = False
                                    ' Example: 200 passes 128 leaving 72, passes 64 leaving 8,
                                    ' then passes 8 leaving 0. ChkSmsVelocidade7, ChkSmsEnergia7
                                    ' and ChkSmsSensores7 are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade7.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia7.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs7.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores7.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores7.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware7.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico7.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento7.Checked = True
                                    End If

                                Case "SMVIPEV[7]"
                                    ChkSmsVelocidade8.Checked = False
                                    ChkSmsEnergia8.Checked = False
                                    ChkSmsGprs8.Checked = False
                                    ChkSmsAtuadores8.Checked = False
                                    ChkSmsSensores8.Checked = False
                                    ChkSmsFirmware8.Checked = False
                                    ChkSmsPanico8.Checked = False
                                    ChkSmsRastreamento8.Checked = False
                                    ' Example: 1 fails every greater-or-equal test and matches the
                                    ' final equality, so only ChkSmsRastreamento8 is checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade8.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia8.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs8.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores8.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores8.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware8.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico8.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento8.Checked = True
                                    End If

                                Case "SMVIPEV[8]"
                                    ChkSmsVelocidade9.Checked = False
                                    ChkSmsEnergia9.Checked = False
                                    ChkSmsGprs9.Checked = False
                                    ChkSmsAtuadores9.Checked = False
                                    ChkSmsSensores9.Checked = False
                                    ChkSmsFirmware9.Checked = False
                                    ChkSmsPanico9.Checked = False
                                    ChkSmsRastreamento9.Checked = False
                                    ' Example: 12 = 8 + 4, which checks ChkSmsSensores9 and
                                    ' ChkSmsFirmware9.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade9.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia9.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs9.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores9.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores9.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware9.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico9.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento9.Checked = True
                                    End If

                                ' This is the last of the ten SMS masks. An index above 9 matches
                                ' no case and is ignored.
                                Case "SMVIPEV[9]"
                                    ChkSmsVelocidade10.Checked = False
                                    ChkSmsEnergia10.Checked = False
                                    ChkSmsGprs10.Checked = False
                                    ChkSmsAtuadores10.Checked = False
                                    ChkSmsSensores10.Checked = False
                                    ChkSmsFirmware10.Checked = False
                                    ChkSmsPanico10.Checked = False
                                    ChkSmsRastreamento10.Checked = False
                                    ' Example: 255 checks all eight boxes for number 10, and 0
                                    ' leaves them all cleared.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkSmsVelocidade10.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkSmsEnergia10.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkSmsGprs10.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkSmsAtuadores10.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkSmsSensores10.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkSmsFirmware10.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkSmsPanico10.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkSmsRastreamento10.Checked = True
                                    End If


                                Case "TLTRK"
                                    Select Case varvalor
                                        Case "E"
                                            RadTrkModoHabilitado.Checked = True
                                        Case "D"
                                            RadTrkModoDesabilitado.Checked = True

                                    End Select

                                Case "TLTM"
                                    ' TLTM is a whole number. With the pair "TLTM=60",
                                    ' NudTrkIntervalo becomes 60.
                                    NudTrkIntervalo.Value = Convert.ToInt32(varvalor)

                                Case "TLCMP"
                                    Select Case varvalor
                                        Case "E"
                                            RadTrkCompressaoHabilitada.Checked = True
                                        Case "D"
                                            RadTrkCompressaoDesabilitada.Checked = True

                                    End Select

                                Case "TLTMS"
                                    ' TLTMS is parsed the same way and sets NudTrkRepeticoes
                                    ' directly.
                                    NudTrkRepeticoes.Value = Convert.ToInt32(varvalor)

                                ' TLPAR uses seven bits, with 64 as the highest: 64 ChkTrkGpsGsm,
                                ' 32 ChkTrkIO, 16 ChkTrkSatelites, 8 ChkTrkAltitude, 4
                                ' ChkTrkVelocidadeDirecao, 2 ChkTrkLatitudeLongitude, 1
                                ' ChkTrkDataHora. Example: 7 = 4 + 2 + 1 checks the last three.
                                ' The value is expected in 0–127.
                                Case "TLPAR"
                                    ChkTrkGpsGsm.Checked = False
                                    ChkTrkIO.Checked = False
                                    ChkTrkSatelites.Checked = False
                                    ChkTrkAltitude.Checked = False
                                    ChkTrkVelocidadeDirecao.Checked = False
                                    ChkTrkLatitudeLongitude.Checked = False
                                    ChkTrkDataHora.Checked = False
                                    ' Example: 96 passes the 64 test leaving 32 and the 32 test
                                    ' leaving 0, so ChkTrkGpsGsm and ChkTrkIO are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    ' The same high-to-low subtraction rule as SREV applies,
                                    ' starting at 64 instead of 128.
                                    If hHex >= 64 Then
                                        ChkTrkGpsGsm.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkTrkIO.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkTrkSatelites.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkTrkAltitude.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkTrkVelocidadeDirecao.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkTrkLatitudeLongitude.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkTrkDataHora.Checked = True
                                    End If

                                Case "SPST"
                                    Select Case varvalor
                                        Case "E"
                                            RadTrkVelHabilitado.Checked = True
                                        Case "D"
                                            RadTrkVelDesabilitado.Checked = True

                                    End Select

                                Case "SPMIN"
                                    ' SPMIN and SPMAX are set independently, in the order their
                                    ' pairs arrive. Nothing here compares the two limits.
                                    NudTrkVelMinima.Value = Convert.ToInt32(varvalor)

                                Case "SPMAX"
                                    NudTrkVelMaxima.Value = Convert.ToInt32(varvalor)

                                Case "SPTOL"
                                    ' SPTOL is read with Convert.ToInt32, like SPMIN and SPMAX,
                                    ' and goes to NudTrkVelTolerancia.
                                    NudTrkVelTolerancia.Value = Convert.ToInt32(varvalor)
                                ' TLMOD codes 0–5 select the RadTrkTipo radio with the same digit.
                                ' Other codes leave the current choice unchanged.
                                Case "TLMOD"
                                    Select Case varvalor
                                        Case "0"
                                            RadTrkTipo0.Checked = True
                                        Case "1"
                                            RadTrkTipo1.Checked = True
                                        Case "2"
                                            RadTrkTipo2.Checked = True
                                        Case "3"
                                            RadTrkTipo3.Checked = True
                                        Case "4"
                                            RadTrkTipo4.Checked = True
                                        Case "5"
                                            RadTrkTipo5.Checked = True

                                    End Select

                                Case "TLDST"
                                    ' TLDST and TLANG are whole numbers for NudTrkDistancia and
                                    ' NudTrkAngulo. Each is in its own pair, so one can fail
                                    ' without affecting the other.
                                    NudTrkDistancia.Value = Convert.ToInt32(varvalor)

                                Case "TLANG"
                                    NudTrkAngulo.Value = Convert.ToInt32(varvalor)
                                    'LOG 
                                Case "LGLOG"
                                    ' LGLOG codes 0–2 select off, without GPRS, or always,
                                    ' following the radio names.
                                    Select Case varvalor
                                        Case "0"
                                            RadLogModoDesativado.Checked = True
                                        Case "1"
                                            RadLogModoSemGprs.Checked = True
                                        Case "2"
                                            RadLogModoSempre.Checked = True

                                    End Select
                                Case "LGQTY"
                                    ' LGQTY is not parsed, so any text reaches LblLogQtde as
                                    ' received.
                                    LblLogQtde.Text = varvalor

                                Case "LGSND"
                                    Select Case varvalor
                                        Case "E"
                                            RadLogEnvioHabilitado.Checked = True
                                        Case "D"
                                            RadLogEnvioDesabilitado.Checked = True

                                    End Select

                                ' LGEV uses the SREV weights and clear-first rule for the log
                                ' boxes.
                                Case "LGEV"
                                    ChkLogVelocidade.Checked = False
                                    ChkLogEnergia.Checked = False
                                    ChkLogGprs.Checked = False
                                    ChkLogAtuadores.Checked = False
                                    ChkLogSensores.Checked = False
                                    ChkLogFirmware.Checked = False
                                    ChkLogPanico.Checked = False
                                    ChkLogRastreamento.Checked = False
                                    ' Example: 34 passes the 32 test leaving 2 and the 2 test
                                    ' leaving 0, so ChkLogGprs and ChkLogPanico are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkLogVelocidade.Checked = True
                                        hHex -= 128
                                    End If

                                    If hHex >= 64 Then
                                        ChkLogEnergia.Checked = True
                                        hHex -= 64
                                    End If

                                    If hHex >= 32 Then
                                        ChkLogGprs.Checked = True
                                        hHex -= 32
                                    End If

                                    If hHex >= 16 Then
                                        ChkLogAtuadores.Checked = True
                                        hHex -= 16
                                    End If

                                    If hHex >= 8 Then
                                        ChkLogSensores.Checked = True
                                        hHex -= 8
                                    End If

                                    If hHex >= 4 Then
                                        ChkLogFirmware.Checked = True
                                        hHex -= 4
                                    End If

                                    If hHex >= 2 Then
                                        ChkLogPanico.Checked = True
                                        hHex -= 2
                                    End If

                                    If hHex = 1 Then
                                        ChkLogRastreamento.Checked = True
                                    End If

                                    'OUTROS
                                Case "UPSP"
                                    CboSisVelocidade.SelectedIndex = Convert.ToInt32(varvalor)

                                Case "UPTIME"
                                    ' A non-numeric UPTIME value throws here and skips this
                                    ' pair.
                                    Dim fuso As Integer = Convert.ToInt32(varvalor)

                                    ' UPTIME is a code, not a signed offset. 0 stays 0, 1–12
                                    ' become negative and 13–25 become positive after subtracting
                                    ' 12. Examples: 3 gives -3, 12 gives -12, 15 gives +3, 25
                                    ' gives +13. Codes outside 0–25 match no case and leave
                                    ' NudSisFuso unchanged.
                                    Select Case fuso
                                        Case 0
                                            ' Code 0 is the only code that is neither negated nor
                                            ' shifted, so it maps to an offset of 0.
                                            NudSisFuso.Value = fuso
                                        Case 1 To 12
                                            NudSisFuso.Value = -fuso
                                        Case 13 To 25
                                            ' Example: 13 is the first code in this range and
                                            ' gives +1. 25 is the last and gives +13.
                                            NudSisFuso.Value = fuso - 12
                                    End Select

                                Case "VCCHK"
                                    Select Case varvalor
                                        Case "0"
                                            RadVozValidaQualquer.Checked = True
                                        Case "1"
                                            RadVozValidaCadastrados.Checked = True
                                        Case "2"
                                            RadVozValidaCentral.Checked = True
                                        Case "3"
                                            RadVozValidaNenhum.Checked = True
                                    End Select

                                Case "VCBASE"
                                    ' VCBASE is copied as text into TxtVozNumCentral, as SMBASE is
                                    ' for SMS.
                                    TxtVozNumCentral.Text = varvalor

                                ' VCVIP uses the same index-plus-one naming for the voice numbers.
                                Case "VCVIP[0]"
                                    TxtVozNum1.Text = varvalor

                                Case "VCVIP[1]"
                                    TxtVozNum2.Text = varvalor

                                Case "VCVIP[2]"
                                    TxtVozNum3.Text = varvalor

                                Case "VCVIP[3]"
                                    TxtVozNum4.Text = varvalor

                                Case "VCVIP[4]"
                                    TxtVozNum5.Text = varvalor

                                Case "VCVIP[5]"
                                    TxtVozNum6.Text = varvalor

                                Case "VCVIP[6]"
                                    TxtVozNum7.Text = varvalor

                                Case "VCVIP[7]"
                                    TxtVozNum8.Text = varvalor

                                Case "VCVIP[8]"
                                    TxtVozNum9.Text = varvalor

                                Case "VCVIP[9]"
                                    ' VCVIP[9] is the last voice slot. An index above 9 matches no
                                    ' case and is ignored.
                                    TxtVozNum10.Text = varvalor
                                    'USB
                                Case "USACK"
                                    ' USACK must be a whole number for NudUSBEspera.
                                    NudUSBEspera.Value = Convert.ToInt32(varvalor)
                                ' Each USB box name ends in the weight it stands for, so
                                ' ChkUsbEventos32 is bit 32. The boxes are cleared first, as in
                                ' SREV.
                                Case "USEV"
                                    ChkUsbEventos1.Checked = False
                                    ChkUsbEventos2.Checked = False
                                    ChkUsbEventos4.Checked = False
                                    ChkUsbEventos8.Checked = False
                                    ChkUsbEventos16.Checked = False
                                    ChkUsbEventos32.Checked = False
                                    ChkUsbEventos64.Checked = False
                                    ChkUsbEventos128.Checked = False
                                    ' Example: 160 passes 128 leaving 32, then passes 32 leaving
                                    ' 0, so ChkUsbEventos128 and ChkUsbEventos32 are checked.
                                    Dim hHex As Integer = Convert.ToInt32(varvalor)

                                    If hHex >= 128 Then
                                        ChkUsbEventos128.Checked = True
                                        hHex -= 128
                                    End If
                                    If hHex >= 64 Then
                                        ChkUsbEventos64.Checked = True
                                        hHex -= 64
                                    End If
                                    If hHex >= 32 Then
                                        ChkUsbEventos32.Checked = True
                                        hHex -= 32
                                    End If
                                    If hHex >= 16 Then
                                        ChkUsbEventos16.Checked = True
                                        hHex -= 16
                                    End If
                                    If hHex >= 8 Then
                                        ChkUsbEventos8.Checked = True
                                        hHex -= 8
                                    End If
                                    If hHex >= 4 Then
                                        ChkUsbEventos4.Checked = True
                                        hHex -= 4
                                    End If
                                    If hHex >= 2 Then
                                        ChkUsbEventos2.Checked = True
                                        hHex -= 2
                                    End If
                                    ' As in SREV, only 0 or 1 can remain here for a value in
                                    ' 0–255.
                                    If hHex = 1 Then
                                        ChkUsbEventos1.Checked = True
                                    End If


                                ' Either key name fills the same spin edit, and if both arrive the
                                ' later one wins. CDec parses with the current culture.
                                Case "ODDST1", "OD03"
                                    SpinTrkOdometro.Value = CDec(varvalor)
                                Case "ODDST2", "OD04"
                                    SpinTrkOdometro2.Value = CDec(varvalor)
                                Case "ODEVC", "OD08"
                                    ' The ODEVC/OD08 value is read with CDec, so fractional text
                                    ' in the current culture's format is accepted. An empty value
                                    ' makes CDec throw InvalidCastException and skips the pair.
                                    SpinTrkKmEvt.Value = CDec(varvalor)
                                ' ODMOD and OD01 are the same setting, and each ODxx key here
                                ' likewise aliases the named key beside it. Code 3 selects the
                                ' same radio as code 2 and also checks ChkTrkTacRed. Codes 0–2
                                ' clear that box, so it does not stay checked after a mode change.
                                ' Any other code leaves both unchanged.
                                Case "ODMOD", "OD01"
                                    Select Case varvalor
                                        Case "0"
                                            RadTrkOdomModoServ.Checked = True
                                            ChkTrkTacRed.Checked = False
                                        Case "1"
                                            RadTrkOdomModoGPS.Checked = True
                                            ChkTrkTacRed.Checked = False
                                        Case "2"
                                            RadTrkOdomModoTac.Checked = True
                                            ChkTrkTacRed.Checked = False
                                        Case "3"
                                            RadTrkOdomModoTac.Checked = True
                                            ChkTrkTacRed.Checked = True

                                    End Select
                                Case "ODIN", "OD02"
                                    ' ODIN/OD02, ODPPK/OD05, ODIN2/OD06 and ODPPK2/OD07 are each
                                    ' read with CDec. Fractional text is accepted, and an empty
                                    ' value throws and skips only that pair.
                                    SpinTrkSensorTac.Value = CDec(varvalor)
                                Case "ODPPK", "OD05"
                                    SpinTrkPulsosTac.Value = CDec(varvalor)
                                Case "ODIN2", "OD06"
                                    SpinTrkSensorTacRed.Value = CDec(varvalor)
                                Case "ODPPK2", "OD07"
                                    SpinTrkPulsosTacRed.Value = CDec(varvalor)
                            End Select
                            Catch ex As Exception
                                ' The Catch sits inside the For loop. After the box is closed, or
                                ' at once when bShowError is False, the loop moves to the next
                                ' pair.
                                If bShowError Then
                                    MessageBox.Show(Me, ex.ToString, "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End If
                            End Try

                        Next


                End Select
            End If

        Catch ex As Exception
            ' Any exception not caught inside a case or a 908 pair ends up here. With bShowError
            ' off it is dropped without any trace.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

End Class
