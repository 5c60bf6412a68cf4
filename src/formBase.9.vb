' Turns Intel HEX firmware text into a flat byte buffer and uploads it to the device over the
' local serial port in 1536-byte blocks; the rest of the file holds form handlers for the event
' list, geofence fields, startup and option checkboxes. CreaBufFirmware fills bufFirmware and sets
' lastBlock and FirmwareAvailable, which btnStartUpLoad_Click needs before it sends BOOT and arms
' the TimerWrFlash watchdog. GoUpload then reacts to reply flags set by the receive code: a boot
' reply sends BOOTON and raises GoFirst, which runs SendFirstBlock, and each ack sends the next
' block through SendBlock. A NACK resends the block in BloccoInviato up to three times. The
' session ends through RestoreDefault, the end frame, or the watchdog expiring, and each of these
' detaches GoUpload so later replies are ignored.
Partial Public Class formBase
    Inherits System.Windows.Forms.Form

#Region " Funzioni firmware "


    Private Sub CreaBufFirmware()


        Dim maxByteFw As Int32

        Dim i As Int32
        Dim startIndex As Int32
        Dim startIndex2 As Int32
        Dim startIndex3 As Int32
        Dim endIndex1 As Int32
        Dim endIndex2 As Int32
        Dim endIndex3 As Int32

        Dim tmpStrFw As String
        Dim esciDaCiclo As Boolean

        ' Starts from a disabled upload, so any early exit below leaves FirmwareAvailable False
        ' and the upload button off.
        lbl_Warning.Text = ""
        FirmwareAvailable = False
        btnGetApp.Enabled = False
        btnStartUpLoad.Enabled = False
        If txtApp.Text = "" Then
            MsgBox("File Applicativo mancante! Eseguire la ricerca.")
            btnGetApp.Enabled = True
            Exit Sub
        End If

        maxByteFw = 0
        i = 0

        Try

            If myStrFw.Length > 4096 Then
                'Possibile aggiornamento
                startIndex = InStr(myStrFw, ":10000000")
                ' The markers only check the layout: the first data record at address 0, the
                ' record at 0xFFF0 that ends the first 64 KB segment, then the extended linear
                ' address record for segment 1 and its first data record. InStr returns 1-based
                ' positions, and 0 when nothing is found.
                endIndex1 = InStr(startIndex, myStrFw, ":10FFF000")
                startIndex2 = InStr(endIndex1, myStrFw, ":020000040001")
                startIndex2 = InStr(startIndex2, myStrFw, ":10000000")
                endIndex2 = InStr(startIndex2, myStrFw, ":10FFF000")
                ' With no 0xFFF0 record in the second segment, the image ends at the end-of-file
                ' record. Otherwise a third segment (extended address 0002) is found, and it ends
                ' at its 0x7000 record or, without one, at end-of-file.
                If endIndex2 = 0 Then
                    'Firmware aggiornamento 48kb
                    endIndex3 = InStr(startIndex2, myStrFw, ":00000001FF")
                Else
                    'Firmware aggiornamento 64kb
                    startIndex3 = InStr(endIndex2, myStrFw, ":020000040002")
                    startIndex3 = InStr(startIndex3, myStrFw, ":10000000")
                    endIndex3 = InStr(startIndex3, myStrFw, ":10700000")
                    If endIndex3 = 0 Then
                        endIndex3 = InStr(startIndex3, myStrFw, ":00000001FF")
                    End If
                End If

                ' The image is rejected when the first data record, the end of the first segment
                ' or the chosen end marker is missing.
                If (endIndex3 = 0 Or startIndex = 0 Or endIndex1 = 0) Then
                    lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
                    myStrFw = ""
                    btnGetApp.Enabled = True
                    Exit Sub
                End If

                ' Turns the 1-based InStr positions into the 0-based indexes that Chars and
                ' Substring use. Only startIndex is read from here on; the end positions served
                ' just the check above.
                startIndex = startIndex - 1
                startIndex2 = startIndex2 - 1
                startIndex3 = startIndex3 - 1
                endIndex1 = endIndex1 - 1
                endIndex2 = endIndex2 - 1
                endIndex3 = endIndex3 - 1

                ' Bytes not filled by records, including the padding counted after parsing, read
                ' as 0xFF, which SendBlock treats as empty flash.
                For i = 0 To (bufFirmware.Length - 1)
                    bufFirmware(i) = &HFF
                Next

                ''TRASFERISCO IL FIRMWARE NEL BUFFER BUFFIRMWARE
                i = 0
                esciDaCiclo = False
                ' Each pass reads one ':10' record and then jumps to the next ':10' in the text.
                ' Records of other lengths, such as extended address or end-of-file, are passed
                ' over, and the segment markers found above do not stop the walk. The loop ends
                ' when no further ':10' exists.
                Do
                    If myStrFw(startIndex) = ":" Then
                        startIndex = startIndex + 1
                        tmpStrFw = myStrFw.Substring(startIndex, 2)
                        Dim tmpRecordLen As UInt32
                        Dim tmpByte2 As Int32
                        Dim tmpRecordType As Int32
                        Dim tmpLowAddress As Int32
                        ' Record length byte; only 0x10 is accepted, and any other length reaching
                        ' this point aborts the parse.
                        tmpRecordLen = Convert.ToInt32(tmpStrFw, 16)
                        startIndex = startIndex + 2

                        ' Bytes go into bufFirmware one after another in file order; the record's
                        ' address field is stepped over and does not position them.
                        If tmpRecordLen = &H10 Then
                            tmpStrFw = myStrFw.Substring(startIndex, 4) 'Indirizzo di memorizzazione del campo dati
                            tmpByte2 = Convert.ToInt32(tmpStrFw, 16) \ 2
                            startIndex = startIndex + 4
                            tmpStrFw = myStrFw.Substring(startIndex, 2) 'leggi Record type = 0
                            tmpRecordType = Convert.ToInt32(tmpStrFw, 16)
                            startIndex = startIndex + 2
                            If tmpRecordType = 0 Then
                                ' Four groups of four data bytes: three are copied and the fourth
                                ' is skipped by the +4 after the third read. Example: data 11 22
                                ' 33 00 44 55 66 00 stores 11 22 33 44 55 66, so 16 bytes give 12,
                                ' and maxByteFw keeps equal to i.
                                For tmpLowAddress = 0 To 3
                                    tmpStrFw = myStrFw.Substring(startIndex, 2)
                                    bufFirmware(i) = Convert.ToInt32(tmpStrFw, 16)
                                    startIndex = startIndex + 2
                                    i = i + 1
                                    tmpStrFw = myStrFw.Substring(startIndex, 2)
                                    bufFirmware(i) = Convert.ToInt32(tmpStrFw, 16)
                                    startIndex = startIndex + 2
                                    i = i + 1
                                    tmpStrFw = myStrFw.Substring(startIndex, 2)
                                    bufFirmware(i) = Convert.ToInt32(tmpStrFw, 16)
                                    startIndex = startIndex + 4
                                    i = i + 1
                                    maxByteFw = maxByteFw + 3

                                Next
                            Else
                                lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA."
                                myStrFw = ""
                                btnGetApp.Enabled = True
                                Exit Sub
                            End If
                            ' Searching from just after the data skips the checksum. The hit is
                            ' 1-based, so minus 1 gives the index of ':'. When nothing is found
                            ' the index becomes -1, but the flag ends the loop before it is read.
                            startIndex2 = InStr(startIndex, myStrFw, ":10")
                            If startIndex2 = 0 Then
                                esciDaCiclo = True
                            End If
                            startIndex2 = startIndex2 - 1
                            startIndex = startIndex2
                        Else
                            lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
                            myStrFw = ""
                            btnGetApp.Enabled = True
                            Exit Sub
                        End If
                    End If
                    If esciDaCiclo Then
                        Exit Do
                    End If
                Loop
                'RIEMPI BUFFER VUOTO FINO AL BLOCCO COMPLETO
            End If

            ' Pads the size up to whole 1536-byte blocks, using i, which equals maxByteFw here.
            ' Example: 3000 bytes → 3000 Mod 1536 = 1464 → 72 added → 3072, lastBlock 2, progress
            ' maximum 1. An exact multiple gains one full block: 3072 → 4608, lastBlock 3.
            i = i Mod 1536
            i = 1536 - i
            maxByteFw = maxByteFw + i

            lastBlock = maxByteFw \ 1536
            ProgressBar1.Maximum = (maxByteFw \ 1536) - 1

            FirmwareAvailable = True

        Catch ex As Exception
            ' Reached by a substring past the end, non-hex digits, or an image too long for
            ' bufFirmware. FirmwareAvailable stays False because the Try sets it only at its end.
            lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
            btnGetApp.Enabled = True
            Exit Sub
        End Try

        ' After the padding the remainder is zero, so this test comes down to the block count
        ' being below nBFLASH.
        If maxByteFw Mod 1536 = 0 And (maxByteFw \ 1536) < nBFLASH Then
            'Controllo grandezza Flash
            lbl_Warning.Text = "FILE PER UPLOAD PRONTO." & ControlChars.NewLine & "Click su <Upload> per attivare la procedura"
            FirmwareAvailable = True
            btnGetApp.Enabled = True
            btnStartUpLoad.Enabled = True
        Else
            lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA."
            FirmwareAvailable = False
            btnGetApp.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Starts an upload: it needs the serial link and a parsed image, sends BOOT and leaves the
    ''' device's reply to GoUpload. Each handler is removed before it is added, so repeated clicks
    ''' do not attach GoUpload or the watchdog twice.
    ''' </summary>
    Private Sub btnStartUpLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartUpLoad.Click
        If CommCheck() Then


            If Not FirmwareAvailable Then
                lbl_Warning.Text = "FIRMWARE NON DISPONIBILE."
                Exit Sub
            End If

            RemoveHandler GoUp, AddressOf GoUpload
            AddHandler GoUp, AddressOf GoUpload
            NoHandleUpload = False

            RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
            AddHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
            ' Watchdog: if no later step re-arms it within 4 s, TimerWrFlash_Elapsed aborts the
            ' upload.
            TimerWrFlash.Interval = 4000
            TimerWrFlash.Enabled = True

            BloccoFlash = 0
            lblBlock.Text = ""
            lbl_Warning.Text = "ATTESA PER INIZIARE L'UPLOAD"
            SendSerialMsg("BOOT")
            ' RqSendBlk lets acks and NACKs send blocks; RqSendBootOn lets a boot reply answer
            ' with BOOTON and start block 0.
            RqSendBlk = True
            RqSendBootOn = True
            btnGetApp.Enabled = False
            btnStartUpLoad.Enabled = False
            View(ProgressBar1, True)
            View(lblBlock, True)
        End If


    End Sub

    ''' <summary>
    ''' Runs on each GoUp notification and acts on one flag per call, in the order ack, NACK, boot,
    ''' need-boot, clearing the flag it handles. Those flags are set outside this file.
    ''' </summary>
    Private Sub GoUpload()
        If RxAckBoot Then
            RxAckBoot = False
            If RqSendBlk Then
                WrWarn("UPLOAD IN CORSO" & ControlChars.NewLine & "...attendere...")
                ' Every acknowledged block restores three retries, so the limit holds per block,
                ' not for the whole upload.
                retry = 3
                SendBlock()
            End If
        ElseIf RxNACKBoot Then
            RxNACKBoot = False
            If RqSendBlk Then
                WrWarn("NACK!  .. retry ..")
                ' Resends happen only when BloccoFlash is above 1; an earlier NACK changes nothing
                ' here and is left to the watchdog. SendBlock has already advanced BloccoFlash, so
                ' it is rewound to BloccoInviato, the block last sent.
                If BloccoFlash > 1 Then
                    If retry > 0 Then
                        retry = retry - 1
                        BloccoFlash = BloccoInviato
                        SendBlock()
                    Else
                        RqSendBlk = False
                        RqSendBootOn = False
                        RemoveHandler GoUp, AddressOf GoUpload
                        NoHandleUpload = True
                        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
                        WrWarn("PROBLEMI DURANTE L'UPLOAD. PROCEDURA INTERROTTA!")
                        myEnabButt.Invoke(btnGetApp)
                        myEnabButt.Invoke(btnStartUpLoad)
                        View(ProgressBar1, False)
                        View(lblBlock, False)
                    End If
                End If
            End If
        ElseIf RxBoot Then
            RxBoot = False
            EnabDisabPanel(PanelUpload, True, Color.WhiteSmoke)
            ' BOOTON and then GoFirst (SendFirstBlock) follow only for an upload started by the
            ' button; otherwise the reply just enables the panel.
            If RqSendBootOn Then
                SendSerialMsg("BOOTON")
                RaiseEvent GoFirst()
            End If
        ElseIf RxNeedBoot Then
            RxNeedBoot = False
            EnabDisabPanel(PanelUpload, True, Color.WhiteSmoke)
            ' With an image parsed, block 0 is sent even when no upload was requested; BOOTON
            ' comes before it only for a requested upload.
            If FirmwareAvailable Then
                If RqSendBootOn Then
                    SendSerialMsg("BOOTON")
                    RaiseEvent GoFirst()
                Else
                    RaiseEvent GoFirst()
                End If
            Else
                WrWarn("FIRMWARE POCKET ERRATO." & ControlChars.NewLine & "Eseguire le procedure di aggiornamento")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes a command line to the local port and, while the monitor form exists, mirrors its
    ''' bytes to it through WriteRequest. Errors are swallowed, so a lost command shows only as the
    ''' watchdog expiring.
    ''' </summary>
    Private Sub SendSerialMsg(ByVal msg As String)
        ' One byte per character; an empty message gives an empty array.
        Dim bytearray(msg.Length - 1) As Byte
        Mix.DefaultStringToByte(msg, bytearray)

        Try
            If Not evMonitor.IsDisposed Then
                RaiseEvent WriteRequest(myGlobal.ActionCOM.Append, bytearray, False, True, False)
            End If
            SerialPortLocal.WriteLine(msg)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Target of GoFirst: numbering restarts at block 0 before the first frame goes out.
    ''' </summary>
    Private Sub SendFirstBlock()
        BloccoFlash = 0
        WrLbl(BloccoFlash.ToString)
        SendBlock()
    End Sub

    ''' <summary>
    ''' Ends a session: clears the request flags and detaches GoUpload and the watchdog handler, so
    ''' later replies and timer ticks do nothing. It then re-enables the buttons through myEnabButt
    ''' and hides the progress controls.
    ''' </summary>
    Private Sub RestoreDefault()
        RqSendBlk = False
        RqSendBootOn = False
        RemoveHandler GoUp, AddressOf GoUpload
        NoHandleUpload = True
        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
        myEnabButt.Invoke(btnGetApp)
        myEnabButt.Invoke(btnStartUpLoad)
        View(ProgressBar1, False)
        View(lblBlock, False)
    End Sub
    ''' <summary>
    ''' Sends block BloccoFlash as one frame and moves BloccoFlash to the next block in send order.
    ''' Once the number passes the image, it sends the end frame instead and closes the session. A
    ''' frame is a 6-byte header (40 23 06 06 46, block number), 1536 encoded payload bytes and
    ''' checksum bytes from offset 1542, 1546 bytes in all.
    ''' </summary>
    Private Sub SendBlock()

        Dim i As Int32
        Dim errorTransfer As Boolean
        ' 2001 bytes, room for a full block frame; it is trimmed to 1546 before sending.
        Dim bufSend(2000) As Byte
        Dim bufChk() As Byte

        Try

            If Not CommCheck() Then
                WrWarn("MANCA IL COLLEGAMENTO USB." & ControlChars.NewLine & "PROCEDURA DI UPLOAD INTERROTTA")
                RestoreDefault()
                Exit Sub
            End If

            'scrivo 2000 byte nel buffer
            'Scrivo un blocco di 1536 bytes in memoria
            errorTransfer = False


            ' Allows 4 s while empty blocks are skipped and 12 s once a block frame is written.
            ' Setting Interval on a running System.Timers.Timer restarts its count, so each call
            ' re-arms the watchdog.
            TimerWrFlash.Interval = 4000
            ' Skip loop. errorTransfer becomes True as soon as the current block holds a byte
            ' other than FF, and that block is then sent below. A block that is all FF is not sent
            ' at all; the number moves on in the send order. If the number passes the last block,
            ' only the end frame goes out. The progress bar moves for every skipped block too.
            While (Not errorTransfer)
                For i = 0 To 1535
                    bufSend(6 + i) = bufFirmware(i + (BloccoFlash * 1536))
                    If bufSend(6 + i) <> &HFF Then
                        errorTransfer = True
                    End If
                    ' Encoding: each byte is XORed with the block number plus one, then inverted.
                    ' Example for block 0: 0x12 → 0x13 → 0xEC, and 0xFF becomes 0x01. The 0xFF
                    ' test above is made before this step.
                    bufSend(6 + i) = bufSend(6 + i) Xor (BloccoFlash + 1)
                    bufSend(6 + i) = Not bufSend(6 + i)
                Next i
                If Not errorTransfer Then
                    If BloccoFlash = 8 Then
                        BloccoFlash = lastBlock
                    Else
                        BloccoFlash += 1 'se era un file uguale a FF salto la scrittura nella flash
                        If BloccoFlash = lastBlock Then
                            BloccoFlash = 8
                        End If
                    End If
                End If
                ' The bar steps by increment for each block below the second-to-last and jumps to
                ' lastBlock when lastBlock - 1 is reached.
                If BloccoFlash = lastBlock - 1 Then
                    RefrProgBar(ProgressBar1, lastBlock)
                ElseIf BloccoFlash < lastBlock - 1 Then
                    RefrProgBar(ProgressBar1, increment)
                End If

                ' End frame: length byte 0 and block number 0xFF, with the checksum taken over
                ' those 6 bytes, 10 bytes sent. No ack is awaited, so RestoreDefault follows at
                ' once.
                If BloccoFlash > (lastBlock - 1) Then
                    'si deve mandare il blocco speciale che comunica la fine del download
                    'Senza ack
                    BloccoFlash = &HFF
                    bufSend(0) = &H40
                    bufSend(1) = &H23
                    bufSend(2) = &H6
                    bufSend(3) = &H0
                    bufSend(4) = &H46
                    bufSend(5) = &HFF
                    bufChk = BitConverter.GetBytes(ReadWriteData.ComputeChecksum(bufSend, 6))
                    For i = 0 To bufChk.Length - 1
                        bufSend(6 + i) = bufChk(i)
                    Next i
                    SerialPortLocal.WriteToComPort(bufSend, 10)
                    WrWarn("UPLOAD TERMINATO" & ControlChars.NewLine & "ATTENDERE IL RIAVVIO DEL POCKET")
                    RestoreDefault()
                    Exit Sub
                End If
            End While

            For i = 0 To 1535
                bufSend(6 + i) = bufFirmware(i + (BloccoFlash * 1536))
                bufSend(6 + i) = bufSend(6 + i) Xor (BloccoFlash + 1)
                bufSend(6 + i) = Not bufSend(6 + i)
            Next i
            ' Block header; byte 3 is 6, where the end frame has 0, and byte 5 carries the block
            ' number.
            bufSend(0) = &H40
            bufSend(1) = &H23
            bufSend(2) = &H6
            bufSend(3) = &H6
            bufSend(4) = &H46
            bufSend(5) = BloccoFlash
            ' Keeps the number actually sent, which GoUpload uses for a NACK resend after
            ' BloccoFlash has moved on.
            BloccoInviato = BloccoFlash

            ' The checksum covers header and payload, 1542 bytes.
            bufChk = BitConverter.GetBytes(ReadWriteData.ComputeChecksum(bufSend, 1542))

            For i = 0 To bufChk.Length - 1
                bufSend(1542 + i) = bufChk(i)
            Next i

            ' Trims the frame to the 1546 bytes written: 1542 plus four checksum positions.
            ReDim Preserve bufSend(1545)
            TimerWrFlash.Interval = 12000
            SerialPortLocal.WriteToComPort(bufSend, 1546)


            ' Send order is 0 to 4, then 9 up to lastBlock - 1, then 8, and then the end frame; 5
            ' to 7 are never reached from here. Example with lastBlock 12: 0,1,2,3,4,9,10,11,8. 4
            ' + 1 = 5 maps to 9, 11 + 1 = 12 = lastBlock maps to 8, and after 8 the number becomes
            ' 12, which leads to the end frame.
            If BloccoFlash = 8 Then
                BloccoFlash = lastBlock
            Else
                BloccoFlash += 1
                If BloccoFlash > 4 And BloccoFlash < 8 Then
                    BloccoFlash = 9
                End If

                If BloccoFlash = lastBlock Then
                    BloccoFlash = 8
                End If
            End If

            ' The label shows the next block number, not the one just sent.
            WrLbl(BloccoFlash.ToString)

        Catch ex As Exception
            WrWarn("OPERAZIONE ANNULLATA PER PROBLEMI DI CARICAMENTO FW.")
            RestoreDefault()
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Watchdog expiry: no reply came within the interval last set, so the session is torn down as
    ''' in RestoreDefault with a failure message.
    ''' </summary>
    Private Sub TimerWrFlash_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        myEnabButt.Invoke(btnGetApp)
        WrWarn("PROBLEMI DURANTE UPLOAD FIRMWARE!")
        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
        View(ProgressBar1, False)
        View(lblBlock, False)
        myEnabButt.Invoke(btnGetApp)
        myEnabButt.Invoke(btnStartUpLoad)
        RqSendBlk = False
        RqSendBootOn = False
        RemoveHandler GoUp, AddressOf GoUpload
        NoHandleUpload = True

    End Sub

#End Region

#Region "Generic Functions"

    ''' <summary>
    ''' StopRecursive stays True during the change so handlers that test it skip this call. Checking
    ''' chkNoLed disables the three lamp options and unchecking it enables them again; their checked
    ''' state is left as is.
    ''' </summary>
    Private Sub chkNoLed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNoLed.CheckedChanged
        If Not StopRecursive Then
            StopRecursive = True
            If Not chkNoLed.Checked Then
                chkFlickFlick.Enabled = True
                chkLampOn.Enabled = True
                chkFlickNormal.Enabled = True
            Else
                chkFlickFlick.Enabled = False
                chkLampOn.Enabled = False
                chkFlickNormal.Enabled = False
            End If
            StopRecursive = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AboutBox1.ShowDialog()
    End Sub

#End Region


    ''' <summary>
    ''' Highlights the list row that rawTrace gives for nmb. It clears all highlights, colours that
    ''' row gold, scrolls to it, and shows its 1-based position in bnpItem and its third column in
    ''' tstTxt. Any error, such as an out-of-range index, is swallowed, which can leave the list
    ''' partly updated.
    ''' </summary>
    Public Sub SelectLswRow(ByVal nmb As Integer)
        Dim curRow As Integer
        Dim startList As Int32
        curRow = rawTrace(nmb)
        startList = 0
        Try
            For startList = 0 To lswMyEv.Items.Count - 1
                lswMyEv.Items(startList).BackColor = SystemColors.Window
            Next
            lswMyEv.Items(curRow).BackColor = Color.Gold
            lswMyEv.EnsureVisible(curRow)
            lswMyEv.Refresh()
            startList = curRow + 1
            bnpItem.Text = startList.ToString
            tstTxt.Text = lswMyEv.Items(curRow).SubItems(2).Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears the highlights set by SelectLswRow; the Load handler attaches it to evMap closing.
    ''' </summary>
    Public Sub RestoreListview()
        Dim startList As Int32
        startList = 0
        For startList = 0 To lswMyEv.Items.Count - 1
            lswMyEv.Items(startList).BackColor = SystemColors.Window
        Next
    End Sub

    ''' <summary>
    ''' Fills the geofence boxes for the shape named "circle", "rectangle" or "polygon"; any other
    ''' name changes nothing. Only the parameters of the chosen shape are read.
    ''' </summary>
    Public Sub WriteGeofence(ByVal name As String, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal radius As Single, ByVal vertex As Integer, ByVal poly() As Single)
        Dim tmpName As String
        tmpName = name

        Select Case tmpName

            Case "circle"
                txtXCircle.Text = x1.ToString
                txtYCircle.Text = y1.ToString
                txtRadius.Text = radius.ToString
            Case "rectangle"
                txtX1Rect.Text = x1.ToString
                txtY1Rect.Text = y1.ToString
                txtX2Rect.Text = x2.ToString
                txtY2Rect.Text = y2.ToString
            Case "polygon"
                Dim tmpLenArray As Integer
                tmpLenArray = poly.Length
                ' vertex / 2 is floating division, so an odd count shows a fraction, for example 7
                ' gives 3.5.
                txtCorners.Text = (vertex / 2).ToString
                ' poly is a flat x,y list. All twelve pairs are zeroed first, then pairs are
                ' copied in order while values remain, up to twelve. Example: 6 values fill pairs
                ' 1 to 3 and leave 4 to 12 at 0, and values past the 24th are ignored. An empty
                ' array leaves the boxes unchanged.
                If (tmpLenArray > 0) Then
                    txtPolyX1.Text = 0
                    txtPolyY1.Text = 0
                    txtPolyX2.Text = 0
                    txtPolyY2.Text = 0
                    txtPolyX3.Text = 0
                    txtPolyY3.Text = 0
                    txtPolyX4.Text = 0
                    txtPolyY4.Text = 0
                    txtPolyX5.Text = 0
                    txtPolyY5.Text = 0
                    txtPolyX6.Text = 0
                    txtPolyY6.Text = 0
                    txtPolyX7.Text = 0
                    txtPolyY7.Text = 0
                    txtPolyX8.Text = 0
                    txtPolyY8.Text = 0
                    txtPolyX9.Text = 0
                    txtPolyY9.Text = 0
                    txtPolyX10.Text = 0
                    txtPolyY10.Text = 0
                    txtPolyX11.Text = 0
                    txtPolyY11.Text = 0
                    txtPolyX12.Text = 0
                    txtPolyY12.Text = 0
                    txtPolyX1.Text = poly(0).ToString
                    txtPolyY1.Text = poly(1).ToString
                    tmpLenArray = tmpLenArray - 2
                    If (tmpLenArray <> 0) Then
                        txtPolyX2.Text = poly(2).ToString
                        txtPolyY2.Text = poly(3).ToString
                        tmpLenArray = tmpLenArray - 2
                        If (tmpLenArray <> 0) Then
                            txtPolyX3.Text = poly(4).ToString
                            txtPolyY3.Text = poly(5).ToString
                            tmpLenArray = tmpLenArray - 2
                            If (tmpLenArray <> 0) Then
                                txtPolyX4.Text = poly(6).ToString
                                txtPolyY4.Text = poly(7).ToString
                                tmpLenArray = tmpLenArray - 2
                                If (tmpLenArray <> 0) Then
                                    txtPolyX5.Text = poly(8).ToString
                                    txtPolyY5.Text = poly(9).ToString
                                    tmpLenArray = tmpLenArray - 2
                                    If (tmpLenArray <> 0) Then
                                        txtPolyX6.Text = poly(10).ToString
                                        txtPolyY6.Text = poly(11).ToString
                                        tmpLenArray = tmpLenArray - 2
                                        If (tmpLenArray <> 0) Then
                                            txtPolyX7.Text = poly(12).ToString
                                            txtPolyY7.Text = poly(13).ToString
                                            tmpLenArray = tmpLenArray - 2
                                            If (tmpLenArray <> 0) Then
                                                txtPolyX8.Text = poly(14).ToString
                                                txtPolyY8.Text = poly(15).ToString
                                                tmpLenArray = tmpLenArray - 2
                                                If (tmpLenArray <> 0) Then
                                                    txtPolyX9.Text = poly(16).ToString
                                                    txtPolyY9.Text = poly(17).ToString
                                                    tmpLenArray = tmpLenArray - 2
                                                    If (tmpLenArray <> 0) Then
                                                        txtPolyX10.Text = poly(18).ToString
                                                        txtPolyY10.Text = poly(19).ToString
                                                        tmpLenArray = tmpLenArray - 2
                                                        If (tmpLenArray <> 0) Then
                                                            txtPolyX11.Text = poly(20).ToString
                                                            txtPolyY11.Text = poly(21).ToString
                                                            tmpLenArray = tmpLenArray - 2
                                                            If (tmpLenArray <> 0) Then
                                                                txtPolyX12.Text = poly(22).ToString
                                                                txtPolyY12.Text = poly(23).ToString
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
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Startup: sets the device type and hides the third tab and the monitor menu outside debug
    ''' mode. It builds the local and modem port objects, restoring saved settings only when
    ''' GetPreferences succeeds. It wires the serial, flash, event-list and upload events, then
    ''' loads the default parameters into the pages.
    ''' </summary>
    Private Sub formBasePkt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim SettingsLoaded As Boolean

        modGlob.TypeDevice = myGlobal.TypeDevice.Gprs

        If Not myDEBUG Then
            TabControl1.TabPages.Remove(TabControl1.TabPages(2))
            tsmnu_openMonitor.Visible = False
        End If

        SettingsLoaded = GetPreferences()

        SerialPortLocal = New clsComPort
        'sets all com ports to appear in the menu
        SerialPortLocal.FindComPorts()
        If SettingsLoaded = True Then
            SerialPortLocal.SavedPortName = My.Settings.LocalComPort
            SerialPortLocal.SavedBitRate = My.Settings.LocalBitRate
            SerialPortLocal.SavedHandshake = My.Settings.LocalHandShake
            savedStartupLocal = My.Settings.LocalOpenComOnStartUp
        End If

        lbl_Warning.Text = ""

        Label7.Font = New Font(Me.Label70.Font, FontStyle.Underline)
        Label70.Font = New Font(Me.Label70.Font, FontStyle.Underline)
        'Inizializzazione
        '=================
        'Setup Local COM port
        InitComPort(SerialPortLocal, savedStartupLocal, typeSerial.locale)

        'Initialize Gsm Com Port object
        SerialPortGsm = New clsComPort
        If SettingsLoaded = True Then
            SerialPortGsm.SavedPortName = My.Settings.ModemComPort
            SerialPortGsm.SavedBitRate = My.Settings.ModemBitRate
            SerialPortGsm.SavedHandshake = My.Settings.ModemHandshake
            savedStartupGsm = My.Settings.ModemOpenComOnStartup
        End If

        InitComPort(SerialPortGsm, savedStartupGsm, typeSerial.modem)

        AddHandler SerialPortLocal.DataForMonitor, AddressOf DataFromLocal
        AddHandler SerialPortLocal.UserInterfaceData, AddressOf CommInfo
        AddHandler SerialPortGsm.UserInterfaceData, AddressOf DataFromGsm

        AddHandler evReadFlash2, AddressOf ReadParamFlash2
        AddHandler evWriteFlash2, AddressOf WriteParamFlash2
        AddHandler evReadEvents, AddressOf ReadEvents
        AddHandler evMap.FormClosed, AddressOf RestoreListview


        ' Attached once here; btnStartUpLoad_Click removes it before adding it again, so it stays
        ' attached only once.
        AddHandler GoUp, AddressOf GoUpload
        NoHandleUpload = False

        AddHandler GoFirst, AddressOf SendFirstBlock

        'Popola Combo Sparse
        InitComboSparse()

        InitListView()

        DisplayDefaultEeprom()
        If modGlob.TypeDevice = myGlobal.TypeDevice.Radio Then
            myF.CreaTabQuarzi()
        End If

        StopRecursive = True
        ' separator holds the character code of the decimal separator: 44 for ',' and 46 for '.'.
        If Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = "," Then
            separator = 44
        Else
            separator = 46
        End If
        StopRecursive = False

        MemoLimit()
        BindingNavigatorMoveLastItem.Enabled = True
        BindingNavigatorMoveFirstItem.Enabled = True
        bnCntItem.Enabled = True

        ' Removing both pages and inserting them at index 0 in reverse order puts TabPage11 first
        ' and TabPage12 second.
        TabControl1.TabPages.Remove(TabPage11)
        TabControl1.TabPages.Remove(TabPage12)

        TabControl1.TabPages.Insert(0, TabPage12)
        TabControl1.TabPages.Insert(0, TabPage11)

        cbBanda.Enabled = False

        defaultPar.MODEL = 13
        defaultPar.NUMEROPULSANTI = 4
        defaultPar.VERSIONEFIRMWARE = 1
        defaultPar.RELEASEFIRMWARE = 0
        defaultPar.VERSIONEHARDWARE = 0
        defaultPar.PSWDUNIAMD5 = StringToMD5(defaultPar.PSWDUNIACHIARO)

        If modGlob.TypeDevice = myGlobal.TypeDevice.Radio Then
            defaultPar.INDICEMAPPA = defaultPar.INDICEMAPPARADIO
            pnlMap.Enabled = False
            pnlMap.BackColor = Color.Gray
        Else
            defaultPar.INDICEMAPPA = defaultPar.INDICEMAPPAGPRS
        End If

        InitTabPage(myObj:=defaultPar)
        ' Under Mono the page shown follows the index only when the index changes, and the page
        ' shown before the pages moved (Controlli) is hidden only when its own index is left.
        TabControl1.SelectedTab = TabPage3
        TabControl1.SelectedIndex = 0
        KeyPreview = True

        If Not evMap.IsDisposed Then
            evMap.Close()
        End If

        ProgressBar2.Visible = False


        ToolTip1.Active = True

    End Sub

    Private Sub btnInfoMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfoMove.Click
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Selecting rbPreAll clears and disables chkMove and chkRiarmaVita and clears chkOption4.
    ''' StopRecursive is held True meanwhile so handlers that test it skip these changes.
    ''' </summary>
    Private Sub rbPreAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPreAll.CheckedChanged
        If Not StopRecursive Then
            StopRecursive = True
            If rbPreAll.Checked Then
                chkMove.Checked = False
                chkRiarmaVita.Checked = False
                chkMove.Enabled = False
                chkRiarmaVita.Enabled = False
                chkOption4.Checked = False
            End If
            StopRecursive = False

        End If
    End Sub

    ''' <summary>
    ''' Selecting rbVivo enables the two checkboxes again but leaves them unchecked; chkOption4 is
    ''' cleared in both cases.
    ''' </summary>
    Private Sub rbVivo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbVivo.CheckedChanged
        If Not StopRecursive Then
            StopRecursive = True
            If rbVivo.Checked Then
                chkMove.Enabled = True
                chkRiarmaVita.Enabled = True
                chkOption4.Checked = False

            End If
            StopRecursive = False

        End If
    End Sub

End Class
