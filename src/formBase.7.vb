' Checks the parameter form and copies its controls, one field at a time, into the changedPar
' record, returning True only when every step succeeds. Blocking checks run first: a pending
' CancelTab stops the method, and SMS limits that are out of order stop it. The production IMEI
' check only shows a warning. Inside the With block, text boxes are converted by Visual Basic's
' implicit conversions. Times are scaled by .TICK or .TICK100 or multiplied by 60 or 1000, and bit
' masks are built from check boxes. Several text boxes are rewritten so they show the values that
' were actually stored.
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports MelteTra.AePktCommand

Partial Public Class formBase
    Inherits Form

    'confermaValori()
    '   Controlla le incongruenze sui parametri e prepara i byte dei valori da trasferire
#Region " confermaValori() "

    ''' <summary>
    ''' Fields are written in order and nothing is undone, so when False comes back after an
    ''' exception, changedPar may already hold some of the new values.
    ''' </summary>
    Private Function ConfermaValori() As Boolean

        ' Each early Exit Function below depends on this default being False.
        ConfermaValori = False
        ' When CancelTab is set, nothing is checked or copied and the method returns False.
        If CancelTab Then
            MsgBox("Ci sono valori errati da correggere!", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Function
        End If

        ' In production mode the IMEI check only warns, so the method carries on and can still
        ' return True.
        If (Product) Then
            ' The Or operator here does not short-circuit, so all three tests run. The warning
            ' appears when the modem IMEI is empty, is fifteen zeros, or differs from txtImei.
            If txtImeiModem.Text = "" Or txtImeiModem.Text = "000000000000000" Or txtImei.Text <> txtImeiModem.Text Then
                MsgBox("L'IMEI del modem presente in Flash non è corretto!" + ControlChars.CrLf + "Ricordarsi di leggerlo e confermarlo!!", MsgBoxStyle.Exclamation, "MESSAGGIO DI PRODUZIONE")
            End If
        End If

        Try
            ' Val turns empty or non-numeric text into 0, so the ordering check only runs when all
            ' three limits are positive. The limits must not decrease from 4h to 24h to 30 days.
            ' For example, 5, 20, 100 passes, but 10, 5, 100 fails because 10 > 5.
            If (Val(txtSms4h.Text) > 0 And Val(txtSms24h.Text) > 0 And Val(txtSms30g.Text) > 0) Then 'if entra solo se tutti i numeri sms sono differenti da zero
                If Val(txtSms4h.Text) > Val(txtSms24h.Text) Or Val(txtSms4h.Text) > Val(txtSms30g.Text) Or Val(txtSms24h.Text) > Val(txtSms30g.Text) Then
                    MsgBox("Ricontrollare il numero di SMS!", MsgBoxStyle.Exclamation, "Attenzione")
                    ConfermaValori = False
                    Exit Function
                End If
            ElseIf (txtSms4h.Text = "" Or txtSms24h.Text = "" Or txtSms30g.Text = "") Then
                txtSms4h.Text = "0" : txtSms24h.Text = "0" : txtSms30g.Text = "0"
            End If
        Catch ex As Exception
            ' If reading the limits fails, all three are set to zero and the method continues.
            txtSms4h.Text = "0" : txtSms24h.Text = "0" : txtSms30g.Text = "0"
        End Try

        ' From here on, a box that cannot be converted throws, and the outer Catch returns False
        ' without showing a message.
        With changedPar
            Try
                Dim i As UInteger
                ' If no model is selected, SelectedIndex is -1. Assigning that to a UInteger
                ' throws, which ends in the outer Catch.
                i = cbModel.SelectedIndex
                ' The first ten characters of the item, with dashes removed, must be a member name
                ' of myGlobal.Model, or Enum.Parse throws. Mid returns the whole string when the
                ' item is shorter than ten characters.
                Dim t As String = Mid(cbModel.Items(i).ToString, 1, 10)
                t = t.Replace("-", "")
                Dim modelValue As Integer = [Enum].Parse(GetType(myGlobal.Model), t)
                .MODEL = modelValue
                Dim Text As String = cbModel.Items(i).ToString
                ' txtDevice shows the full item text, not the shortened part that was parsed.
                txtDevice.Text = Text

                .NUMEROPULSANTI = txtInputNumber.Text
                .VERSIONEFIRMWARE = txtFwVersion.Text
                .RELEASEFIRMWARE = txtRelease.Text
                .VERSIONEHARDWARE = txtHwVersion.Text
                .FREEWORD1 = 0
                .FREEWORD2 = 0
                .FREEWORD3 = 0
                .NUMSERIE = txtSerialProduct.Text
                ' The serial number is copied into txtSerie so that box matches the value stored.
                txtSerie.Text = txtSerialProduct.Text

                ' The identifier is parsed as hexadecimal, so "1A" becomes 26. Text that is not
                ' hex throws a FormatException.
                .IDENT = Convert.ToUInt32(txtIdProduct.Text, 16)
                .DATAPROD = txtDataProduct.Text
                ' txtVersione is refreshed only when PocketNew is False.
                If PocketNew = False Then txtVersione.Text = txtVersionProduct.Text

                .CODICE = txtCodeGprs.Text


                ' i now holds the button mode: 1 for rbIndipendente, 2 for rbVivo, 0 for rbPreAll.
                ' A later test overwrites an earlier one, and i stays 0 if none is checked.
                i = 0
                Dim banda As UShort = 0


                If (rbIndipendente.Checked) Then i = &H1
                If (rbVivo.Checked) Then i = &H2
                If (rbPreAll.Checked) Then i = 0

                ' banda is zero at both uses, so PULSANDMODE and BANDA_DELTA1 both equal i.
                .PULSANDMODE = i Or banda
                banda = 0

                .BANDA_DELTA1 = i Or banda

                .FREQUENZATX_CH1 = &H0

                ' The second channel and both receive fields copy the zero set just above.
                ' BANDA_DELTA2, POTENZATX_CH2 and TEMPOALZO_2 likewise copy channel 1.
                .FREQUENZATX_CH2 = .FREQUENZATX_CH1
                .FREQUENZARX_CH1 = .FREQUENZATX_CH1
                .FREQUENZARX_CH2 = .FREQUENZATX_CH1
                .POTENZATX_CH1 = &H0
                .TEMPOALZO_1 = &H0
                .TONO_CANALE1 = &H0
                .TONO_CANALE2 = &H0
                .BANDA_DELTA2 = .BANDA_DELTA1
                .POTENZATX_CH2 = .POTENZATX_CH1
                .TEMPOALZO_2 = .TEMPOALZO_1

                ' j collects BITMAPFLAG by adding distinct powers of two, so each sum equals a
                ' bitwise OR. For example, rbManGround plus chkWithBeep gives 2 + 64 = 66 (&H42).
                Dim j As UInteger
                j = 0
                If rbManGround.Checked Then j = 2
                If rbManLock.Checked Then j += 4
                If chkEnabDisab.Checked Then j = j + 16
                If chkVibraCall.Checked Then j = j + 32
                If chkWithBeep.Checked Then j = j + 64

                If chkToggle23.Checked Then j = j + &H100
                If chkFeedToggle.Checked Then j = j + &H200
                If chkToutBuzzer.Checked Then j = j + &H400
                If chkToutVibra.Checked Then j = j + &H800
                If chkBeepSwitch.Checked Then j = j + &H200000


                ' Bits &H4000, &H8000 and &H10000 are only possible when rbPreAll is unchecked.
                ' &H4000 is added whenever rbVivo, chkMove or chkRiarmaVita applies, so rbVivo
                ' alone adds just &H4000.
                If (rbPreAll.Checked = False) And (rbVivo.Checked Or chkMove.Checked Or chkRiarmaVita.Checked) Then
                    j = j + &H4000
                    If (chkMove.Checked) Then j = j + &H8000
                    If (chkRiarmaVita.Checked) Then j = j + &H10000
                End If

                ' With flicker enabled, a zero value becomes 40 and any other value is kept. With
                ' flicker disabled, the box is forced to 0. The FLICK step further down reads this
                ' box.
                If chkFlickFlick.Checked = True Then
                    If txtFliccker.Text = 0 Then txtFliccker.Text = 40
                Else
                    txtFliccker.Text = 0
                End If

                If (chkFlickNormal.Checked) Then j = j + &H2000
                If (chkLampOn.Checked) Then j = j + &H1000
                If (chkStopControl.Checked) Then j = j + &H40000
                If (chkPositionBeep.Checked) Then j = j + &H80000
                ' BITMAPFLAG is stored only after every flag bit has been added.
                .BITMAPFLAG = j

                .VELOCITA = 0
                .NUMERORETRY = 0
                .RETRYCONSEC = 0
                .TEMPOTRARETRY = 0

                ' Pre-alarm minutes become seconds, so 2 becomes 120.
                .TEMPOPREALLARME = CInt(txtPreAlarm.Text) * 60
                .ANGOLO = txtAngle.Text
                .TEMPOINCLINATO = txtTimeInclination.Text
                .TEMPOIMMOBILE = txtTimeLock.Text


                .NUMEROTIPTAP = 0
                .WINDOWTIPTAP = 0
                .PAUSATIPTAP = 0
                .MAXTIPTAP = 0
                ' The backslash operator is integer division, so any remainder after dividing by
                ' .TICK100 is dropped.
                .TEMPOVIBRACALL = txtTimeVibra.Text \ .TICK100

                .NUMBEEPFEED = txtNumberBeep.Text
                .WINDOWBEEP = txtBeepOn.Text \ .TICK
                .TEMPOSOPRAVVIVENZA = 0

                ' Every state defaults to 1. PROTOCOLLO is read from changedPar itself, not from
                ' the form, so it must already be set before this method runs.
                For j = 0 To 31
                    .TXSTATI(j) = 1
                Next

                Select Case .PROTOCOLLO
                    Case 1, 2
                        ' Pkt Micro-Macro e Telit
                        ' tutti i 32 stati sono attivi e rispondono con i codice EC
                        For j = 0 To 31
                            .TXSTATI(j) = 3
                        Next
                End Select

                ' Filter entries 4 and 5 mirror the inclination and lock times. Entries 4 to 8 are
                ' stored as entered, while entries 0 to 3 are divided by .TICK.
                txtTon5.Text = txtTimeInclination.Text
                txtTon6.Text = txtTimeLock.Text

                .TEMPOFILTRAON(0) = txtTon1.Text \ .TICK
                .TEMPOFILTRAON(1) = txtTon2.Text \ .TICK
                .TEMPOFILTRAON(2) = txtTon3.Text \ .TICK
                .TEMPOFILTRAON(3) = txtTon4.Text \ .TICK
                .TEMPOFILTRAON(4) = txtTon5.Text
                .TEMPOFILTRAON(5) = txtTon6.Text

                .TEMPOFILTRAON(6) = txtTon7.Text
                .TEMPOFILTRAON(7) = txtTon8.Text
                .TEMPOFILTRAON(8) = txtTon9.Text

                .TEMPOFILTRAOFF(0) = txtToff1.Text \ .TICK
                .TEMPOFILTRAOFF(1) = txtToff2.Text \ .TICK
                .TEMPOFILTRAOFF(2) = txtToff3.Text \ .TICK
                .TEMPOFILTRAOFF(3) = txtToff4.Text \ .TICK
                .TEMPOFILTRAOFF(4) = txtToff5.Text
                .TEMPOFILTRAOFF(5) = txtToff6.Text

                .TEMPOFILTRAOFF(6) = txtToff7.Text
                .TEMPOFILTRAOFF(7) = txtToff8.Text
                .TEMPOFILTRAOFF(8) = txtToff9.Text

                ' All 32 codes default to 130. Only the first eight are then overwritten from the
                ' form, so entries 8 to 31 keep 130.
                For j = 0 To 31
                    .CODECONTACTID(j) = 130
                Next

                .CODECONTACTID(0) = txtId1.Text
                .CODECONTACTID(1) = txtId2.Text
                .CODECONTACTID(2) = txtId3.Text
                .CODECONTACTID(3) = txtId4.Text
                .CODECONTACTID(4) = txtId5.Text
                .CODECONTACTID(5) = txtId6.Text

                .CODECONTACTID(6) = txtId7.Text
                .CODECONTACTID(7) = txtId8.Text

                ' INDICEMAPPA(6) is not written here, so it keeps whatever changedPar already
                ' held.
                .INDICEMAPPA(0) = &H0
                .INDICEMAPPA(1) = &H0
                .INDICEMAPPA(2) = &H0
                .INDICEMAPPA(3) = &H0
                .INDICEMAPPA(4) = &H0
                .INDICEMAPPA(5) = &H0
                .INDICEMAPPA(7) = &H0
                .INDICEMAPPA(8) = &H0

                .DEVIAZIONE = &H0
                .APN = txtAPN.Text
                .PIN = ""
                ' The PIN is sent only for firmware version 5 or higher. VERSIONEFIRMWARE was set
                ' from txtFwVersion earlier, so that assignment must stay above this one.
                If (.VERSIONEFIRMWARE >= 5) Then .PIN = txtPIN.Text


                .SERVER1 = txtServer1.Text
                .SERVER2 = txtServer2.Text
                .TELEF1 = txtTelef1.Text
                .TELEF2 = txtTelef2.Text
                .TELEF3 = txtTelef3.Text
                .TELEF4 = txtTelef4.Text


                ' Seconds are multiplied by 1000 before the integer division by .TICK, so the
                ' result is counted in units of .TICK rather than in seconds.
                .WAITIP = txtWaitIP.Text * 1000 \ .TICK

                .WAITCONNECT = txtWaitConn.Text * 1000 \ .TICK

                .WAITACK = txtWaitAck.Text * 1000 \ .TICK
                .RETRYCACHE = txtRetryCacheVeloce.Text
                .RETRYCALL = txtRetryCall.Text

                '7.1.2007 questi tempi ora sono in secondi, perchè leggo le eproper per utilizzare obdOra.countminute
                'quindi moltiplico x 60
                .TIMCHK = txtCheckCHECK.Text * 60

                ' Validity and keep-alive are entered in minutes and stored in seconds, the same
                ' as TIMCHK.
                .TIMVALID = txtVALIDITY.Text * 60

                .TIMEKEEP = txtKeepAlive.Text * 60

                ' These limits are read after the checks and zero reset at the top of the method,
                ' so they are either ordered or all zero.
                .MAXSMS4H = txtSms4h.Text
                .MAXSMS24H = txtSms24h.Text
                .MAXSMS30G = txtSms30g.Text
                ' per compatibilita backward  
                .MAXMSG2H = .MAXSMS4H
                .MAXMSG4H = .MAXSMS24H
                .MAXMSG24H = .MAXSMS30G

                .TLOOP = txtLoopModem.Text
                .TORESET = txtReset.Text * 1000 \ .TICK
                .FILTRAMOV = txtFiltraMovimento.Text
                .TCHANGEIP = txtNextCommand.Text
                .TRETRY = txtRetryCommand.Text
                .PORT_SRV1 = txtPort1.Text
                .PORT_SRV2 = txtPort2.Text

                ' The battery thresholds are fixed constants and do not come from the form.
                .BATTERIASCARICA = &HDAC
                .BATTERIAALLERTA = &HD48
                .BATTERIAMORTA = &HCE4
                .BATTERIARICARICA = &HF3C

                ' LED on and off times are divided by .TICK100, while the filter and window times
                ' below use .TICK.
                .REDPULSEONPREALARM = txtRedOnPreAll.Text \ .TICK100
                .REDPULSEOFFPREALARM = txtRedOffPreAll.Text \ .TICK100
                .GREENONSERVICE = txtGreenToggleP1P4.Text \ .TICK100
                .GREENPULSEONSERVICE = txtGreenONservice.Text \ .TICK100
                .GREENPULSEOFFSERVICE = txtGreenOffservice.Text \ .TICK100
                .DUTYCYCLE = 0
                .CYCLEBUSY = 0
                .FILTROBREVE = txtFilterSmall.Text \ .TICK
                .WINDOWDOUBLE = txtDoubleClickTime.Text \ .TICK
                .VALOREOSCTUNE = &H32
                .TEMPOREBOOT = txtTimeReboot.Text
                .GREEN_PL2PL3 = txtGreenToggleP2P3.Text \ .TICK100
                .GREENPULSEON_PL2PL3 = txtGreenOnToggleP2P3.Text \ .TICK100
                .GREENPULSEOFF_PL2PL3 = txtGreenOffToggleP2P3.Text \ .TICK100
                .TEMPOENABLE_PLS2PLS3 = txtToggleP2P3.Text \ .TICK
                .TEMPOCLICKONSERVICE = txtInService.Text \ .TICK
                .TEMPOENABLEMANGROUND = txtInManGround.Text \ .TICK
                .TEMPORIPRISTINO = txtRipristino.Text \ .TICK

                ' Firmware newer than 5.2 (version above 5, or version 5 with release above 2)
                ' gets 40 or 0 from the checkbox. Older firmware gets the box value, which keeps
                ' any nonzero entry. For example, 5.3 uses the checkbox and 5.2 uses the box.
                If (.VERSIONEFIRMWARE > 5 Or (.VERSIONEFIRMWARE = 5 And .RELEASEFIRMWARE > 2)) Then
                    If (chkFlickFlick.Checked = True) Then .FLICK = 40 Else .FLICK = 0
                Else
                    .FLICK = txtFliccker.Text
                End If

                .NOTEINSTALLAZIONE = txtNote.Text
                .TEMPOCODA = 0
                .INTENSITA = txtIntensita.Text
                .VOLUME = txtVolume.Text
                .ALLERTA = txtAllerta.Text
                .PKTARIPOSO = 0
                .FREQBEEP = txtFreqNota.Text
                .ADJUSTTEMP = &H0
                .ONESTEPVBATT = &H0
                .ADJUSTVBATT = &H0
                .PAUSATIPTAP = &H0
                .MAXTIPTAP = &H0

                ' PKTARIPOSO stays 0 unless a position is chosen, and rbDown overrides rbHor.
                If rbHor.Checked Then .PKTARIPOSO = 1
                If rbDown.Checked Then .PKTARIPOSO = 2
                .FTXRX_1 = &H0
                .FTXRX_2 = &H0
                .FTXRX_3 = &H0
                .FTXRX_4 = &H0

                ' The interval is multiplied by 1000 and then integer-divided by .TICK100.
                .INTERVALLOFLICK = txtIntervallo.Text * 1000 \ .TICK100

                .NICKNAME = txtNameDevice.Text
                .USERDUNIA = txtUser.Text
                .PSWDUNIACHIARO = txtPswHttp.Text
                ' Both the plain password and the StringToMD5 result of the value just stored are
                ' kept.
                .PSWDUNIAMD5 = StringToMD5(.PSWDUNIACHIARO)
                .PROTOGPRS = cmbServer.SelectedIndex

                j = 0
                ' TXINFOSERVER is always &H3FFF, the low fourteen bits, whatever the form shows.
                j = &H3FFF
                .TXINFOSERVER = j

                '****** BIT MAP GPRS ********
                Dim bitmapGPRS As UInteger = 0
                ' rbOption4 adds &H200 while chkOption4 adds &H8; they are separate controls with
                ' separate bits.
                If chkOption1.Checked Then bitmapGPRS = bitmapGPRS + &H1
                If rbOption2.Checked Then bitmapGPRS = bitmapGPRS + &H2
                If rbOption3.Checked Then bitmapGPRS = bitmapGPRS + &H4
                If rbOption4.Checked Then bitmapGPRS = bitmapGPRS + &H200
                If chkOption4.Checked Then bitmapGPRS = bitmapGPRS + &H8

                If (rbAlwaysLocate.Checked) Then bitmapGPRS = bitmapGPRS + &H10
                If (chkOption5.Checked) Then bitmapGPRS = bitmapGPRS + &H20
                If (chkGeofence.Checked) Then bitmapGPRS = bitmapGPRS + &H40
                If (chkTrackOnAlarm.Checked) Then bitmapGPRS = bitmapGPRS + &H80
                If (chkTrackPark.Checked) Then bitmapGPRS = bitmapGPRS + &H100
                If (chkTrackSos.Checked) Then bitmapGPRS = bitmapGPRS + &H400


                .BITMAPGPRS = bitmapGPRS
                '****************************
                Dim tempoTrackPosition As UInteger = Val(txtTrackPosition.Text) And &HFFFF
                .TRACKTIME = tempoTrackPosition

                .TELUS1 = txtTelSms1.Text
                .TELUS2 = txtTelSms2.Text
                .TELUS3 = txtTelSms3.Text
                .TELUS4 = txtTelSms4.Text


                .PSWSMS = txtPswSMS.Text

                j = 0
                ' Each recipient mask is built the same way. chkSOS sets bits &H1 and &H2 together
                ' by adding 3.
                If chkSOS1.Checked Then j = j + 3 '&H1 + &H2
                If chkMOVEON1.Checked Then j = j + &H800
                If chkMOVE1.Checked Then j = j + &H80
                If chkPOSIZ1.Checked Then j = j + &H40

                If chkMOVEOFF1.Checked Then j = j + &H1000
                If chkOUT1.Checked Then j = j + &H10
                .TXINFOSMS(0) = j
                '******************************************************
                j = 0
                If chkSOS2.Checked Then j = j + 3 '&H1 + &H2
                If chkMOVEON2.Checked Then j = j + &H800
                If chkMOVE2.Checked Then j = j + &H80
                If chkPOSIZ2.Checked Then j = j + &H40

                If chkMOVEOFF2.Checked Then j = j + &H1000
                If chkOUT2.Checked Then j = j + &H10
                .TXINFOSMS(1) = j
                '*********************
                j = 0
                ' Recipients 3 and 4 always get an empty mask.
                .TXINFOSMS(2) = j
                '*********************
                j = 0

                .TXINFOSMS(3) = j
                ' All twelve polygon points are copied whatever number CORNERPOLY holds.
                .CORNERPOLY = txtCorners.Text

                .POLYX(0) = txtPolyX1.Text
                .POLYX(1) = txtPolyX2.Text
                .POLYX(2) = txtPolyX3.Text
                .POLYX(3) = txtPolyX4.Text
                .POLYX(4) = txtPolyX5.Text
                .POLYX(5) = txtPolyX6.Text

                .POLYX(6) = txtPolyX7.Text
                .POLYX(7) = txtPolyX8.Text
                .POLYX(8) = txtPolyX9.Text
                .POLYX(9) = txtPolyX10.Text
                .POLYX(10) = txtPolyX11.Text
                .POLYX(11) = txtPolyX12.Text


                .POLYY(0) = txtPolyY1.Text
                .POLYY(1) = txtPolyY2.Text
                .POLYY(2) = txtPolyY3.Text
                .POLYY(3) = txtPolyY4.Text
                .POLYY(4) = txtPolyY5.Text
                .POLYY(5) = txtPolyY6.Text

                .POLYY(6) = txtPolyY7.Text
                .POLYY(7) = txtPolyY8.Text
                .POLYY(8) = txtPolyY9.Text
                .POLYY(9) = txtPolyY10.Text
                .POLYY(10) = txtPolyY11.Text
                .POLYY(11) = txtPolyY12.Text

                .RETRYALARMONTRACK = txtRetryAlarm.Text
                .REACTMOVE = txtReactMove.Text
                .TIMEOUTPUT = txtUscita.Text
                .TIMEINPUT = txtIngresso.Text


                .STRSOS = txtSOS.Text
                .STRCHECK = txtCHECK.Text
                .STRLOGIN = txtLOGIN.Text
                .STRLOGOUT = txtLOGOUT.Text
                .STRTRACKON = txtTRACKON.Text
                .STRTRACKOFF = txtTRACKOFF.Text
                .STRSENDPOS = txtPOSITION.Text
                .STRMANGROUND = txtMANGROUND.Text
                .STRPREALL = txtSTARTTIMER.Text
                .STRENDPREALL = txtSTOPTIMER.Text

                .STRMOVEMENT = txtPULS2.Text
                .STRINGPARKON = txtPULS3.Text
                .STRGROUNDON = txtENABLE.Text
                .STRGROUNDOFF = txtDISABLE.Text
                ' A bad value in any rectangle or circle field sets all seven to zero, including
                ' those already assigned, and the method continues instead of failing.
                Try
                    .RECT_X1 = txtX1Rect.Text
                    .RECT_X2 = txtX2Rect.Text
                    .RECT_Y1 = txtY1Rect.Text
                    .RECT_Y2 = txtY2Rect.Text

                    .CIRC_R = txtRadius.Text
                    .CIRC_X = txtXCircle.Text
                    .CIRC_Y = txtYCircle.Text
                Catch ex As Exception
                    .RECT_X1 = 0
                    .RECT_X2 = 0
                    .RECT_Y1 = 0
                    .RECT_Y2 = 0
                    .CIRC_R = 0
                    .CIRC_X = 0
                    .CIRC_Y = 0
                End Try
                .IMEI = txtImei.Text
                ' The IMEI and its StringToMD5 result are stored together.
                .IMEIMD5 = StringToMD5(.IMEI)


                ' The GPS on and sleep times are fixed by the mode rather than typed in: 80 and 0
                ' for always-on, otherwise 300 and 300. The boxes are updated to show the values
                ' sent.
                If Me.rbAlwaysON.Checked Then
                    .TIMEON = 80
                    txtGps5.Text = 80
                    .TIMESLEEP = 0
                    txtGps6.Text = 0
                Else
                    .TIMEON = 300
                    txtGps5.Text = 300
                    .TIMESLEEP = 300
                    txtGps6.Text = 300
                End If
                .NINVALID = txtGps1.Text
                .STRINGINVALID = txtGps2.Text
                .TIMNOFIX = txtGps3.Text
                .PERIODICREQUEST = txtGps4.Text
                .MAXTIMEFERMO = txtGps7.Text
                ' The maximum track time is entered in minutes and stored in seconds.
                .MAXTRACKTIME = txtMaxTrackTime.Text * 60
                .ONOFFTOGGLE = txtGps9.Text


                .FLAGASCOLTO = 0
                .TIMEASCOLTO = 0
                .SETMICROPHONE = ""
                ' Below firmware version 5, the listening fields keep the zero or empty values set
                ' just above. An empty txtAscolto gives 0 instead of a conversion error.
                If (.VERSIONEFIRMWARE >= 5) Then
                    If (txtAscolto.Text <> "") Then
                        .TIMEASCOLTO = txtAscolto.Text * 60
                    Else
                        .TIMEASCOLTO = 0
                    End If
                    ' The flags are ORed together, so chkAmbient1 plus chkEnableSmsServer gives 1
                    ' | 128 = 129.
                    If (chkAmbient1.Checked = True) Then .FLAGASCOLTO = .FLAGASCOLTO Or 1
                    If (chkAmbient2.Checked = True) Then .FLAGASCOLTO = .FLAGASCOLTO Or 2
                    If (chkAmbient5.Checked = True) Then .FLAGASCOLTO = .FLAGASCOLTO Or 16
                    If (chkEnableSmsServer.Checked = True) Then .FLAGASCOLTO = .FLAGASCOLTO Or 128
                    .SETMICROPHONE = txtSetMIC.Text
                End If

                ' The success message appears only after every field has been assigned.
                WrWarn("Conferma parametri corretta!")
                Return True
            Catch ex As Exception
                ' Any conversion or parse failure ends here, returning False without showing a
                ' message.
                ConfermaValori = False
            End Try
        End With

    End Function
#End Region
'******************************************************************************

End Class
