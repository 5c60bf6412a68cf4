' Loads the saved serial settings, opens the local or modem COM port, and parses each chunk of
' data received from the local port. DataFromLocal first scans the decoded text for boot and
' restart markers. It then dispatches on the shared caseStatusIO value, which picks how the reply
' is read, and most finished replies set it back to 0. Multi-part transfers chain through events:
' evReadFlash2, evWriteFlash2 and evReadEvents ask for the next part, and tmpBuf holds the first
' half between replies. Results reach the UI through the Invoke helpers, and each chunk is passed
' on through WriteRequest while the monitor form is not disposed.
Imports System.IO.Ports
Imports MelteTra.myGlobal

Partial Public Class formBase
    Inherits Form

    ''' <summary>
    ''' The monitor form whose disposed state decides whether received data is still forwarded
    ''' through WriteRequest at the end of DataFromLocal.
    ''' </summary>
    Private WithEvents evMonitor As formSerialMonitor

    ''' <summary>
    ''' Copies the local and modem port settings from My.Settings into the shared save* globals.
    ''' Each group is copied only when its port name is not Nothing, so a missing name leaves that
    ''' group's globals unchanged. Any exception makes the function return False instead of
    ''' propagating.
    ''' </summary>
    Private Function GetPreferences() As Boolean
        Dim result As Boolean
        Try

            If My.Settings.LocalComPort IsNot Nothing Then
                saveLocalPortName = My.Settings.LocalComPort
                saveLocalBitRate = My.Settings.LocalBitRate
                saveLocaldHandshake = My.Settings.LocalHandShake
                savedStartupLocal = My.Settings.LocalOpenComOnStartUp
            End If

            If My.Settings.ModemComPort IsNot Nothing Then
                saveModemPortName = My.Settings.ModemComPort
                saveModemBitRate = My.Settings.ModemBitRate
                saveModemdHandshake = My.Settings.ModemHandshake
                savedStartupGsm = My.Settings.ModemOpenComOnStartup
            End If

            result = True
        Catch ex As Exception
            result = False
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Looks for the saved port among the ports Serial finds and reports it in lbl_Warning. Only
    ''' when stup is True does it open the port with the saved name, bit rate and handshake.
    ''' </summary>
    Private Sub InitComPort(ByRef Serial As clsComPort, ByRef stup As Boolean, ByVal typeCom As typeSerial)
        Serial.FindComPorts()
        Dim NotFound As Boolean = False
        If Serial.comExist Then
            For Each s As Object In Serial.myComList
                ' Ports are matched by exact string equality with SavedPortName, so a difference
                ' in case or spacing counts as not found.
                If s.ToString() = Serial.SavedPortName Then

                    If typeCom = typeSerial.locale Then
                        lbl_Warning.Text += "Ultima porta utilizzata: " + s.ToString() + " "
                    Else
                        lbl_Warning.Text += "Default Modem: " + s.ToString() + " "
                    End If

                    If stup Then
                        'apro la porta locale
                        ' mi assicuro che questa porta sia quella definita nella tabella prefs e nelle voci di menu
                        Serial.SelectedPort.PortName = Serial.SavedPortName
                        ' PortChanged is raised before OpenComPort so the port object treats the
                        ' name assigned above as new.
                        Serial.PortChanged = True
                        Serial.SelectedPort.BaudRate = Serial.SavedBitRate
                        Serial.SelectedPort.Handshake = Serial.SavedHandshake

                        Serial.OpenComPort()
                        stup = True
                        ' Only the local port switches the on-image and sets localComOpen. Opening
                        ' the modem port leaves both as they were.
                        If typeCom = typeSerial.locale Then
                            pictureOn_Local.BringToFront()
                            localComOpen = True
                        End If

                        If myDEBUG Then lbl_Warning.Text += " APERTA "

                    End If

                    NotFound = True
                    Serial.ParameterChanged = False
                    Exit For
                End If
            Next

            If Not NotFound Then Serial.ParameterChanged = True

        Else
            NotFound = True
            ' Unlike the branch above, this replaces any earlier warning text instead of appending
            ' to it.
            lbl_Warning.Text = "Nessuna COM disponibile. "
            localComOpen = False
        End If

    End Sub

#Region "WrInvoke"

    ''' <summary>
    ''' Adds a received line to lswLog, dropping the oldest entry first when the list exceeds the
    ''' limit in txtMaxItem. If called off the UI thread, it re-invokes itself synchronously on the
    ''' form's thread.
    ''' </summary>
    Private Sub WriteItem(ByRef itm As ListViewItem)

        ' The form is asked: lswLog is hidden from the start and, without a handle of its own,
        ' answers InvokeRequired False on the serial thread under Mono.
        If InvokeRequired Then
            Dim del As New WrItem(AddressOf WriteItem)
            Invoke(del, New Object() {itm})
        Else

            Dim nrItem As Integer = CInt(txtPartial.Text)

            ' The test is strictly greater, so the list settles at the limit plus one. With
            ' txtMaxItem at 100, a 101-item list loses item 0 and then gains the new item, staying
            ' at 101. Val yields 0 for non-numeric text, which keeps the list at one entry.
            If lswLog.Items.Count > Val(txtMaxItem.Text) Then
                'elimino sempre un record iniziale.
                lswLog.Items(0).Remove()
            End If

            lswLog.Items.Add(itm)

            ' The Integer count is converted implicitly to text for the counter label.
            bnCntItem.Text = lswLog.Items.Count

            ' When chkLock is checked, the view is not scrolled, so the user can read older lines
            ' while new ones arrive.
            If Not chkLock.Checked Then
                lswLog.Scrollable = True
                lswLog.EnsureVisible(lswLog.Items.Count - 1)
                lswLog.Update()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as WriteItem for the events list, without a size limit. It asks lswMyEv itself
    ''' whether marshalling is needed and shows its count in the same bnCntItem label.
    ''' </summary>
    Private Sub WrLswEvent(ByRef itm As ListViewItem)

        If lswMyEv.InvokeRequired Then
            Dim del As New WrItem(AddressOf WrLswEvent)
            lswMyEv.Invoke(del, New Object() {itm})
        Else

            lswMyEv.Items.Add(itm)

            bnCntItem.Text = lswMyEv.Items.Count

            If Not chkLock.Checked Then
                lswMyEv.Scrollable = True
                lswMyEv.EnsureVisible(lswMyEv.Items.Count - 1)
                lswMyEv.Update()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Replaces, rather than appends to, the warning label text, marshalling to the UI thread when
    ''' needed. Most status messages in DataFromLocal go through here.
    ''' </summary>
    Private Sub WrWarn(ByVal msg As String)

        If lbl_Warning.InvokeRequired Then
            Dim del As New WrLoc(AddressOf WrWarn)
            lbl_Warning.Invoke(del, New Object() {msg})
        Else
            lbl_Warning.Text = msg
        End If

    End Sub

    Private Sub WrLbl(ByVal msg As String)

        If lblBlock.InvokeRequired Then
            Dim del As New WrLb(AddressOf WrLbl)
            lblBlock.Invoke(del, New Object() {msg})
        Else
            lblBlock.Text = msg
        End If

    End Sub


    Private Function ReadSN() As String

        Return txtSerie.Text

    End Function

    Private Function ReadImei() As String

        Return txtImei.Text

    End Function

    ''' <summary>
    ''' Enables or disables a panel and recolours it in one UI-thread call, passing all three
    ''' arguments again through the EnDisPnl delegate.
    ''' </summary>
    Private Sub EnabDisabPanel(ByVal myPnl As Panel, ByVal TrueFalse As Boolean, ByVal mycolor As Color)
        If myPnl.InvokeRequired Then
            Dim del As New EnDisPnl(AddressOf EnabDisabPanel)
            myPnl.Invoke(del, New Object() {myPnl, TrueFalse, mycolor})
        Else
            myPnl.Enabled = TrueFalse
            myPnl.BackColor = mycolor
        End If

    End Sub


    Private Sub EnableBtn(ByVal mybtn As Button)
        If mybtn.InvokeRequired Then
            Dim del As New EnBtn(AddressOf EnableBtn)
            mybtn.Invoke(del, New Object() {mybtn})
        Else
            mybtn.Enabled = True
        End If

    End Sub

    Private Function ReadNote() As String

        Return txtNote.Text

    End Function

    Private Function ReadCode() As String

        Return txtCodeGprs.Text

    End Function

    Private Function ReadIdent() As String

        Return txtIdProduct.Text

    End Function

    Private Sub ZordImg(ByVal myobj As PictureBox)

        If myobj.InvokeRequired Then
            Dim del As New InFront(AddressOf ZordImg)
            myobj.Invoke(del, New Object() {myobj})
        Else
            myobj.BringToFront()
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Only the action string is examined. An empty or unrecognised action does nothing.
    ''' </summary>
    Private Sub CommInfo(ByVal action As String, ByVal formText As String, ByVal textColor As Color)

        If action = "" Then

        ElseIf action = "Errore" Then
            ZordImg(pictureOff_Local)
            ' The flash timer interval is capped at 800, so an error never slows the flashing,
            ' while a shorter existing interval is kept.
            If TimerWrFlash.Interval > 800 Then TimerWrFlash.Interval = 800
            WrText(lbl_Warning, "ERRORE SULLA PORTA SERIALE")
            connected = False
            ' Resetting caseStatusIO to 0 makes later incoming data be treated as plain log text
            ' rather than as a reply to the failed request.
            caseStatusIO = 0
        End If

    End Sub

    ''' <summary>
    ''' Handles one chunk from the local port. Its flag arguments are not read here and are only
    ''' passed on to WriteRequest.
    ''' </summary>
    Private Sub DataFromLocal(ByVal action As myGlobal.ActionCOM, ByVal buf() As Byte, ByVal firstchar As Boolean, ByVal addtime As Boolean, ByVal msgrcv As Boolean)
        Dim result As Boolean = False

        Dim ptr As Integer
        Dim nome As String

        ' The whole buffer is decoded once for marker searches. Binary InStr makes every marker
        ' case-sensitive.
        Dim sValue As String = System.Text.Encoding.UTF8.GetString(buf)

        Dim vbFlagBoot As Boolean = False
        If InStr(sValue, "@#A", CompareMethod.Binary) > 0 Then
            RxAckBoot = True
            vbFlagBoot = True
        End If
        If InStr(sValue, "@#N", CompareMethod.Binary) > 0 Then
            RxNACKBoot = True
            vbFlagBoot = True
        End If
        If InStr(sValue, "Boot??", CompareMethod.Binary) > 0 Then
            RxBoot = True
            vbFlagBoot = True
        End If
        If InStr(sValue, "Boot!!", CompareMethod.Binary) > 0 Then
            RxNeedBoot = True
            vbFlagBoot = True
        End If

        ' With uploads handled (NoHandleUpload False), any boot marker raises GoUp. Otherwise only
        ' a warning is shown, chosen by whether firmware is available and whether the need-boot
        ' marker arrived.
        If vbFlagBoot And Not NoHandleUpload Then
            RaiseEvent GoUp()

        ElseIf vbFlagBoot Then

            If FirmwareAvailable And RxNeedBoot Then
                WrWarn("POCKET IN ATTESA DI UPLOAD" + vbCrLf + "Click su <Upload>")
            ElseIf FirmwareAvailable Then
                WrWarn("...WAIT...")
            Else
                WrWarn("POCKET IN ATTESA DI UPLOAD" + vbCrLf + "Eseguire la procedura di aggiornamento")
            End If

        End If

        ' InStr is 1-based, so ptr - 1 is the 0-based start. The length check needs 30 characters
        ' from there: with ptr = 5, the start is 4 and the text must be at least 34 long.
        ptr = InStr(sValue, "AEPKT-GPRS", CompareMethod.Binary)
        If ptr > 0 And sValue.Length >= ptr - 1 + 30 Then
            nome = sValue.Substring(ptr - 1, 30)
            WrWarn("RIAVVIO POCKET " + nome)

            ' The block runs unless bytes 2 and 3 are exactly 233 and 158. It then closes any
            ' pending write, returns to state 0 and detaches the write-timeout handler.
            If Not (buf(2) = 233) Or Not (buf(3) = 158) Then
                writeDone = True
                EnableUpload()
                caseStatusIO = 0
                TimerWrParam.Enabled = True
                RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
            End If

        End If

        Try

            Select Case caseStatusIO
                Case 0
                    If buf.Length > 0 Then
                        Dim sTmp As String
                        sTmp = System.Text.Encoding.UTF8.GetString(buf)

                        Dim larg As ListViewItem
                        ' The row columns are code, identifier, current date and time, received
                        ' text, and an empty fifth cell. myCode and myId are invoked here on the
                        ' receiving thread.
                        larg = New ListViewItem(New String() {myCode.Invoke, myId.Invoke, Date.Today & "   " & TimeOfDay, sTmp, Nothing})
                        WriteItem(larg)

                        ChangeColor(lblFeedback)
                        WrText(lblFeedback, sTmp)
                    End If

                Case 11
                    If buf.Length >= 14 Then
                        ' Replies are recognised by leading bytes 233, 158, and byte 9 equal to 79
                        ' counts as success. A reply with other leading bytes still ends the write
                        ' below, with no message.
                        If (buf(0) = 233) And (buf(1) = 158) Then
                            ' checksum
                            If (buf(9) <> 79) Then
                                MsgBox("Scrittura eeprom fallita.  Riprovare.", , "Attenzione")
                            Else
                                WriteOK = True
                                WrWarn("Scrittura eeprom completata")
                                ' After a successful eeprom write, the changed image becomes the
                                ' reference copy of what is on the device.
                                downloadedEEPROM = changedEEPROM

                            End If
                        End If

                        writeDone = True
                        EnableUpload()

                        caseStatusIO = 0
                    End If

                ' States 6 and 7 are the two halves of a parameter write, and 4 is a single
                ' command. Shorter replies are ignored and the state stays, so a later, longer
                ' chunk can complete it.
                Case 6, 7, 4

                    If buf.Length >= 14 Then
                        If (buf(0) = 233) And (buf(1) = 158) Then
                            ' checksum
                            If caseStatusIO = 6 Or caseStatusIO = 7 Then
                                If (buf(9) <> 79) Then
                                    MsgBox("Scrittura fallita.  Riprovare.", , "Attenzione")
                                ElseIf caseStatusIO = 6 And Not PARIOT Then
                                    RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
                                    RaiseEvent evWriteFlash2()
                                Else
                                    RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
                                    WriteOK = True
                                    WrWarn("SCRITTURA COMPLETATA. ATTENDERE IL RESET DEL DISPOSITIVO." + vbCrLf + "IL POCKET DIVENTERA' PIENAMENTE OPERATIVO TRA 60-70 SECONDI")

                                    If MsgBox("Scrittura Eseguita!" + vbCrLf + vbCrLf + "Vuoi salvare i parametri nel database locale?", MsgBoxStyle.YesNo, "Info") = MsgBoxResult.Yes Then
                                        downloadedPar = changedPar.Clone

                                        DisplayFromDB = False

                                        ' The stored image is 1024 bytes of tmpBuf followed by
                                        ' 1024 bytes of TxBuf. The array holds 2049 bytes, so one
                                        ' trailing zero byte goes into the conversion too.
                                        Dim tmpBuffer1(2048) As Byte

                                        System.Array.ConstrainedCopy(tmpBuf, 0, tmpBuffer1, 0, 1024)
                                        System.Array.ConstrainedCopy(TxBuf, 0, tmpBuffer1, 1024, 1024)

                                        Dim mystr As String = Mix.DefaultBytesToString(tmpBuffer1)
                                        Dim lenght As Integer = mystr.Length

                                        ' The save goes ahead only when CloseDB returns True.
                                        Dim DbOpen As Boolean = CloseDB.Invoke()

                                        If DbOpen Then
                                            If mystr IsNot Nothing Then
                                                Dim myDbase As New clsOleDB
                                                Dim connstring As String
                                                connstring = myDbase.CreateConnOledb("PKTGprs.mdb")

                                                ' Update or Insert record in database
                                                Dim nrRecord As UInt32 = 0
                                                nametab = "TabPar"

                                                ' The record is keyed on the Ident column. An
                                                ' existing identifier is updated and a new one is
                                                ' inserted. The insert path needs a numeric serial,
                                                ' because CInt fails otherwise and the outer Catch
                                                ' ends the operation.
                                                If myDbase.CheckReadRecord(connstring, myId.Invoke, nametab, nrRecord, "Ident") Then
                                                    myDbase.UpdateRecordPar(connstring, nrRecord, nametab, myId.Invoke, mySN.Invoke, myIMEI.Invoke, myCode.Invoke, mystr, myNote.Invoke)
                                                Else
                                                    myDbase.InsertNewRecord(connstring, nametab, myId.Invoke, CInt(mySN.Invoke), myIMEI.Invoke, myCode.Invoke, mystr, myNote.Invoke)
                                                End If

                                            End If

                                        End If

                                    End If
                                    writeDone = True
                                    EnableUpload()

                                    caseStatusIO = 0
                                End If
                            Else
                                TimerWrParam.Enabled = True
                                RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
                                If (buf(9) <> 79) Then
                                    MsgBox("Comando non eseguito!  Riprovare.", , "Attenzione")
                                Else
                                    MsgBox("Comando Eseguito!", , "Info")
                                End If
                                writeDone = True
                                EnableUpload()
                                caseStatusIO = 0

                            End If
                        Else
                            ' checksum
                            TimerWrParam.Enabled = True
                            RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed

                            MsgBox("Comando non eseguito!  Riprovare.", , "Attenzione")

                            writeDone = True
                            EnableUpload()
                            caseStatusIO = 0
                        End If
                    End If

                Case 10 'lettura eeprom
                    ' An eeprom read needs at least 256 bytes, copied from offset 14. A shorter
                    ' reply still ends the read below, but without setting ReadOK.
                    If buf.Length >= 256 Then
                        result = CopyEepromToMyObject(buf, downloadedEEPROM, 14)
                        WrWarn("Lettura eeprom completata!")
                        ReadOK = True
                        eepromReaded = True
                        EnableBtn(btnWriteEeprom)
                    End If

                    readDone = True
                    EnableUpload()
                    caseStatusIO = 0

                Case 13

                    ' Event blocks are read 40 at a time, and each full reply must reach 1301
                    ' bytes. The block with NumBlock 16, which starts at index 1000, needs only
                    ' 533.
                    Dim i As Integer = 1301
                    Dim endVariation As Boolean = False

                    If myEVENTS.NumBlock = 16 Then
                        i = 533
                        endVariation = True
                    End If

                    If buf.Length >= i Then

                        ' The completion test runs before MemoEvents so that the last block is
                        ' stored with endVariation True and the read timeout is already detached.
                        If myEVENTS.StartIndx = 1000 Or myEVENTS.StartIndx >= myEVENTS.EndIndx Then
                            ReadOK = True
                            endVariation = True
                            RemoveHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed
                        End If

                        result = MemoEvents(buf, ImageEvents, 17, myEVENTS.StartIndx, myEVENTS.NumBlock, endVariation)

                        If result Then
                            'lswLog e visibBar gestisci internamente
                            If myEVENTS.StartIndx = 1000 Or myEVENTS.StartIndx >= myEVENTS.EndIndx Then
                                WrWarn("Lettura eventi terminata!")
                                View(ProgressBar2, False)
                                readDone = True
                                EnableUpload()
                                caseStatusIO = 0
                            Else
                                ' With StartIndx at 960, this step gives 1000, so NumBlock becomes
                                ' 16. The next reply then needs only 533 bytes and is treated as
                                ' the last one.
                                myEVENTS.StartIndx += 40
                                If myEVENTS.StartIndx >= 1000 Then
                                    myEVENTS.StartIndx = 1000
                                    myEVENTS.NumBlock = 16
                                End If
                                RefrProgBar(ProgressBar2, increment)
                                RaiseEvent evReadEvents()
                            End If
                        Else
                            WrWarn("Lettura Eventi fallita! Riprovare.")
                            readDone = True
                            EnableUpload()
                            caseStatusIO = 0
                            View(ProgressBar2, False)
                            RemoveHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed
                        End If

                    End If

                Case 12 'lettura IMEI modem

                    ' A 28-byte minimum covers the frame header and the 15-digit IMEI that
                    ' CopyImei reads from offset 9.
                    If buf.Length >= 28 Then
                        'risposta
                        '<sof>158.233.EOF.SOF.IMEI_Modem[15].CHK.250

                        If (buf(0) = 233) And (buf(1) = 158) Then
                            ' checksum
                            result = CopyImei(buf, downloadedPar, 9)

                            ReadOK = True
                            If result Then
                                WrText(txtImeiModem, downloadedPar.IMEI.ToString)
                                WrWarn("Lettura IMEI completata!")
                            Else
                                WrWarn("VERIFICARE IMEI!!")
                            End If

                        End If

                    End If

                Case 2, 3

                    PocketNew = False 'Pocket nuovo usa il dgst3
                    'ottengo la firma
                    If buf.Length >= 1000 Then
                        Dim tmpPreText(50) As Byte
                        Dim VersioneFirmware As String

                        ' The signature text is taken only when byte 4 holds this fixed value. The
                        ' fixed Substring offsets assume its layout within the 35 copied bytes,
                        ' and the unused tail of tmpPreText decodes as NUL characters.
                        If buf(4) = &H46 Then
                            Array.Copy(buf, 4, tmpPreText, 0, 35)
                            VersioneFirmware = System.Text.Encoding.UTF8.GetString(tmpPreText)

                            If InStr(VersioneFirmware, "FIRMA", CompareMethod.Binary) > 0 Then
                                WrLabel(lblFirma, "POCKET " + VersioneFirmware.Substring(5))
                                WrTextBox(txtVersione, VersioneFirmware.Substring(20, 6))
                                WrTextBox(txtVersionProduct, "POCKET " + VersioneFirmware.Substring(5))
                                EDisab(txtVersionProduct, False)
                                WrTextBox(txtFwVersion, VersioneFirmware.Substring(21, 2))
                                EDisab(txtFwVersion, False)
                                WrTextBox(txtRelease, VersioneFirmware.Substring(24, 2))
                                EDisab(txtRelease, False)
                                WrTextBox(txtHwVersion, VersioneFirmware.Substring(31, 2))
                                EDisab(txtHwVersion, False)

                                ' PocketNew decides below which split and offset the parameter
                                ' image uses, so it is reset for every chunk and set only when the
                                ' signature is found.
                                PocketNew = True
                                EnabVis(lblFirma, True)
                            Else
                                EnabVis(lblFirma, False)
                            End If
                        End If

                    End If

                    If caseStatusIO = 2 Then
                        If buf.Length >= 1000 Then
                            For i = 0 To buf.Length - 1
                                ' State 2 keeps the first half in tmpBuf for state 3 to join.
                                ' tmpBuf must be at least as long as buf, or the copy throws and
                                ' the Catch resets the state.
                                tmpBuf(i) = buf(i)
                            Next
                            RaiseEvent evReadFlash2()
                        End If
                    Else
                        If buf.Length >= 1000 Then
                            Dim TempArr2(2128) As Byte ' sono +1 per le scritture su txtbox da programma
                            ' Padding buf to 2129 bytes keeps the 1064-byte copy below from
                            ' running past the end of a reply that has only 1000 to 1063 bytes.
                            ' The missing bytes are zero.
                            ReDim Preserve buf(2128)

                            If Not PocketNew Then     'famiglia pkt matrix

                                System.Array.ConstrainedCopy(tmpBuf, 0, TempArr2, 0, 1024)
                                System.Array.ConstrainedCopy(buf, 0, TempArr2, 1024, 1024)
                                ' The older family joins two 1024-byte halves and parses from
                                ' offset 4. The pocket family joins two 1064-byte halves and
                                ' parses from offset 40.
                                result = CopyInMyClass(TempArr2, downloadedPar, 4)
                            Else        'famiglia pocket

                                System.Array.ConstrainedCopy(tmpBuf, 0, TempArr2, 0, 1064)
                                System.Array.ConstrainedCopy(buf, 0, TempArr2, 1064, 1064)
                                result = CopyInMyClass(TempArr2, downloadedPar, 40)

                            End If

                            ReadOK = True

                            If result Then
                                InitTabPage(downloadedPar)

                                WrWarn("Lettura completata correttamente!" + vbCrLf + "E' POSSIBILE IMPOSTARE NUOVI PARAMETRI OPERATIVI")
                            Else
                                WrWarn("Lettura completata!" + vbCrLf + "I PARAMETRI SONO TUTTI DA INIZIALIZZARE!")
                                MsgBox("AREA PARAMETRI INCOMPLETA" + vbCrLf + "IMPOSTARE I VALORI MANCANTI", MsgBoxStyle.Information, "Attenzione")
                            End If

                        End If

                        readDone = True
                        connected = True
                        caseStatusIO = 0
                    End If

            End Select

            ' Forwarding happens only after the reply has been handled, so the monitor sees data
            ' after the form has reacted to it.
            If Not evMonitor.IsDisposed Then
                RaiseEvent WriteRequest(action, buf, firstchar, addtime, msgrcv)
            End If

            ' LockReceive is cleared on both the normal and the exception path, which lets the
            ' port deliver the next chunk.
            SerialPortLocal.LockReceive = False
        Catch ex As Exception
            SerialPortLocal.LockReceive = False
            caseStatusIO = 0
            If BloccoFlash <> 255 Then WrWarn("Errore di comunicazione")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the buffer has at least 10 bytes and its first ten equal a fixed
    ''' sequence, and then shows a reset warning.
    ''' </summary>
    Private Function ChkReset(ByVal buf As Byte()) As Boolean

        Dim vRes As Boolean = False

        If buf.Length >= 10 Then
            If buf(0) = &H41 Then
                If buf(1) = &H45 Then
                    If buf(2) = &H50 Then
                        If buf(3) = &H4B Then
                            If buf(4) = &H54 Then
                                If buf(5) = &H2D Then
                                    If buf(6) = &H47 Then
                                        If buf(7) = &H50 Then
                                            If buf(8) = &H52 Then
                                                If buf(9) = &H53 Then
                                                    WrWarn("POCKET RESET!")
                                                    vRes = True
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Return vRes

    End Function

    ''' <summary>
    ''' Reads 15 bytes from ixsource into the IMEI field of the given Parametri. A buffer too short
    ''' for ixsource + 15 makes Array.Copy throw, and the function returns False.
    ''' </summary>
    Private Function CopyImei(ByRef buf() As Byte, ByRef clsPar As Parametri, ByVal ixsource As Integer) As Boolean
        Dim result As Boolean

        Dim TmpImg2(16) As Byte
        Dim trg2 As Parametri

        trg2 = clsPar

        Try
            System.Array.Copy(buf, ixsource, TmpImg2, 0, 15)

            ' TmpImg2 has 17 bytes, so the two unfilled zero bytes decode as NUL characters, and
            ' TrimAtNul is then called on the object.
            trg2.IMEI = System.Text.Encoding.UTF8.GetString(TmpImg2)
            trg2.TrimAtNul()

            result = True

        Catch ex As Exception
            result = False

        End Try

        Return result

    End Function

End Class
