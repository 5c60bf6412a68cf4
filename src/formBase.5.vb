' Copies the settings of a device configuration object onto the controls of the form's tabs, and
' decides which controls are enabled from the object's firmware and hardware versions. InitTabPage
' may be called from any thread. Off the UI thread it re-invokes itself through TabControl1 with
' the same object, so every control write happens on the UI thread. The object is read by late
' binding, which Option Strict Off permits, and many numeric members reach Text or Checked through
' implicit conversion. StopRecursive is set True at the start and set back to False at the end,
' and also when an exception ends the fill part way.
Option Strict Off
Option Explicit On

Partial Public Class formBase
    Inherits System.Windows.Forms.Form

#Region "FingerPrint Device"

    ''' <summary>
    ''' The controls are filled in a fixed order, and that order matters: later blocks overwrite
    ''' Enabled, Checked and Text values set by earlier ones, so the last assignment to a control
    ''' wins. If an exception stops the fill, the controls written so far keep their new values and
    ''' the rest keep their old ones.
    ''' </summary>
    Private Sub InitTabPage(ByVal myObj As Object)

        Try
            ' Invoke is synchronous: the calling thread waits while this same method runs again on
            ' the UI thread with the same object. That nested call has its own Catch, so a failure
            ' inside it does not come back through Invoke.
            If TabControl1.InvokeRequired Then
                ' TbPg has to match this method's signature, a Sub taking one Object, or AddressOf
                ' will not bind.
                Dim d As New TbPg(AddressOf InitTabPage)
                TabControl1.Invoke(d, New Object() {myObj})
            Else
                'campo RIARMA
                If Not (Product) Then
                    ' When Product is False, TabPage10 is removed before any field is written.
                    TabControl1.TabPages.Remove(TabPage10)
                End If
                ' Set before the first control write. It is set back to False at the end of the
                ' With block and in the Catch, so a failed fill does not leave it True.
                StopRecursive = True
                ' Every member read through this With block is late bound. A member that myObj
                ' lacks throws at run time, and the outer Catch then ends the fill at that point.
                With myObj
                    'campo modello
                    Dim nameDevice As String = CType([Enum].GetName(GetType(myGlobal.Model), .MODEL), String)
                    ' The items spell the enum name with a dash after its fifth letter (PKTAeGEOT is
                    ' "PKTAe-GEOT ..."). FindString returns -1 when no item starts with it. A
                    ' SelectedIndex of -1 clears the selection, and converting -1 to UInt32 below
                    ' overflows, so the Catch falls back to the first model. With an empty list
                    ' the fallback throws as well and the outer Catch ends the fill.
                    Try
                        cbModel.SelectedIndex = cbModel.FindString(nameDevice.Insert(5, "-"))
                        Dim indice As UInt32 = cbModel.SelectedIndex
                        nameDevice = cbModel.Items(indice).ToString()

                    Catch ex1 As System.Exception
                        cbModel.SelectedIndex = 0
                        nameDevice = cbModel.Items(0).ToString()
                    End Try
                    ' txtDevice shows the combo item text found above, or the first item's text
                    ' after the fallback, never the raw enum name.
                    txtDevice.Text = nameDevice

                    'number of input
                    txtInputNumber.Text = .NUMEROPULSANTI.ToString()
                    'campo FWVERSION
                    If Not (PocketNew) Then
                        txtFwVersion.Text = .VERSIONEFIRMWARE.ToString()
                        txtRelease.Text = .RELEASEFIRMWARE.ToString()
                        txtHwVersion.Text = .VERSIONEHARDWARE.ToString()
                        ' The version label is built from the two boxes just filled; for example,
                        ' firmware 5 and release 3 give "Pkt v.5.3".
                        txtVersione.Text = "Pkt v." & txtFwVersion.Text & "." & txtRelease.Text

                        txtVersionProduct.Text = txtVersione.Text
                        EDisab(txtVersionProduct, True)
                        EDisab(txtFwVersion, True)
                        EDisab(txtRelease, True)
                        EDisab(txtHwVersion, True)

                    End If

                    ' This gate reads the firmware number from txtFwVersion, with myDEBUG as an
                    ' override, and Or evaluates both sides. When PocketNew skipped the block
                    ' above, the box keeps whatever text it held before; empty or non-numeric text
                    ' makes CInt throw, and the outer Catch ends the fill.
                    If ((CInt(txtFwVersion.Text) >= 5) Or myDEBUG) Then
                        PanelUpload.Enabled = True
                        PanelUpload.BackColor = Color.WhiteSmoke
                        lblAscolto.Enabled = True
                        txtAscolto.Enabled = True
                        chkAmbient1.Enabled = True
                        chkAmbient2.Enabled = True
                        chkAmbient5.Enabled = True
                        chkEnableSmsServer.Enabled = True
                    Else
                        PanelUpload.Enabled = False
                        PanelUpload.BackColor = Color.Silver
                        lblAscolto.Enabled = False
                        txtAscolto.Enabled = False
                        chkAmbient1.Enabled = False
                        chkAmbient2.Enabled = False
                        chkAmbient5.Enabled = False
                        chkEnableSmsServer.Enabled = False
                    End If
                    ' This test runs after the firmware gate and overrides it for the three
                    ' ambient boxes and the listening label and box. Hardware above 2 enables them
                    ' even when the firmware is below 5. Hardware of 2 or lower disables and
                    ' unchecks them whatever the firmware. chkEnableSmsServer and PanelUpload keep
                    ' the firmware result.
                    If ((.VERSIONEHARDWARE > 2)) Then
                        chkAmbient1.Enabled = True
                        chkAmbient2.Enabled = True
                        chkAmbient5.Enabled = True

                        lblAscolto.Enabled = True
                        txtAscolto.Enabled = True

                    Else
                        chkAmbient1.Enabled = False
                        chkAmbient2.Enabled = False
                        chkAmbient5.Enabled = False
                        chkAmbient1.Checked = False
                        chkAmbient2.Checked = False
                        chkAmbient5.Checked = False

                        lblAscolto.Enabled = False
                        txtAscolto.Enabled = False
                        ' The integer 0 becomes the text "0" through implicit conversion. The
                        ' listening block at the end of the method always writes this box again,
                        ' either a value or an empty string.
                        txtAscolto.Text = 0
                    End If

                    'campo versione
                    txtVersione2.Text = txtVersione.Text
                    'campo seriale
                    txtSerie.Text = .numserie.ToString()
                    ' Visual Basic names ignore case, so .numserie here and the later .NUMSERIE
                    ' read the same member, and txtSerialProduct is written twice with the same
                    ' serial.
                    txtSerialProduct.Text = txtSerie.Text

                    'Qcodice
                    txtCodeGprs.Text = .CODICE.ToString()

                    'campo data
                    txtCopyDataProd.Text = .DATAPROD
                    'campo ID
                    txtIdProduct.Text = Hex(.IDENT)


                    'campo tempo preallarme
                    txtPreAlarm.Text = (.TEMPOPREALLARME \ 60).ToString

                    ' The line above divides by 60 with integer division, so any stored value
                    ' below 60 gives "0". That result is replaced by 2; for example, 45 \ 60 = 0
                    ' shows as 2.
                    If (txtPreAlarm.Text = "0") Then txtPreAlarm.Text = 2
                    'campo modelloUAT
                    'radiobuttona
                    rbNoControl.Checked = (False)
                    ' Each option below is first cleared and then checked only if its own bit is
                    ' set in BITMAPFLAG, so no control keeps a state from a previous fill. Nothing
                    ' in this method sets rbNoControl to True.
                    rbManGround.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkUomoATerra) > 0 Then
                        rbManGround.Checked = True

                    End If
                    rbManLock.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkUomoImmobile) > 0 Then
                        rbManLock.Checked = True

                    End If
                    chkEnabDisab.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkEnabDisab) > 0 Then
                        chkEnabDisab.Checked = True

                    End If
                    chkVibraCall.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkVibraCall) > 0 Then
                        chkVibraCall.Checked = True

                    End If
                    chkWithBeep.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepFeed) > 0 Then
                        chkWithBeep.Checked = True

                    End If
                    chkToggle23.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkToggleP2P3) > 0 Then
                        chkToggle23.Checked = True

                    End If
                    chkFeedToggle.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepFeedToggle) > 0 Then
                        chkFeedToggle.Checked = True

                    End If
                    chkToutBuzzer.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepTimeOut) > 0 Then
                        chkToutBuzzer.Checked = True

                    End If
                    chkToutVibra.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkVibraTimeOut) > 0 Then
                        chkToutVibra.Checked = True

                    End If
                    chkMove.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkRicaricaForMove) > 0 Then
                        chkMove.Checked = True

                    End If
                    chkRiarmaVita.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkRicaricaForAllPulse) > 0 Then
                        chkRiarmaVita.Checked = True

                    End If
                    ' chkVibraTapTap is cleared here, but no BITMAPFLAG bit is read for it.
                    chkVibraTapTap.Checked = False
                    chkStopControl.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkDisabUatIfCable) > 0 Then
                        chkStopControl.Checked = True

                    End If
                    chkPositionBeep.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkBeepForTimeOutAngle) > 0 Then
                        chkPositionBeep.Checked = True

                    End If

                    chkBeepSwitch.Checked = False
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkFeedSwitch) > 0 Then
                        chkBeepSwitch.Checked = True

                    End If
                    ' The LED options start cleared, with the flicker box at 0. This block only
                    ' ever sets chkNoLed to False, never to True.
                    chkOut.Checked = False
                    chkFlickFlick.Checked = False
                    chkFlickNormal.Checked = False
                    chkLampOn.Checked = False
                    txtFliccker.Text = (0)
                    If (.FLICK > 0) Then
                        chkNoLed.Checked = False
                        chkFlickFlick.Checked = True
                        ' A nonzero FLICK count is replaced by 40 in the object itself, not only
                        ' on screen. The flicker box is written again further down as FLICK times
                        ' TICK100, so it ends up showing 40 times TICK100 for a nonzero count and
                        ' 0 for a zero count.
                        .FLICK = 40
                        txtFliccker.Text = 40

                    End If
                    ' The LED bits are tested independently of FLICK and of each other, so the
                    ' flicker, normal and pre-alarm options can all end up checked together.
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkLedOnNormalita) > 0 Then
                        chkNoLed.Checked = False
                        chkFlickNormal.Checked = True

                    End If
                    If (.BITMAPFLAG And myGlobal.mkBitMapFlag1.mkLedOnPreallarme) > 0 Then
                        chkNoLed.Checked = False
                        chkLampOn.Checked = True

                    End If
                    'campo allerta
                    txtAllerta.Text = .ALLERTA.ToString()
                    'campo intensita
                    txtIntensita.Text = .INTENSITA.ToString()
                    'campo volume
                    txtVolume.Text = .VOLUME.ToString()
                    'campo durata vibrazione
                    txtTimeVibra.Text = (.TEMPOVIBRACALL * .TICK100).ToString()
                    'campo frequanza nota
                    txtFreqNota.Text = .FREQBEEP.ToString()
                    'campo modo funzionamento
                    rbPreAll.Checked = False
                    rbVivo.Checked = False
                    rbIndipendente.Checked = False
                    ' Only the low byte of PULSANDMODE selects the mode; for example, &H0102 is
                    ' compared as 2. A byte that matches none of the three ModePulse values leaves
                    ' all three buttons unchecked.
                    If ((.PULSANDMODE And 255) = myGlobal.ModePulse.TRADIZIONALE) Then
                        rbPreAll.Checked = True

                    End If
                    If ((.PULSANDMODE And 255) = myGlobal.ModePulse.DUEPULSANTI) Then
                        rbIndipendente.Checked = True

                    End If
                    If ((.PULSANDMODE And 255) = myGlobal.ModePulse.RIARMOVITA) Then
                        rbVivo.Checked = True

                    End If
                    'campo posizione
                    rbVer.Checked = False
                    rbHor.Checked = False
                    rbDown.Checked = False
                    ' A PKTARIPOSO of 1 selects horizontal and 2 selects down. Any other value,
                    ' including 0 or a number above 2, selects vertical.
                    Select Case .PKTARIPOSO
                        Case 1
                            rbHor.Checked = True
                        Case 2
                            rbDown.Checked = True
                        Case Else
                            rbVer.Checked = True
                    End Select
                    'campo angolo
                    txtAngle.Text = .ANGOLO.ToString()
                    'campo tempo inclinato
                    txtTimeInclination.Text = .TEMPOINCLINATO.ToString()
                    'campo tempo immobile
                    txtTimeLock.Text = .TEMPOIMMOBILE.ToString()
                    'campo numero beep
                    txtNumberBeep.Text = .NUMBEEPFEED.ToString()
                    'campo tempo beep
                    txtBeepOn.Text = (.WINDOWBEEP * .TICK).ToString()

                    'viso note
                    txtNote.Text = .NOTEINSTALLAZIONE.ToString()

                    'campo codice Id
                    txtSerialProduct.Text = .NUMSERIE.ToString()

                    'campo data prod
                    txtDataProduct.Text = .DATAPROD.ToString()

                    'campo rosso preallarme
                    txtRedOnPreAll.Text = (.REDPULSEONPREALARM * .TICK100).ToString()
                    'campo rosso off predll
                    txtRedOffPreAll.Text = (.REDPULSEOFFPREALARM * .TICK100).ToString()
                    'green toggle ralla 1 con 4
                    txtGreenToggleP1P4.Text = (.GREENONSERVICE * .TICK100).ToString()
                    'Green in service e out of service
                    'Green in service accesso
                    txtGreenONservice.Text = (.GREENPULSEONSERVICE * .TICK100).ToString
                    'Green in service spento
                    txtGreenOffservice.Text = (.GREENPULSEOFFSERVICE * .TICK100).ToString()
                    'campo Filtro per i tocchi brevi
                    txtFilterSmall.Text = (.FILTROBREVE * .TICK).ToString()
                    'campo doppio click
                    txtDoubleClickTime.Text = (.WINDOWDOUBLE * .TICK).ToString()
                    'campo reboot ogni  in minuti
                    txtTimeReboot.Text = .TEMPOREBOOT.ToString()
                    'campo temp toggle 2 con 3
                    txtGreenToggleP2P3.Text = (.GREEN_PL2PL3 * .TICK100).ToString()
                    'campo green accesso toggle 2 con 3
                    txtGreenOnToggleP2P3.Text = (.GREENPULSEON_PL2PL3 * .TICK100).ToString()
                    'campo green spento toggle 2 con 3
                    txtGreenOffToggleP2P3.Text = (.GREENPULSEOFF_PL2PL3 * .TICK100).ToString()
                    'campo lampeggio
                    txtFliccker.Text = (.FLICK * .TICK100).ToString()
                    'tempo abilitazione pulsante
                    txtToggleP2P3.Text = (.TEMPOENABLE_PLS2PLS3 * .TICK).ToString()
                    'tempo ripristino
                    txtRipristino.Text = (.TEMPORIPRISTINO * .TICK).ToString()
                    'campo tempo permanenza in service
                    txtInService.Text = (.TEMPOCLICKONSERVICE * .TICK).ToString()
                    'campo permanenza in Mangroundon
                    txtInManGround.Text = (.TEMPOENABLEMANGROUND * .TICK).ToString()

                    'Combo berry
                    If (cbInp1.Items.Count - 1 >= (.TXSTATI(0) And myGlobal.StatiDelta.mkTxStati)) Then
                        ' Only input 1 is compared with the list size. Each TXSTATI word holds two
                        ' fields: the mkTxStati byte indexes the input list and the mkStatoOn byte,
                        ' shifted down, the state list. An out-of-range index on any of these
                        ' sixteen combos throws and ends the fill.
                        cbInp1.SelectedIndex = .TXSTATI(0) And myGlobal.StatiDelta.mkTxStati
                        cbInp2.SelectedIndex = .TXSTATI(1) And myGlobal.StatiDelta.mkTxStati
                        cbInp3.SelectedIndex = .TXSTATI(2) And myGlobal.StatiDelta.mkTxStati
                        cbInp4.SelectedIndex = .TXSTATI(3) And myGlobal.StatiDelta.mkTxStati
                        cbInp5.SelectedIndex = .TXSTATI(4) And myGlobal.StatiDelta.mkTxStati
                        cbInp6.SelectedIndex = .TXSTATI(5) And myGlobal.StatiDelta.mkTxStati
                        cbInp7.SelectedIndex = .TXSTATI(6) And myGlobal.StatiDelta.mkTxStati
                        cbInp8.SelectedIndex = .TXSTATI(7) And myGlobal.StatiDelta.mkTxStati

                        cbStOn1.SelectedIndex = (.TXSTATI(0) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn2.SelectedIndex = (.TXSTATI(1) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn3.SelectedIndex = (.TXSTATI(2) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn4.SelectedIndex = (.TXSTATI(3) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn5.SelectedIndex = (.TXSTATI(4) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn6.SelectedIndex = (.TXSTATI(5) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn7.SelectedIndex = (.TXSTATI(6) And myGlobal.StatiDelta.mkStatoOn) >> 8
                        cbStOn8.SelectedIndex = (.TXSTATI(7) And myGlobal.StatiDelta.mkStatoOn) >> 8

                    End If

                    'Campi aggiornamento Berry
                    txtTon1.Text = .TEMPOFILTRAON(0) * 20
                    ' The filter-on and filter-off arrays are read at indexes 0 to 8. The first
                    ' four entries are shown multiplied by 20, so a stored 3 shows as 60. Entries
                    ' 5 to 9 are shown as stored. Each product becomes text through implicit
                    ' conversion.
                    txtTon2.Text = .TEMPOFILTRAON(1) * 20
                    txtTon3.Text = .TEMPOFILTRAON(2) * 20
                    txtTon4.Text = .TEMPOFILTRAON(3) * 20
                    txtTon5.Text = .TEMPOFILTRAON(4)
                    txtTon6.Text = .TEMPOFILTRAON(5)
                    txtTon7.Text = .TEMPOFILTRAON(6)
                    txtTon8.Text = .TEMPOFILTRAON(7)
                    txtTon9.Text = .TEMPOFILTRAON(8)

                    ' The off times use the same scaling: indexes 0 to 3 are multiplied by 20, and
                    ' indexes 4 to 8 are shown raw.
                    txtToff1.Text = .TEMPOFILTRAOFF(0) * 20
                    txtToff2.Text = .TEMPOFILTRAOFF(1) * 20
                    txtToff3.Text = .TEMPOFILTRAOFF(2) * 20
                    txtToff4.Text = .TEMPOFILTRAOFF(3) * 20
                    txtToff5.Text = .TEMPOFILTRAOFF(4)
                    txtToff6.Text = .TEMPOFILTRAOFF(5)
                    txtToff7.Text = .TEMPOFILTRAOFF(6)
                    txtToff8.Text = .TEMPOFILTRAOFF(7)
                    txtToff9.Text = .TEMPOFILTRAOFF(8)

                    'Numero dei Contatti
                    txtId1.Text = .CODECONTACTID(0)
                    ' CODECONTACTID is read at indexes 0 to 7. An array shorter than eight entries
                    ' throws, and the fill stops there.
                    txtId2.Text = .CODECONTACTID(1)
                    txtId3.Text = .CODECONTACTID(2)
                    txtId4.Text = .CODECONTACTID(3)
                    txtId5.Text = .CODECONTACTID(4)
                    txtId6.Text = .CODECONTACTID(5)
                    txtId7.Text = .CODECONTACTID(6)
                    txtId8.Text = .CODECONTACTID(7)
                    txtNameDevice.Text = .NICKNAME.ToString()
                    'campo utente
                    txtUser.Text = .USERDUNIA.ToString()
                    'Campo psw
                    txtPswHttp.Text = .PSWDUNIACHIARO.ToString()

                    '------DATI GPRS----------------
                    txtAPN.Text = .APN.ToString
                    ' The flag is raised again around the PIN write and then lowered, so every
                    ' assignment after the PIN, up to the end of the block, runs with
                    ' StopRecursive False.
                    StopRecursive = True
                    txtPIN.Text = .PIN.ToString
                    StopRecursive = False
                    'campo server1
                    txtServer1.Text = .SERVER1.ToString()
                    txtServer2.Text = .SERVER2.ToString()
                    txtTelef1.Text = .TELEF1.ToString()
                    txtTelef2.Text = .TELEF2.ToString()
                    txtTelef3.Text = .TELEF3.ToString()
                    txtTelef4.Text = .TELEF4.ToString()

                    'campo wait ip
                    txtWaitIP.Text = ((.WAITIP * .TICK) \ 1000).ToString()
                    'campo wait connect
                    txtWaitConn.Text = ((.WAITCONNECT * .TICK) \ 1000).ToString()
                    'campo wait acknowledge
                    txtWaitAck.Text = ((.WAITACK * .TICK) \ 1000).ToString()
                    'campo retry cache veloce
                    txtRetryCacheVeloce.Text = .RETRYCACHE.ToString()
                    'campo retry call
                    txtRetryCall.Text = .RETRYCALL.ToString()
                    'campo check auto
                    txtCheckCHECK.Text = (.TIMCHK \ 60).ToString()
                    'campo validity online
                    txtVALIDITY.Text = (.TIMVALID \ 60).ToString()
                    'campo keep alive
                    txtKeepAlive.Text = (.TIMEKEEP \ 60).ToString()

                    'campo sms 4 ora
                    txtSms4h.Text = .MAXSMS4H.ToString()
                    'campo sms 24 ora
                    txtSms24h.Text = .MAXSMS24H.ToString()
                    'campo sms 30 giorni
                    txtSms30g.Text = .MAXSMS30G.ToString()
                    'campo tempo loop 
                    txtLoopModem.Text = .TLOOP.ToString()
                    'campo tempo reset in secondi
                    txtReset.Text = ((.TORESET * .TICK) \ 1000).ToString()

                    'campo filtra movimento
                    txtFiltraMovimento.Text = .FILTRAMOV

                    txtNextCommand.Text = .TCHANGEIP.ToString()
                    'campo retry comando
                    txtRetryCommand.Text = .TRETRY.ToString()
                    'campo port1
                    txtPort1.Text = .PORT_SRV1.ToString()
                    'campo port2
                    txtPort2.Text = .PORT_SRV2.ToString()
                    'campo protocollo
                    If ((.PROTOGPRS And 3) < 2) Then
                        ' Masking with 3 gives a value from 0 to 3, but only 0 and 1 are used as
                        ' indexes. For example, PROTOGPRS 6 gives 6 And 3 = 2, which falls back to
                        ' index 0.
                        cmbServer.SelectedIndex = (.PROTOGPRS And 3)
                    Else
                        cmbServer.SelectedIndex = 0
                    End If
                    ' This call comes after the index is set, so it receives the protocol actually
                    ' selected, including the fallback 0.
                    maskPswHttp(cmbServer.SelectedIndex)

                    'campo HTTPGPRSCFG

                    chkOption1.Checked = False
                    ' Every GPRS option is cleared first, so each one ends up checked only from
                    ' its own bit of BITMAPGPRS.
                    rbOption2.Checked = False
                    rbOption3.Checked = False
                    rbOption4.Checked = False
                    chkOption4.Checked = False
                    chkOption5.Checked = False
                    rbAlwaysLocate.Checked = False
                    chkGeofence.Checked = False
                    chkTrackOnAlarm.Checked = False
                    chkTrackPark.Checked = False
                    chkTrackSos.Checked = False

                    ' In this one-line If, both statements after Then run when bit 1 is set:
                    ' chkOption1 is checked and Panel20 is hidden. The Else part only shows
                    ' Panel20.
                    If (.BITMAPGPRS And 1) > 0 Then chkOption1.Checked = True : Panel20.Visible = False Else Panel20.Visible = True
                    ' Bits 2, 4 and 512 select at most one of three options, and the first match
                    ' wins. For example, BITMAPGPRS 6 has bits 2 and 4 set and checks only
                    ' rbOption2.
                    If (.BITMAPGPRS And 2) > 0 Then rbOption2.Checked = True Else If (.BITMAPGPRS And 4) > 0 Then rbOption3.Checked = True Else If (.BITMAPGPRS And 512) > 0 Then rbOption4.Checked = True
                    If (.BITMAPGPRS And 8) > 0 Then chkOption4.Checked = True
                    ' rbAlwaysLocate has to be set before the GPS timing choice near the end of
                    ' the method, because that choice reads its Checked state.
                    If (.BITMAPGPRS And 16) > 0 Then rbAlwaysLocate.Checked = True
                    If (.BITMAPGPRS And 32) > 0 Then chkOption5.Checked = True
                    If (.BITMAPGPRS And 64) > 0 Then chkGeofence.Checked = True
                    If (.BITMAPGPRS And 128) > 0 Then chkTrackOnAlarm.Checked = True
                    If (.BITMAPGPRS And 256) > 0 Then chkTrackPark.Checked = True
                    If (.BITMAPGPRS And 1024) > 0 Then chkTrackSos.Checked = True


                    txtTrackPosition.Text = .TRACKTIME.ToString()
                    'campi telefoni (son gli 4 numeri utente sms  modificabili via sms)
                    txtTelSms1.Text = .TELUS1
                    txtTelSms2.Text = .TELUS2
                    txtTelSms3.Text = .TELUS3
                    txtTelSms4.Text = .TELUS4
                    'campo numero vertici poligono
                    txtCorners.Text = .CORNERPOLY.ToString()
                    'campo asse X delle coordinate
                    txtPolyX1.Text = .POLYX(0).ToString()
                    ' POLYX and POLYY are read at indexes 0 to 11, twelve vertices, whatever
                    ' CORNERPOLY holds. A shorter array throws and ends the fill.
                    txtPolyX2.Text = .POLYX(1).ToString()
                    txtPolyX3.Text = .POLYX(2).ToString()
                    txtPolyX4.Text = .POLYX(3).ToString()
                    txtPolyX5.Text = .POLYX(4).ToString()
                    txtPolyX6.Text = .POLYX(5).ToString()
                    txtPolyX7.Text = .POLYX(6).ToString()
                    txtPolyX8.Text = .POLYX(7).ToString()
                    txtPolyX9.Text = .POLYX(8).ToString()
                    txtPolyX10.Text = .POLYX(9).ToString()
                    txtPolyX11.Text = .POLYX(10).ToString()
                    txtPolyX12.Text = .POLYX(11).ToString()
                    'campo asse y delle coordinate
                    txtPolyY1.Text = .POLYY(0).ToString()
                    txtPolyY2.Text = .POLYY(1).ToString()
                    txtPolyY3.Text = .POLYY(2).ToString()
                    txtPolyY4.Text = .POLYY(3).ToString()
                    txtPolyY5.Text = .POLYY(4).ToString()
                    txtPolyY6.Text = .POLYY(5).ToString()
                    txtPolyY7.Text = .POLYY(6).ToString()
                    txtPolyY8.Text = .POLYY(7).ToString()
                    txtPolyY9.Text = .POLYY(8).ToString()
                    txtPolyY10.Text = .POLYY(9).ToString()
                    txtPolyY11.Text = .POLYY(10).ToString()
                    txtPolyY12.Text = .POLYY(11).ToString()
                    'metri minimi di movimento per genrare traccia
                    txtReactMove.Text = .REACTMOVE.ToString()
                    'tempo per il timer OUT (allerta via web o sms)
                    txtUscita.Text = .TIMEOUTPUT.ToString()
                    'tempo per il timer IN (ripristino allerta)
                    txtIngresso.Text = .TIMEINPUT.ToString()
                    'numero max di retry per invio traccia
                    txtRetryAlarm.Text = .RETRYALARMONTRACK.ToString()
                    'password protezione sms !LOCK
                    txtPswSMS.Text = .PSWSMS.ToString()
                    ' Checked receives an Integer here, and implicit conversion turns any nonzero
                    ' masked value into True. For example, TXINFOSMS(0) = 2049 checks both chkSOS1
                    ' and chkMOVEON1. SOS reads four entries; the other options read only the
                    ' first two.
                    chkSOS1.Checked = (.TXINFOSMS(0) And 1)
                    chkSOS2.Checked = (.TXINFOSMS(1) And 1)
                    chkSOS3.Checked = (.TXINFOSMS(2) And 1)
                    chkSOS4.Checked = (.TXINFOSMS(3) And 1)
                    chkMOVEON1.Checked = (.TXINFOSMS(0) And 2048)
                    chkMOVEON2.Checked = (.TXINFOSMS(1) And 2048)
                    chkMOVE1.Checked = (.TXINFOSMS(0) And 128)
                    chkMOVE2.Checked = (.TXINFOSMS(1) And 128)
                    chkMOVEOFF1.Checked = (.TXINFOSMS(0) And 4096)
                    chkMOVEOFF2.Checked = (.TXINFOSMS(1) And 4096)
                    chkPOSIZ1.Checked = (.TXINFOSMS(0) And 64)
                    chkPOSIZ2.Checked = (.TXINFOSMS(1) And 64)
                    chkOUT1.Checked = (.TXINFOSMS(0) And 16)
                    chkOUT2.Checked = (.TXINFOSMS(1) And 16)
                    'campo rectangle x1
                    txtX1Rect.Text = .RECT_X1.ToString()
                    'campo rectangle x2
                    txtX2Rect.Text = .RECT_X2.ToString()
                    'campo rectangle y1
                    txtY1Rect.Text = .RECT_Y1.ToString()
                    'campo rectangle y2
                    txtY2Rect.Text = .RECT_Y2.ToString()
                    'campo circle x
                    txtXCircle.Text = .CIRC_X.ToString
                    'campo circle y
                    txtYCircle.Text = .CIRC_Y.ToString()
                    'campo rraggio
                    txtRadius.Text = .CIRC_R.ToString()

                    'Campi stringhe GPRS
                    txtSOS.Text = .STRSOS.ToString()
                    txtCHECK.Text = .STRCHECK.ToString()
                    txtLOGIN.Text = .STRLOGIN.ToString()
                    txtLOGOUT.Text = .STRLOGOUT.ToString()
                    txtTRACKON.Text = .STRTRACKON.ToString()
                    txtTRACKOFF.Text = .STRTRACKOFF.ToString()
                    txtPOSITION.Text = .STRSENDPOS.ToString()
                    txtMANGROUND.Text = .STRMANGROUND.ToString()
                    txtSTARTTIMER.Text = .STRPREALL.ToString()
                    txtSTOPTIMER.Text = .STRENDPREALL.ToString()
                    txtPULS2.Text = .STRMOVEMENT.ToString()
                    txtPULS3.Text = .STRINGPARKON.ToString()

                    txtENABLE.Text = .STRGROUNDON.ToString()
                    txtDISABLE.Text = .STRGROUNDOFF.ToString()

                    'Campo Allerta
                    txtAllerta.Text = .ALLERTA.ToString()

                    'Intensita
                    txtIntensita.Text = .INTENSITA.ToString()

                    'Volume
                    txtVolume.Text = .VOLUME.ToString()

                    'Freq Beep --------------------------
                    txtFreqNota.Text = .FREQBEEP.ToString()

                    'campo intervallo tra due lampeggi in millisec   -------------
                    txtIntervallo.Text = (.INTERVALLOFLICK * .TICK100 \ 1000).ToString()

                    'Campo Imei Iridium
                    txtIMEIMD5.Text = .IMEIMD5.ToString()

                    'Campo Imei GPRS
                    txtImei.Text = .IMEI.ToString()

                    ' The test below sets rbAlwaysON or rbEvery120; rbEvery60 is only ever
                    ' cleared.
                    rbAlwaysON.Checked = False
                    rbEvery60.Checked = False
                    rbEvery120.Checked = False

                    txtGps5.Text = .TIMEON
                    txtGps6.Text = .TIMESLEEP

                    ' If BITMAPGPRS bit 16 checked rbAlwaysLocate, none of these three buttons is
                    ' checked. Otherwise a TIMESLEEP of 0 checks rbAlwaysON, and any other value
                    ' checks rbEvery120.
                    If Not (rbAlwaysLocate.Checked) Then
                        If (.TIMESLEEP = 0) Then
                            rbAlwaysON.Checked = True
                        Else
                            rbEvery120.Checked = True
                        End If
                    End If


                    ' These GPS values go straight into Text through implicit conversion, with no
                    ' scaling.
                    txtGps1.Text = .NINVALID

                    txtGps2.Text = .STRINGINVALID

                    txtGps3.Text = .TIMNOFIX


                    txtGps4.Text = .PERIODICREQUEST


                    txtGps7.Text = .MAXTIMEFERMO

                    ' Integer division by 60 drops the remainder, so 150 shows as 2. The wait,
                    ' timer and interval fields above that divide by 60 or 1000 round down in the
                    ' same way; the products are formed before the division.
                    txtMaxTrackTime.Text = (.MAXTRACKTIME \ 60).ToString()


                    txtGps9.Text = .ONOFFTOGGLE
                    'campo ascolto
                    If (.VERSIONEFIRMWARE >= 5) Then
                        ' This test reads the object's VERSIONEFIRMWARE, not txtFwVersion as the
                        ' earlier gate did. FLAGASCOLTO bits 1, 2, 16 and 128 map to four
                        ' checkboxes through nonzero-to-True conversion, so with hardware of 2 or
                        ' lower the ambient boxes can end up checked while disabled.
                        chkAmbient1.Checked = .FLAGASCOLTO And 1
                        chkAmbient2.Checked = .FLAGASCOLTO And 2
                        chkAmbient5.Checked = .FLAGASCOLTO And 16
                        chkEnableSmsServer.Checked = .FLAGASCOLTO And 128
                        txtAscolto.Text = (.TIMEASCOLTO \ 60).ToString()
                        ' Firmware 5 or later enables the PIN, next-command, check and validity
                        ' fields with their labels. The Else branch disables the same set and
                        ' blanks txtAscolto.
                        txtPIN.Enabled = True
                        lblPIN.Enabled = True
                        lblchk2.Enabled = True
                        lblchk3.Enabled = True
                        lblchk4.Enabled = True
                        txtNextCommand.Enabled = True
                        txtCheckCHECK.Enabled = True
                        txtVALIDITY.Enabled = True
                        chkBeepSwitch.Enabled = True
                        chkFlickFlick.Enabled = True
                    Else
                        chkAmbient1.Checked = False
                        chkAmbient2.Checked = False
                        chkAmbient5.Checked = False
                        chkEnableSmsServer.Checked = False
                        chkBeepSwitch.Enabled = False
                        chkFlickFlick.Enabled = False
                        txtAscolto.Text = ""
                        txtPIN.Enabled = False
                        lblPIN.Enabled = False
                        lblchk2.Enabled = False
                        lblchk3.Enabled = False
                        txtCheckCHECK.Enabled = False
                        txtVALIDITY.Enabled = False
                        lblchk4.Enabled = False
                        txtNextCommand.Enabled = False

                    End If

                    txtSetMIC.Text = .SETMICROPHONE.ToString()
                    ' This line is reached only when every member read succeeded. If an exception
                    ' occurs, the Catch lowers the flag instead.
                    StopRecursive = False
                End With
            End If
        Catch ex As System.Exception
            ' The exception is swallowed. The caller receives no error, and the controls are left
            ' partly updated.
            StopRecursive = False
        End Try
    End Sub

#End Region

End Class
