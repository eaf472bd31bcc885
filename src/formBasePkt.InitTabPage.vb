' Fills the packet-transmitter configuration form from a device parameter object. The object is
' passed as Object and its fields are read by late binding inside a With block. InitTabPage may be
' called from any thread: off the UI thread it re-invokes itself through TabControl1.Invoke, so
' the fill always runs on the control's own thread. It stores the object in shownPar and holds
' StopRecursive True while it writes controls. It unpacks bytes of PULSANDMODE and BANDA_DELTA1,
' bits of BITMAPFLAG, masked TXSTATI entries and tick counts into control values. It then calls
' MaskObject and clears the flag.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO.Ports
Imports System.IO.File
Imports System.Runtime.InteropServices

Partial Public Class formBasePkt


#Region "Variabili Classe"


#End Region

#Region "InitTabPage"
    ''' <summary>
    ''' Copies every device field into its control. The caller's thread decides the path: a worker
    ''' thread only marshals the call, and the UI thread does the work.
    ''' </summary>
    Private Sub InitTabPage(ByVal myObj As Object)

        Dim Ok As Boolean
        ' Position is reused for several things: first a combo index, then the low four bits of
        ' BANDA_DELTA1, then a collector for LED flag bits.
        Dim Position As UInt32
        Dim Msg As String
        Dim TbPg As TbPg

        Try

            ' Invoke is synchronous, so the caller waits until the UI-thread run of this same
            ' method has finished. That run has its own Try, so its errors are reported there and
            ' not passed back here.
            If Me.TabControl1.InvokeRequired Then
                TbPg = New TbPg(AddressOf InitTabPage)
                Me.TabControl1.Invoke(TbPg, New Object() {myObj})
            Else
                ' Keeps a reference to the object now on screen for the rest of the form.
                shownPar = myObj

                ' When Product is 0, TabPage10 is taken off the tab control before any field is
                ' written.
                If Product = 0 Then
                    Me.TabControl1.TabPages.Remove(TabPage10)
                End If

                ' Stays True for the whole fill, and both the normal path and the Catch set it
                ' back to False. Code that reads StopRecursive therefore sees True only while this
                ' load is running.
                StopRecursive = True
                'Lettura Campi da struttura
                With myObj
                    ' The enum name of MODEL gets a hyphen after its fifth character so it matches
                    ' the text used in cbModel. GetName returns Nothing for a value with no name,
                    ' and Insert needs at least five characters; either case raises an exception
                    ' that the Catch below handles.
                    Msg = System.Enum.GetName(GetType(myGlobal.Model), .MODEL)
                    Msg = Msg.Insert(5, "-")
                    '
                    Me.cbModel.SelectedIndex = Me.cbModel.FindString(Msg)
                    ' If FindString finds no match, SelectedIndex is -1 and the device shows the
                    ' model's own name.
                    If cbModel.SelectedIndex >= 0 Then
                        ' FindString matches a prefix and ignores case, so the full item text is
                        ' taken from the list rather than keeping the built name.
                        Position = cbModel.SelectedIndex
                        Msg = cbModel.Items(Position).ToString
                    End If
                    '
                    Me.txtDevice.Text = Msg
                    Me.txtInputNumber.Text = .NUMEROPULSANTI.ToString
                    ' The firmware and hardware boxes are only written when PocketNew is False;
                    ' otherwise they keep whatever they held before.
                    If PocketNew = False Then
                        Me.txtFwVersion.Text = .VERSIONEFIRMWARE.ToString
                        Me.txtRelease.Text = .RELEASEFIRMWARE.ToString
                        Me.txtHwVersion.Text = .VERSIONEHARDWARE.ToString
                        ' Built from the two boxes just filled, e.g. firmware 2 and release 5 give
                        ' "Pkt v.2.5", and it is copied to the product tab.
                        Me.txtVersione.Text = "Pkt v." + txtFwVersion.Text + "." + txtRelease.Text
                        'For Product
                        Me.txtVersionProduct.Text = Me.txtVersione.Text
                        EDisab(Me.txtVersionProduct, True)
                        EDisab(Me.txtFwVersion, True)
                        EDisab(Me.txtRelease, True)
                        EDisab(Me.txtHwVersion, True)
                    End If
                    Me.txtSerie.Text = .NUMSERIE.ToString
                    'For Product
                    Me.txtSerialProduct.Text = Me.txtSerie.Text
                    Me.txtCode.Text = .CODICE.ToString
                    Me.txtCopyDataProd.Text = .DATAPROD
                    ' Hex gives upper-case digits with no prefix, e.g. IDENT 255 shows as "FF";
                    ' the product tab gets the same text.
                    Me.txtIdent.Text = Hex(.IDENT)
                    'For Product
                    Me.txtIdProduct.Text = Me.txtIdent.Text

                    ' The digit string is split after its third digit with a comma, e.g. 433925
                    ' becomes "433,925". Unlike channel 2 below it is not padded, so it needs at
                    ' least three digits.
                    Msg = .FREQUENZATX_CH1.ToString
                    Me.txtFTX1.Text = Msg.Substring(0, 3) + ","
                    Msg = Msg.Substring(3)
                    Me.txtFTX1.Text += Msg
                    ' Times are stored in ticks and shown multiplied by TICK; other fields further
                    ' down use TICK100 instead.
                    Me.txtPreTime1.Text = (.TEMPOALZO_1 * .TICK).ToString

                    'Retry
                    Me.txtRetryMsg.Text = .NUMERORETRY.ToString
                    ' Integer division by 1000 truncates, e.g. TEMPOTRARETRY 50 with TICK 30 gives
                    ' 1500 and shows "1".
                    Me.txtWaitRepeate.Text = ((.TEMPOTRARETRY * .TICK) \ 1000).ToString

                    'Note Alte/Note Basse
                    Me.txtCodeRep.Text = .CODICEREP.ToString
                    ' PadLeft ensures Substring(0, 3) has three characters, e.g. 5 becomes "005"
                    ' and shows as "005," with nothing after the comma.
                    Msg = .FREQUENZATX_CH2.ToString.PadLeft(3, "0"c)
                    Me.txtFTX2.Text = Msg.Substring(0, 3) + ","
                    Msg = Msg.Substring(3)
                    Me.txtFTX2.Text += Msg

                    ' Firmware version 2 or later enables the reserve checkbox and the channel-2
                    ' frequency box; older versions disable both, but they are still filled.
                    If .VERSIONEFIRMWARE >= 2 Then
                        Me.chkRiserva.Enabled = True
                        Me.txtFTX2.Enabled = True
                    Else
                        Me.chkRiserva.Enabled = False
                        Me.txtFTX2.Enabled = False
                    End If
                    'Codice rete e area
                    If (.PROTOCOLLO = myGlobal.Proto.EosxArea) Or _
                    (.PROTOCOLLO = myGlobal.Proto.EosxPP) Then

                        Me.txtAreaCode.Text = .CODICERETE.ToString
                        Me.txtCodeRete.Text = "0"
                    Else
                        Me.txtAreaCode.Text = "0"
                        Me.txtCodeRete.Text = .CODICERETE.ToString
                    End If

                    ' The high byte of PULSANDMODE selects the note radio. These radios are not
                    ' cleared first, so a value matching none of the three leaves the previous
                    ' choice.
                    If (.PULSANDMODE And &HFF00) = myGlobal.ModePulse.TRADIZIONALE Then
                        rbNoteAlte.Checked = True
                    End If
                    If (.PULSANDMODE And &HFF00) = myGlobal.ModePulse.NOTEBASSE Then
                        rbNoteBasse.Checked = True
                    End If
                    If (.PULSANDMODE And &HFF00) = myGlobal.ModePulse.NOTEALTERNE Then
                        rbBasseAlte.Checked = True
                    End If

                    ' Relies on cbProtocol's item order matching the Proto enum values. The
                    ' matching button handler is then run as if clicked, and protocols outside
                    ' these cases run no handler.
                    Me.cbProtocol.SelectedIndex = .PROTOCOLLO
                    Select Case (.PROTOCOLLO)
                        Case myGlobal.Proto.PktFSK, _
                        myGlobal.Proto.PktFFSK1200, _
                        myGlobal.Proto.PktFFSK2400
                            Me.btnALB8_Click(Me, EventArgs.Empty)
                        Case myGlobal.Proto.MonoBase, _
                        myGlobal.Proto.MonoCripto
                            Me.btnMONO_Click(Me, EventArgs.Empty)
                        Case myGlobal.Proto.EosxPP
                            Me.btnRX8_Click(Me, EventArgs.Empty)
                        Case myGlobal.Proto.EosxArea
                            Me.btnAREA_Click(Me, EventArgs.Empty)
                    End Select

                    ' VB member names ignore case, so this is the same PROTOCOLLO. The two Eosx
                    ' protocols check no speed radio.
                    Select Case (.protocollo)
                        Case myGlobal.Proto.PktFSK, _
                        myGlobal.Proto.MonoBase, _
                        myGlobal.Proto.MonoCripto
                            Me.rb300.Checked = True
                        Case myGlobal.Proto.PktFFSK1200
                            Me.rb1200.Checked = True
                        Case myGlobal.Proto.PktFFSK2400
                            Me.rb2400.Checked = True
                    End Select

                    ' The bound check uses the low four bits, while the index assigned below uses
                    ' the low eight. The two agree when bits 4 to 7 are zero, e.g. &H0203 gives 3
                    ' for both.
                    Position = (.BANDA_DELTA1 And &HF)
                    If Position < cbBanda.Items.Count Then
                        Me.cbBanda.SelectedIndex = (.BANDA_DELTA1 And &HFF)
                    End If
                    '
                    If (.BANDA_DELTA1 And &HFF00) = myGlobal.Banda.D25KHz Then
                        rb25.Checked = True
                    End If
                    If (.BANDA_DELTA1 And &HFF00) = myGlobal.Banda.D125KHz Then
                        rb125.Checked = True
                    End If
                    If (.BANDA_DELTA1 And &HFF00) = myGlobal.Banda.D625KHz Then
                        rb625.Checked = True
                    End If
                    If (.BANDA_DELTA1 And &HFF00) = myGlobal.Banda.D50KHz Then
                        rb50.Checked = True
                    End If
                    'Adjust freq
                    Me.cbUserBand.Items.Clear()
                    ' cbUserBand is rebuilt with only the cbBanda items in the same group (0-1,
                    ' 2-4 or 5), selected at its place within the group. For example, cbBanda
                    ' index 3 adds items 2, 3 and 4, selects 1 and shows Warn433. An index of -1
                    ' or above 5 leaves cbUserBand empty and the warning text unchanged.
                    Select Case (cbBanda.SelectedIndex)
                        Case 0, _
                         1
                            Me.cbUserBand.Items.Add(cbBanda.Items(0))
                            Me.cbUserBand.Items.Add(cbBanda.Items(1))
                            If cbBanda.SelectedIndex = 0 Then
                                Me.cbUserBand.SelectedIndex = 0
                                Me.lblWarnFreq.Text = WarnVhfUhf
                            Else
                                Me.cbUserBand.SelectedIndex = 1
                                Me.lblWarnFreq.Text = Warn169
                            End If

                        Case 2, _
                            3, _
                            4
                            Me.cbUserBand.Items.Add(cbBanda.Items(2))
                            Me.cbUserBand.Items.Add(cbBanda.Items(3))
                            Me.cbUserBand.Items.Add(cbBanda.Items(4))
                            If cbBanda.SelectedIndex = 2 Then
                                Me.cbUserBand.SelectedIndex = 0
                                Me.lblWarnFreq.Text = WarnVhfUhf
                            ElseIf cbBanda.SelectedIndex = 3 Then
                                Me.cbUserBand.SelectedIndex = 1
                                Me.lblWarnFreq.Text = Warn433
                            Else
                                Me.cbUserBand.SelectedIndex = 2
                                Me.lblWarnFreq.Text = Warn436

                            End If
                        Case 5
                            Me.cbUserBand.Items.Add(cbBanda.Items(5))
                            Me.cbUserBand.SelectedIndex = 0
                            Me.lblWarnFreq.Text = Warn869

                    End Select
                    '
                    Me.txtDevia.Text = .DEVIAZIONE.ToString
                    Me.txtSpeed.Text = .VELOCITA.ToString
                    ' Runs after cbBanda has its final selection, so InitChan sees the device's
                    ' band.
                    Ok = Me.InitChan(cbBanda, False)
                    ' Only 10, 50 and 100 have their own entry; any other power value falls back
                    ' to index 2, the same as 100.
                    Select Case (.POTENZATX_CH1)
                        Case 10
                            Me.cbPower.SelectedIndex = 0
                        Case 50
                            Me.cbPower.SelectedIndex = 1
                        Case 100
                            Me.cbPower.SelectedIndex = 2
                        Case Else
                            Me.cbPower.SelectedIndex = 2
                    End Select
                    'tono
                    If ListaToni.Length - 1 >= .TONO_CANALE1 Then
                        Me.cbTone.SelectedIndex = .TONO_CANALE1
                    Else
                        Me.cbTone.SelectedIndex = 0
                    End If
                    'Tempo Di Preallarme
                    Me.txtPreAlarm.Text = .TEMPOPREALLARME.ToString
                    'Uomo a terra
                    Me.rbManGround.Checked = False
                    ' Each flag checkbox is cleared and then checked only if its BITMAPFLAG bit is
                    ' set, so the result never depends on the previous state.
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkUomoATerra) > 0 Then
                        Me.rbManGround.Checked = True
                    End If
                    'allarme uomo immobile
                    Me.rbManLock.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkUomoImmobile) > 0 Then
                        Me.rbManLock.Checked = True
                    End If
                    'Tap Tap Feed
                    Me.chkTapTap.Checked = False
                    Me.chkEnabDisab.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkEnabDisab) > 0 Then
                        Me.chkEnabDisab.Checked = True
                    End If
                    Me.chkVibraCall.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkVibraCall) > 0 Then
                        Me.chkVibraCall.Checked = True
                    End If
                    'Beep
                    Me.chkWithBeep.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepFeed) > 0 Then
                        Me.chkWithBeep.Checked = True
                    End If
                    Me.chkRiserva.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkRiserva) > 0 Then
                        Me.chkRiserva.Checked = True
                    End If
                    'Toggle 2 3 4 ...
                    Me.chkToggle23.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkToggleP2P3) > 0 Then
                        Me.chkToggle23.Checked = True
                    End If
                    'FeedToggle
                    Me.chkFeedToggle.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepFeedToggle) > 0 Then
                        Me.chkFeedToggle.Checked = True
                    End If
                    'TimeOut Beep
                    Me.chkToutBuzzer.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepTimeOut) > 0 Then
                        Me.chkToutBuzzer.Checked = True
                    End If
                    'Time out Vibra
                    Me.chkToutVibra.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkVibraTimeOut) > 0 Then
                        Me.chkToutVibra.Checked = True
                    End If

                    Me.chkMove.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkRicaricaForMove) > 0 Then
                        Me.chkMove.Checked = True
                    End If
                    Me.chkRiarmaVita.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkRicaricaForAllPulse) > 0 Then
                        Me.chkRiarmaVita.Checked = True
                    End If
                    Me.chkVibraTapTap.Checked = False
                    Me.chkStopControl.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkDisabUatIfCable) > 0 Then
                        Me.chkStopControl.Checked = True
                    End If
                    Me.chkPositionBeep.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepForTimeOutAngle) > 0 Then
                        Me.chkPositionBeep.Checked = True
                    End If
                    'lampeggio led
                    Me.chkOut.Checked = False
                    'Spegni Tutti
                    If Not Me.chkNoLed.Checked Then
                        If Me.chkFlickFlick.Checked Then
                            ' Text = 0 compares the text as a number through late-bound
                            ' conversion, so "0" matches; a flicker that is on but set to 0 is
                            ' given 40.
                            If Me.txtFliccker.Text = 0 Then
                                Me.txtFliccker.Text = 40
                            End If
                        Else
                            Me.txtFliccker.Text = 0
                        End If
                        'Normalita
                        If Me.chkFlickNormal.Checked Then
                            Position = (Position Or myGlobal.mkBitMapFlag1.mkLedOnNormalita)
                        End If
                        'Preallarme
                        If Me.chkLampOn.Checked Then
                            Position = (Position Or myGlobal.mkBitMapFlag1.mkLedOnPreallarme)
                        End If

                    End If
                    ' Any LED option set on the device clears chkNoLed; the others are cleared first.
                    Me.chkFlickFlick.Checked = False
                    Me.chkFlickNormal.Checked = False
                    Me.chkLampOn.Checked = False
                    ' chkNoLed is only ever cleared here, never set, so a device with no LED
                    ' option leaves it as it was.
                    If .FLICK > 0 Then
                        Me.chkNoLed.Checked = False
                        Me.chkFlickFlick.Checked = True
                    End If
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkLedOnNormalita) > 0 Then
                        Me.chkNoLed.Checked = False
                        Me.chkFlickNormal.Checked = True
                    End If
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkLedOnPreallarme) > 0 Then
                        Me.chkNoLed.Checked = False
                        Me.chkLampOn.Checked = True
                    End If
                    'Allerta
                    Me.txtAllerta.Text = .ALLERTA.ToString
                    'Intensita
                    Me.txtIntensita.Text = .INTENSITA.ToString
                    Me.txtVolume.Text = .VOLUME.ToString
                    ' Vibration time uses the TICK100 base, not TICK.
                    Me.txtTimeVibra.Text = (.TEMPOVIBRACALL * .TICK100).ToString
                    'Coda
                    Me.txtCoda.Text = (.TEMPOCODA * .TICK).ToString
                    'Frequenza
                    Me.txtFreqNota.Text = .FREQBEEP.ToString
                    'Modalita Di Funzionamento
                    Me.rbPreAll.Checked = False
                    Me.rbVivo.Checked = False
                    Me.rbIndipendente.Checked = False
                    ' The low byte of PULSANDMODE holds the operating mode, compared against the
                    ' same ModePulse enum as the high byte above. These three radios were cleared
                    ' first, so an unmatched value leaves none checked.
                    If (.PULSANDMODE And &HFF) = myGlobal.ModePulse.TRADIZIONALE Then
                        Me.rbPreAll.Checked = True
                    End If
                    If (.PULSANDMODE And &HFF) = myGlobal.ModePulse.DUEPULSANTI Then
                        Me.rbIndipendente.Checked = True
                    End If
                    If (.PULSANDMODE And &HFF) = myGlobal.ModePulse.RIARMOVITA Then
                        Me.rbVivo.Checked = True
                    End If
                    Me.rbVer.Checked = False
                    Me.rbHor.Checked = False
                    Me.rbDown.Checked = False
                    ' Rest position: 1 is horizontal, 2 is down, and any other value, 0 included,
                    ' is vertical.
                    Select Case (.PKTARIPOSO)
                        Case 1
                            Me.rbHor.Checked = True
                        Case 2
                            Me.rbDown.Checked = True
                        Case Else
                            Me.rbVer.Checked = True
                    End Select
                    Me.txtAngle.Text = .ANGOLO.ToString
                    Me.txtTimeInclination.Text = .TEMPOINCLINATO.ToString
                    Me.txtTimeLock.Text = .TEMPOIMMOBILE.ToString
                    ' Both tap windows are TICK100 counts divided by 1000 with truncation, e.g.
                    ' WINDOWTIPTAP 25 with TICK100 100 gives 2500 and shows "2".
                    Me.txtWindowTapTap.Text = ((.WINDOWTIPTAP * .TICK100) \ 1000).ToString
                    Me.txtNumberTapTap.Text = .NUMEROTIPTAP.ToString
                    Me.txtMaxColpi.Text = .MAXTIPTAP.ToString
                    Me.txtPausaTap.Text = ((.PAUSATIPTAP * .TICK100) \ 1000).ToString
                    Me.txtNumberBeep.Text = .NUMBEEPFEED.ToString
                    Me.txtBeepOn.Text = (.WINDOWBEEP * .TICK).ToString

                    'Inizializzo Mappatura Combobox Pkt
                    If Me.cbInputSwitch1.Items.Count - 1 >= .INDICEMAPPA(0) Then
                        Me.cbInputSwitch1.SelectedIndex = .INDICEMAPPA(0)
                        Me.cbInputSwitch2.SelectedIndex = .INDICEMAPPA(1)
                        Me.cbInputSwitch3.SelectedIndex = .INDICEMAPPA(2)
                        Me.cbInputSwitch4.SelectedIndex = .INDICEMAPPA(3)
                        Me.cbInputManGround.SelectedIndex = .INDICEMAPPA(4)
                        Me.cbInputManLock.SelectedIndex = .INDICEMAPPA(5)
                        Me.cbInputLowBatt.SelectedIndex = .INDICEMAPPA(7)
                        Me.cbInputTest.SelectedIndex = .INDICEMAPPA(8)

                    End If
                    ' Survival time is divided by 60 with truncation, e.g. 150 shows as "2".
                    Me.txtSurvival.Text = (.TEMPOSOPRAVVIVENZA \ 60).ToString

                    Me.txtNote.Text = .NOTEINSTALLAZIONE.ToString
                    ' Writes the product serial and date again, directly from the device fields.
                    Me.txtSerialProduct.Text = .NUMSERIE.ToString
                    Me.txtDataProduct.Text = .DATAPROD.ToString

                    Me.txtLowBatt.Text = .BATTERIASCARICA.ToString
                    Me.txtDeadBatt.Text = .BATTERIAMORTA.ToString
                    Me.txtRicarica.Text = .BATTERIARICARICA.ToString
                    Me.txtAllertaBatteria.Text = .BATTERIAALLERTA.ToString

                    Me.txtRedOnPreAll.Text = (.REDPULSEONPREALARM * .TICK100).ToString
                    Me.txtRedOffPreAll.Text = (.REDPULSEOFFPREALARM * .TICK100).ToString
                    Me.txtGreenToggleP1P4.Text = (.GREENONSERVICE * .TICK100).ToString
                    Me.txtGreenONservice.Text = (.GREENPULSEONSERVICE * .TICK100).ToString
                    Me.txtGreenOffservice.Text = (.GREENPULSEOFFSERVICE * .TICK100).ToString
                    ' The duty-cycle and busy limits are shown as stored, with no tick scaling.
                    Me.txtCheckDuty869.Text = (.DUTYCYCLE).ToString
                    Me.txtMaxBusy869.Text = (.CYCLEBUSY).ToString
                    Me.txtFilterSmall.Text = (.FILTROBREVE * .TICK).ToString
                    Me.txtDoubleClickTime.Text = (.WINDOWDOUBLE * .TICK).ToString
                    Me.txtCalibraFRC.Text = .VALOREOSCTUNE.ToString
                    Me.txtTimeReboot.Text = .TEMPOREBOOT.ToString
                    Me.txtGreenToggleP2P3.Text = (.GREEN_PL2PL3 * .TICK100).ToString
                    Me.txtGreenOnToggleP2P3.Text = (.GREENPULSEON_PL2PL3 * .TICK100).ToString
                    Me.txtGreenOffToggleP2P3.Text = (.GREENPULSEOFF_PL2PL3 * .TICK100).ToString
                    ' This overwrites the value set in the LED block above, so the box ends with
                    ' the device's own flicker time.
                    Me.txtFliccker.Text = (.FLICK * .TICK100).ToString
                    Me.txtToggleP2P3.Text = (.TEMPOENABLE_PLS2PLS3 * .TICK).ToString
                    Me.txtRipristino.Text = (.TEMPORIPRISTINO * .TICK).ToString
                    Me.txtInService.Text = (.TEMPOCLICKONSERVICE * .TICK).ToString
                    Me.txtInManGround.Text = (.TEMPOENABLEMANGROUND * .TICK).ToString

                    ' Only entry 0 is checked against cbInp1 before all nine pairs of combos are
                    ' set.
                    If Me.cbInp1.Items.Count - 1 >= (.TXSTATI(0) And myGlobal.StatiDelta.mkTxStati) Then
                        ' Each TXSTATI entry holds two fields split by masks: mkTxStati fills the
                        ' cbInp combos and mkStatoOn, shifted down to its index, the cbStOn combos.
                        Me.cbInp1.SelectedIndex = .TXSTATI(0) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp2.SelectedIndex = .TXSTATI(1) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp3.SelectedIndex = .TXSTATI(2) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp4.SelectedIndex = .TXSTATI(3) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp5.SelectedIndex = .TXSTATI(4) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp6.SelectedIndex = .TXSTATI(5) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp7.SelectedIndex = .TXSTATI(6) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp8.SelectedIndex = .TXSTATI(7) And myGlobal.StatiDelta.mkTxStati
                        Me.cbInp9.SelectedIndex = .TXSTATI(8) And myGlobal.StatiDelta.mkTxStati
                        '
                        Me.cbStOn1.SelectedIndex = (.TXSTATI(0) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn2.SelectedIndex = (.TXSTATI(1) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn3.SelectedIndex = (.TXSTATI(2) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn4.SelectedIndex = (.TXSTATI(3) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn5.SelectedIndex = (.TXSTATI(4) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn6.SelectedIndex = (.TXSTATI(5) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn7.SelectedIndex = (.TXSTATI(6) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn8.SelectedIndex = (.TXSTATI(7) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        Me.cbStOn9.SelectedIndex = (.TXSTATI(8) And myGlobal.StatiDelta.mkStatoOn) >> 8
                    End If
                    ' The first four filter times are shown multiplied by 20, while entries 4 to 8
                    ' are shown as stored. For example, TEMPOFILTRAON(0) = 5 shows "100", but the
                    ' same value in entry 4 shows "5".
                    Me.txtTon1.Text = (.TEMPOFILTRAON(0) * 20)
                    Me.txtTon2.Text = (.TEMPOFILTRAON(1) * 20)
                    Me.txtTon3.Text = (.TEMPOFILTRAON(2) * 20)
                    Me.txtTon4.Text = (.TEMPOFILTRAON(3) * 20)
                    Me.txtTon5.Text = (.TEMPOFILTRAON(4))
                    Me.txtTon6.Text = (.TEMPOFILTRAON(5))
                    Me.txtTon7.Text = (.TEMPOFILTRAON(6))
                    Me.txtTon8.Text = (.TEMPOFILTRAON(7))
                    Me.txtTon9.Text = (.TEMPOFILTRAON(8))
                    Me.txtToff1.Text = (.TEMPOFILTRAOFF(0) * 20)
                    Me.txtToff2.Text = (.TEMPOFILTRAOFF(1) * 20)
                    Me.txtToff3.Text = (.TEMPOFILTRAOFF(2) * 20)
                    Me.txtToff4.Text = (.TEMPOFILTRAOFF(3) * 20)
                    Me.txtToff5.Text = (.TEMPOFILTRAOFF(4))
                    Me.txtToff6.Text = (.TEMPOFILTRAOFF(5))
                    Me.txtToff7.Text = (.TEMPOFILTRAOFF(6))
                    Me.txtToff8.Text = (.TEMPOFILTRAOFF(7))
                    Me.txtToff9.Text = (.TEMPOFILTRAOFF(8))
                    ' Contact ID codes are copied as stored, one per input.
                    Me.txtId1.Text = (.CODECONTACTID(0))
                    Me.txtId2.Text = (.CODECONTACTID(1))
                    Me.txtId3.Text = (.CODECONTACTID(2))
                    Me.txtId4.Text = (.CODECONTACTID(3))
                    Me.txtId5.Text = (.CODECONTACTID(4))
                    Me.txtId6.Text = (.CODECONTACTID(5))
                    Me.txtId7.Text = (.CODECONTACTID(6))
                    Me.txtId8.Text = (.CODECONTACTID(7))
                    Me.txtId9.Text = (.CODECONTACTID(8))
                    ' These five lines repeat the values written above with the same expressions,
                    ' so the boxes end up unchanged.
                    Me.txtCoda.Text = (.TEMPOCODA * .TICK).ToString
                    Me.txtAllerta.Text = (.ALLERTA).ToString
                    Me.txtIntensita.Text = (.INTENSITA).ToString
                    Me.txtVolume.Text = (.VOLUME).ToString
                    Me.txtFreqNota.Text = (.FREQBEEP).ToString
                    'Banda 869
                    Me.txt869_1.Text = (.FTXRX_1).ToString
                    Me.txt869_2.Text = (.FTXRX_2).ToString
                    Me.txt869_3.Text = (.FTXRX_3).ToString
                    Me.txt869_4.Text = (.FTXRX_4).ToString
                    'Intervallo Lampeggio
                    Me.txtIntervallo.Text = ((.INTERVALLOFLICK * .TICK100) \ 1000).ToString

                End With

                ' MaskObject runs only after every field is written and while StopRecursive is
                ' still True; its result replaces the InitChan result in Ok.
                Ok = Me.MaskObject()
                StopRecursive = False

            End If

        Catch ex As Exception
            ' Any exception ends the fill at that field. Controls set before it keep the new
            ' values and the rest keep the old ones, and the message says so.
            StopRecursive = False
            ' Chr(13) + Chr(10) puts the exception text on its own line under the fixed warning.
            MsgBox("Parametri caricati solo in parte." + Chr(13) + Chr(10) + ex.Message, MsgBoxStyle.Critical, "Attenzione")
        End Try

    End Sub

#End Region


End Class
