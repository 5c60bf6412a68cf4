' Reads and writes a device's parameter block over a serial port, decodes a downloaded image of
' 32-byte event records into list rows, and updates form controls from any thread. The read and
' write buttons check the link, have ReadWriteData fill TxBuf and nDataTx, send the bytes through
' SerialPortLocal, set caseStatusIO, clear the matching done/OK flags and start a 2-second timer.
' MemoEvents and CopyEepromToMyObject take received byte buffers: the first copies blocks into
' ImageEvents and, on the last block, has ShowEvents decode it; the second unpacks fields into a
' clsEEPROM and shows them. The Wr/View/set helpers re-invoke themselves through a delegate on the
' control's UI thread when called from another thread.
Imports System.Text
Imports System.Threading
Imports System.Drawing.Color

Partial Public Class formBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only enables chkMove and chkRiarmaVita when the button becomes checked; unchecking leaves
    ''' both as they were.
    ''' </summary>
    Private Sub rbIndipendente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIndipendente.CheckedChanged

        ' StopRecursive is raised for the length of the handler, so any change event raised from
        ' inside it returns at once instead of re-entering.
        If StopRecursive Then
            Exit Sub
        End If
        StopRecursive = True
        If rbIndipendente.Checked Then
            chkMove.Enabled = True
            chkRiarmaVita.Enabled = True
        End If
        StopRecursive = False
    End Sub

    Private Sub btnReadEeprom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadEeprom.Click
        Dim myRW As ReadWriteData

        ' A failed link check disables upload and returns before anything is sent or any flag is
        ' touched.
        If CommCheck() = False Then
            DisableUpload()
            Exit Sub
        End If
        If connected = False Then
            btnSync_Click(sender, e)
        End If

        ' The flags are cleared before the request goes out, so the reply or timeout logic starts
        ' from a not-done state.
        ReadOK = False
        readDone = False
        myRW = New ReadWriteData
        ' ReadParameters fills TxBuf and sets nDataTx by reference; a count left at 0 means
        ' nothing is sent, though the timer below still starts.
        nDataTx = 0

        myRW.ReadParameters(downloadedPar, TxBuf, nDataTx, "EEPR", 1, 0)
        If nDataTx > 0 Then
            WrWarn("Richiesta di lettura parametri di collaudo")
            ' caseStatusIO is set to 10 before the bytes go out, so it already holds that value
            ' when any reply arrives.
            caseStatusIO = 10
            SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
        End If
        ' Writing stays disabled while this read is pending.
        btnWriteEeprom.Enabled = False
        ' TimerTORead fires 2000 ms after being enabled.
        TimerTORead.Interval = 2000

        TimerTORead.Enabled = True

        Dim t As New System.Timers.ElapsedEventHandler(AddressOf TimerTORead_Elapsed)
        AddHandler TimerTORead.Elapsed, t

    End Sub

#Region "invoke_graphic_control"

    ''' <summary>
    ''' Toggles the control's BackColor: OrangeRed becomes SteelBlue, and any other colour,
    ''' including the starting one, becomes OrangeRed. Members are reached late-bound through
    ''' Object, and every exception is swallowed.
    ''' </summary>
    Private Function ChangeColor(ByVal myObj As Object) As Boolean
        Try
            ' Off the UI thread the call is repeated on pnlTEST's thread through WrDelBkColor with
            ' the same argument, so the toggle runs exactly once.
            If pnlTEST.InvokeRequired Then
                Dim d As New WrDelBkColor(AddressOf ChangeColor)
                pnlTEST.Invoke(d, New Object() {myObj})
            Else
                Dim current As Color = myObj.BackColor

                If current = OrangeRed Then
                    myObj.BackColor = SteelBlue
                Else
                    myObj.BackColor = Color.OrangeRed
                End If
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Sets the Text of any control, marshalling through pnlMap's thread when needed; errors are
    ''' swallowed.
    ''' </summary>
    Private Function WrTxtBx(ByVal myObj As Object, ByVal msg As String) As Boolean
        Try
            If pnlMap.InvokeRequired Then
                Dim d As New dWrTxtBx(AddressOf WrTxtBx)
                pnlMap.Invoke(d, New Object() {myObj, msg})
            Else
                myObj.text = msg
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Same as WrTxtBx but marshals through pnlTEST's thread and the WrMyTxt delegate.
    ''' </summary>
    Private Function WrText(ByVal myObj As Object, ByVal msg As String) As Boolean
        Try
            If pnlTEST.InvokeRequired Then
                Dim d As New WrMyTxt(AddressOf WrText)
                pnlTEST.Invoke(d, New Object() {myObj, msg})
            Else
                myObj.text = msg
            End If
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Acts only on two controls: chkStocK gets Checked = ck, and pnlTEST is enabled whatever ck
    ''' is; any other object is left unchanged.
    ''' </summary>
    Private Function setTest(ByVal myobj As Object, ByVal ck As Boolean) As Boolean
        Try

            If pnlTEST.InvokeRequired Then
                Dim d As New setMyChk(AddressOf setTest)
                pnlTEST.Invoke(d, New Object() {myobj, ck})
            Else
                If myobj Is chkStocK Then
                    myobj.checked = ck

                End If
                If myobj Is pnlTEST Then
                    myobj.enabled = True
                End If

            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Shows or hides a control; hiding ProgressBar1 or ProgressBar2 also resets its Value to 0, so
    ''' the next showing starts empty.
    ''' </summary>
    Private Function View(ByVal myObj As Object, ByVal YesOrNot As Boolean) As Boolean
        Try
            ' ProgressBar1's thread is checked first, then ProgressBar2's; either one sends the
            ' call back through NotView.
            If ProgressBar1.InvokeRequired Then
                Dim d As New NotView(AddressOf View)
                ProgressBar1.Invoke(d, New Object() {myObj, YesOrNot})
            ElseIf ProgressBar2.InvokeRequired Then
                Dim d As New NotView(AddressOf View)
                ProgressBar2.Invoke(d, New Object() {myObj, YesOrNot})
            Else
                myObj.visible = YesOrNot
                If YesOrNot = False And (myObj Is ProgressBar1 Or myObj Is ProgressBar2) Then myObj.value = 0

            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' When val equals the bar's Maximum the bar jumps straight to it; any other val is ignored and
    ''' the bar advances by one Step. With Maximum 50, val 50 sets Value to 50, while val 12
    ''' performs a single step.
    ''' </summary>
    Private Function RefrProgBar(ByVal myObj As Object, ByVal val As Integer) As Boolean
        Try
            If ProgressBar1.InvokeRequired Then
                Dim d As New IncrPgb(AddressOf RefrProgBar)
                ProgressBar1.Invoke(d, New Object() {myObj, val})
            ElseIf ProgressBar2.InvokeRequired Then
                Dim d As New IncrPgb(AddressOf RefrProgBar)
                ProgressBar2.Invoke(d, New Object() {myObj, val})
            Else

                If val = myObj.maximum Then
                    myObj.value = val
                Else
                    myObj.performstep()
                End If
            End If
        Catch ex As Exception

        End Try
    End Function

#End Region

    ''' <summary>
    ''' Copies nloop records of 32 bytes each from buf, starting at ofsdata, into ImageEvents at
    ''' record index start. With start 40 and nloop 40, bytes go to ImageEvents(1280) through
    ''' ImageEvents(2559).
    ''' </summary>
    Private Function MemoEvents(ByRef buf() As Byte, ByRef ImageEvents As Byte(), ByVal ofsdata As Integer, ByVal start As Integer, ByVal nloop As Integer, ByVal Last As Boolean) As Boolean

        Dim ixLoop As Integer
        Dim offs As Integer
        offs = start * 32
        Dim lenBuf As Integer = nloop * 32

        ' buf must be exactly nloop*32 + 21 bytes long; with nloop 40 that is 1301. Any other
        ' length returns False and copies nothing.
        If buf.Length <> lenBuf + 21 Then
            Return False
        End If

        For ixLoop = 0 To lenBuf - 1
            ImageEvents(offs + ixLoop) = buf(ofsdata + ixLoop)

        Next
        ' Only the call marked Last triggers decoding, so ImageEvents must hold every record up to
        ' myEVENTS.EndIndx by then.
        If Last Then
            ShowEvents()

        End If
        Return True
    End Function

    ''' <summary>
    ''' Decodes records 0 to myEVENTS.EndIndx-1 of ImageEvents into sixteen-column list rows. Bytes
    ''' 0-1 pick the event name, byte 2 holds flags and a level, bytes 3-4 a flag word and counter,
    ''' bytes 5-12 four 16-bit values, and bytes 13-17, 19-22, 24-28 and 29-31 packed decimal
    ''' digits.
    ''' </summary>
    Private Function ShowEvents() As Boolean
        Dim ixx, ixImg, ixEnd, j, mybyte As Integer
        Dim MyBuf(12) As Byte
        Dim temp As Double
        Dim strevento(15) As String
        Dim itmX As ListViewItem

        ' The progress bar is hidden and reset before decoding starts.
        View(ProgressBar2, False)

        Dim chkEvent As Integer
        'Copio tutto in un array di transito... e lo spacchetto
        For ixx = 0 To myEVENTS.EndIndx - 1
            ixImg = ixx * 32
            'carico la stringa evento
            strevento(0) = (ixx + 1).ToString
            ' chkEvent is the number of set bits in bytes 0 and 1: none marks a STARTUP record,
            ' exactly one names the event, and two or more skip the record with no row added.
            chkEvent = chkOnlyOneEvent(ixImg)
            If chkEvent = 0 Then
                strevento(2) = "STARTUP"
            ElseIf chkEvent = 1 Then
                ' Bits of byte 1 are tested before those of byte 0; since exactly one bit is set
                ' across both bytes, only one of these assignments takes effect.
                If ImageEvents(ixImg + 1) And &H1 Then strevento(2) = "Login"
                If ImageEvents(ixImg + 1) And &H2 Then strevento(2) = "Logout"
                If ImageEvents(ixImg + 1) And &H4 Then strevento(2) = "SOS"
                If ImageEvents(ixImg + 1) And &H8 Then strevento(2) = "Start Timer"
                If ImageEvents(ixImg + 1) And &H10 Then strevento(2) = "Riarmo Timer"
                If ImageEvents(ixImg + 1) And &H20 Then strevento(2) = "Fine Preallarme"
                If ImageEvents(ixImg + 1) And &H40 Then strevento(2) = "Posizione"
                If ImageEvents(ixImg + 1) And &H80 Then strevento(2) = "Test"

                If ImageEvents(ixImg) And &H8 Then strevento(2) = "LOW BATT"
                If ImageEvents(ixImg) And &H0 Then strevento(2) = "STANDBY"
                If ImageEvents(ixImg) And &H10 Then strevento(2) = "Park OFF"
                If ImageEvents(ixImg) And &H40 Then strevento(2) = "Park ON"
                If ImageEvents(ixImg) And &H20 Then strevento(2) = "ALLARME PARK"
                If ImageEvents(ixImg) And &H1 Then strevento(2) = "FUORI AREA!"
                If ImageEvents(ixImg) And &H2 Then strevento(2) = "Rientro In Area"
                If ImageEvents(ixImg) And &H4 Then strevento(2) = "UOMO A TERRA O IMMOBILE"
                If ImageEvents(ixImg) And &H80 Then strevento(2) = "TIME OUT TIMER"

            Else
                Continue For

            End If

            ' Here chkEvent is 0 or 1, so only STARTUP records get "---" for time and raw digits.
            If chkEvent > 0 Then 'skip DUMMY EVENTI START UP se non coerenti
                strevento(1) = "0"
                Dim bufInv(10) As Byte
                ' Ten packed decimal digits from bytes 13-17 followed by six zeros. Digits
                ' 1234567890 give 1234567890000000, and dividing by 1000 gives 1234567890000 ms,
                ' so the ten digits count seconds from 1970.
                strevento(15) = ((ImageEvents(ixImg + 13) And &HF0) >> 4).ToString & _
                    (ImageEvents(ixImg + 13) And &HF).ToString & _
                    ((ImageEvents(ixImg + 14) And &HF0) >> 4).ToString & _
                    (ImageEvents(ixImg + 14) And &HF).ToString & _
                    ((ImageEvents(ixImg + 15) And &HF0) >> 4).ToString & _
                    (ImageEvents(ixImg + 15) And &HF).ToString & _
                    ((ImageEvents(ixImg + 16) And &HF0) >> 4).ToString & _
                    (ImageEvents(ixImg + 16) And &HF).ToString & _
                    ((ImageEvents(ixImg + 17) And &HF0) >> 4).ToString & _
                    (ImageEvents(ixImg + 17) And &HF).ToString & "000000"

                Try
                    ' If parsing or the date step throws, column 1 keeps "0" and the record is
                    ' still listed.
                    temp = Convert.ToInt64(strevento(15)) / 1000
                    strevento(1) = New Date(1970, 1, 1).AddMilliseconds(temp).ToLocalTime
                Catch ex As Exception
                    ixImg = ixImg
                End Try
            Else
                strevento(1) = "---"
                strevento(15) = "---"
            End If

            ' Each nibble plus &H30 becomes an ASCII digit; nibble 10 gives 58 (':'), which the
            ' loop below turns into 44 (','). Bytes 45, A6, 12, 34 produce "45,612340", with the
            ' '0' from MyBuf(8) at the end.
            MyBuf(0) = (((ImageEvents(ixImg + 19) And &HF0) >> 4) + &H30)
            MyBuf(1) = ((ImageEvents(ixImg + 19) And &HF) + &H30)
            MyBuf(2) = (((ImageEvents(ixImg + 20) And &HF0) >> 4) + &H30)
            MyBuf(3) = ((ImageEvents(ixImg + 20) And &HF) + &H30)
            MyBuf(4) = (((ImageEvents(ixImg + 21) And &HF0) >> 4) + &H30)
            MyBuf(5) = ((ImageEvents(ixImg + 21) And &HF) + &H30)
            MyBuf(6) = (((ImageEvents(ixImg + 22) And &HF0) >> 4) + &H30)
            MyBuf(7) = ((ImageEvents(ixImg + 22) And &HF) + &H30)
            MyBuf(8) = &H30
            MyBuf(9) = 0
            For j = 0 To 8
                If MyBuf(j) = 58 Then MyBuf(j) = 44
            Next
            ' Each text ends at its terminating zero; MyBuf is longer and keeps older digits after it.
            strevento(3) = Encoding.UTF8.GetString(MyBuf).Split(ChrW(0))(0)

            ' Ten digits from bytes 24-28; MyBuf(10) ends the text after them.
            MyBuf(0) = (((ImageEvents(ixImg + 24) And &HF0) >> 4) + &H30)
            MyBuf(1) = ((ImageEvents(ixImg + 24) And &HF) + &H30)
            MyBuf(2) = (((ImageEvents(ixImg + 25) And &HF0) >> 4) + &H30)
            MyBuf(3) = ((ImageEvents(ixImg + 25) And &HF) + &H30)
            MyBuf(4) = (((ImageEvents(ixImg + 26) And &HF0) >> 4) + &H30)
            MyBuf(5) = ((ImageEvents(ixImg + 26) And &HF) + &H30)
            MyBuf(6) = (((ImageEvents(ixImg + 27) And &HF0) >> 4) + &H30)
            MyBuf(7) = ((ImageEvents(ixImg + 27) And &HF) + &H30)
            MyBuf(8) = (((ImageEvents(ixImg + 28) And &HF0) >> 4) + &H30)
            MyBuf(9) = ((ImageEvents(ixImg + 28) And &HF) + &H30)
            MyBuf(10) = 0
            For j = 0 To 9
                If MyBuf(j) = 58 Then MyBuf(j) = 44
            Next


            strevento(4) = Encoding.UTF8.GetString(MyBuf).Split(ChrW(0))(0)

            ' Byte 2 carries three yes/no flags (&H20, &H40 and &H8 feed columns 6, 13 and 11) and
            ' a 3-bit level in its low bits.
            strevento(6) = "NO"
            If (ImageEvents(ixImg + 2) And &H20) Then
                strevento(6) = "SI"
            End If
            strevento(13) = "NO"
            If (ImageEvents(ixImg + 2) And &H40) Then
                strevento(13) = "SI"
            End If
            strevento(11) = "NO"
            If (ImageEvents(ixImg + 2) And &H8) Then
                strevento(11) = "SI"
            End If
            Dim idx As Integer
            idx = ImageEvents(ixImg + 2) And &H7
            strevento(12) = LevelCampo(idx)

            Const deltaEvt As Integer = &H3

            ' Bytes 3-4 are read as one UInt16 in the machine's byte order, little-endian on usual
            ' Windows hosts. Bytes 05 80 give &H8005: a "Posizione" event is renamed, and column
            ' 14 shows 5.
            ixEnd = ixImg + deltaEvt
            Array.Copy(ImageEvents, ixEnd, MyBuf, 0, 2)
            mybyte = BitConverter.ToUInt16(MyBuf, 0)

            If ((mybyte And &H8000) > 0) AndAlso (strevento(2) = "Posizione") Then
                strevento(2) = "Permanenza Allarme"
            End If
            If ((mybyte And &H4000) > 0) Then
                strevento(2) = strevento(2) & " - Controlli Attivati"
            End If
            If ((mybyte And &H2000) > 0) Then
                strevento(2) = strevento(2) & " - Controlli Disattivati"
            End If
            ' The top three bits have been used as flags; only the low 13 bits, 0 to 8191, are
            ' shown as a number.
            mybyte = mybyte And &H1FFF
            strevento(14) = mybyte.ToString


            ' Six digits from bytes 29-31, converted the same way as above.
            MyBuf(0) = (((ImageEvents(ixImg + 29) And &HF0) >> 4) + &H30)
            MyBuf(1) = ((ImageEvents(ixImg + 29) And &HF) + &H30)
            MyBuf(2) = (((ImageEvents(ixImg + 30) And &HF0) >> 4) + &H30)
            MyBuf(3) = ((ImageEvents(ixImg + 30) And &HF) + &H30)
            MyBuf(4) = (((ImageEvents(ixImg + 31) And &HF0) >> 4) + &H30)
            MyBuf(5) = ((ImageEvents(ixImg + 31) And &HF) + &H30)
            MyBuf(6) = 0
            For j = 0 To 5
                If MyBuf(j) = 58 Then MyBuf(j) = 44
            Next
            strevento(5) = Encoding.UTF8.GetString(MyBuf).Split(ChrW(0))(0)

            MyBuf(0) = ImageEvents(ixImg + 5)
            MyBuf(1) = ImageEvents(ixImg + 6)
            ' Bytes 5-6 and 7-8 are taken high byte first and shown in lowercase hex without
            ' leading zeros, so 00 1F gives "1f".
            mybyte = CUShort(MyBuf(0)) * 256 + MyBuf(1)
            strevento(7) = Convert.ToString(mybyte, 16)

            MyBuf(0) = ImageEvents(ixImg + 7)
            MyBuf(1) = ImageEvents(ixImg + 8)
            mybyte = CUShort(MyBuf(0)) * 256 + MyBuf(1)
            strevento(8) = Convert.ToString(mybyte, 16)

            MyBuf(0) = ImageEvents(ixImg + 9)
            MyBuf(1) = ImageEvents(ixImg + 10)
            ' Bytes 9-10 and 11-12 are taken low byte first and shown in decimal, so 10 02 gives
            ' 528.
            mybyte = CUShort(MyBuf(1)) * 256 + MyBuf(0)
            strevento(9) = mybyte.ToString

            MyBuf(0) = ImageEvents(ixImg + 11)
            MyBuf(1) = ImageEvents(ixImg + 12)
            mybyte = CUShort(MyBuf(1)) * 256 + MyBuf(0)
            strevento(10) = mybyte.ToString

            itmX = New ListViewItem(strevento)
            WrLswEvent(itmX)

        Next

        ' After the loop ixx is one past its last value, so txtLast shows EndIndx, or 0 when there
        ' were no records.
        WrTxtBx(txtFirst, "1")
        WrTxtBx(txtLast, ixx.ToString)

    End Function

    ''' <summary>
    ''' Turns the 3-bit level from byte 2 into a range label; the caller's &amp;H7 mask keeps input
    ''' in 0-7, and anything else gives "-".
    ''' </summary>
    Private Function LevelCampo(ByVal Campo As Integer) As String
        If Campo = 0 Then
            Return "** < 4"
        ElseIf Campo = 7 Then
            Return "26..31"
        ElseIf Campo = 6 Then
            Return "22..25"
        ElseIf Campo = 5 Then
            Return "18..21"
        ElseIf Campo = 4 Then
            Return "14..17"
        ElseIf Campo = 3 Then
            Return "10..13"
        ElseIf Campo = 2 Then
            Return "7..9"
        ElseIf Campo = 1 Then
            Return "4..6"
        Else
            Return "-"
        End If
    End Function

    ''' <summary>
    ''' Counts set bits in ImageEvents(ofs) and ImageEvents(ofs+1), giving 0 to 16; K walks 1, 2, 4
    ''' and so on up to 128 for each byte. Bytes 08 00 give 1.
    ''' </summary>
    Private Function chkOnlyOneEvent(ByVal ofs As Integer) As Integer
        Dim n1 As Integer = 0
        Dim ix As Integer = 0
        Dim K As Integer = 1
        For ix = 0 To 7
            If K And ImageEvents(ofs) Then
                n1 += 1
            End If
            K = K * 2
        Next
        K = 1
        For ix = 0 To 7
            If K And ImageEvents(ofs + 1) Then
                n1 += 1
            End If
            K = K * 2
        Next
        If n1 > 1 Then
            n1 = n1
        End If
        Return n1
    End Function

    ''' <summary>
    ''' Has no body, so calling it leaves the list order unchanged.
    ''' </summary>
    Sub lswColumnSort(ByVal ListViewControl As ListView, ByVal Column As ColumnHeader)

    End Sub

#Region "COLLAUDO"

    ''' <summary>
    ''' Unpacks 102 bytes from buf, starting at ixsource, into clsPar: twelve 2-byte fields in
    ''' machine byte order, 14 skipped bytes and 64 Dummy bytes. Then shows the values through
    ''' WrText, so it may run off the UI thread. An index past the end throws and returns False,
    ''' leaving fields read so far already set.
    ''' </summary>
    Private Function CopyEepromToMyObject(ByRef buf() As Byte, ByRef clsPar As clsEEPROM, ByVal ixsource As Integer) As Boolean
        'Deve leggere begin
        Dim ixDum As Integer = 0
        Dim ok As Boolean
        With clsPar
            Try
                ' Only the first two bytes of b are used for each field.
                Dim b(4) As Byte
                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .CalibraFRC = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .AdjustTEMP = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .AdjustVBATT = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .OneStepVBATT = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .LowBATT = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .AlertBATT = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .DeadBATT = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .RestoreBATT = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .Prescaler = BitConverter.ToUInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .Stocked = BitConverter.ToUInt16(b, 0)


                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                ' SyncSec is read as signed, so values range from -32768 to 32767.
                .SyncSec = BitConverter.ToInt16(b, 0)

                Array.Copy(buf, ixsource, b, 0, 2)
                ixsource += 2
                .TIMECAR = BitConverter.ToUInt16(b, 0)

                ' 14 bytes between TIMECAR and the Dummy block are skipped.
                ixsource += &HE
                For ixDum = 0 To 63
                    .Dummy(ixDum) = buf(ixsource)
                    ixsource += 1

                Next
                'Fine
                WrText(lblEeprom, "Parametri eeprom")
                WrText(txtp1, .CalibraFRC.ToString)
                WrText(txtp2, .AdjustTEMP.ToString)
                WrText(txtp3, .AdjustVBATT.ToString)
                WrText(txtp4, .OneStepVBATT.ToString)
                WrText(txtp5, .LowBATT.ToString)
                WrText(txtp6, .AlertBATT.ToString)
                WrText(txtp7, .DeadBATT.ToString)
                WrText(txtp8, .RestoreBATT.ToString)
                WrText(txtp9, .Prescaler.ToString)
                WrText(txtp10, .Stocked.ToString)

                WrText(txtP11, .SyncSec.ToString)

                WrText(txtEndCar, .TIMECAR.ToString)

                ' chkStocK is checked only when Stocked equals 36; the method returns True
                ' whatever setTest returns.
                ok = False
                If .Stocked = 36 Then ok = True
                ok = setTest(chkStocK, ok)
                Return True
            Catch ex As Exception

                Return False
            End Try
        End With
    End Function

    ''' <summary>
    ''' Parses the boxes into changedEEPROM, builds the write frame with ReadWriteData, sends it and
    ''' starts a 2-second timer, much like the read path.
    ''' </summary>
    Private Sub btnWriteEeprom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteEeprom.Click
        'Deve Scrivere
        Dim ok As Boolean = CommCheck()

        If ok = False Then
            DisableUpload()
            Exit Sub
        End If
        With changedEEPROM

            Try
                .CalibraFRC = CUShort(txtp1.Text)

                .AdjustTEMP = CUShort(txtp2.Text)

                .AdjustVBATT = CUShort(txtp3.Text)

                .OneStepVBATT = CUShort(txtp4.Text)

                .LowBATT = CUShort(txtp5.Text)

                .AlertBATT = CUShort(txtp6.Text)

                .DeadBATT = CUShort(txtp7.Text)

                .RestoreBATT = CUShort(txtp8.Text)

                .Prescaler = CUShort(txtp9.Text)

                ' The checkbox decides Stocked: 36 when checked, else 0, and that value overwrites
                ' txtp10 before it is parsed.
                If chkStocK.Checked Then
                    txtp10.Text = 36
                Else
                    txtp10.Text = 0
                End If

                .Stocked = CUShort(txtp10.Text)

                ' A box that is empty, non-numeric or outside its range makes the conversion throw,
                ' which clears ok and stops the write. SyncSec is signed, as it is read.
                .SyncSec = CShort(txtP11.Text)

                .TIMECAR = CUShort(txtEndCar.Text)

                Dim ixDum As Integer
                ' Dummy bytes are copied from downloadedEEPROM, so bytes with no box are sent back
                ' as last read.
                For ixDum = 0 To 63
                    .Dummy(ixDum) = downloadedEEPROM.Dummy(ixDum)
                Next

            Catch ex As Exception

                ok = False

            End Try
        End With

        ' Fields converted before a failing box keep their new values in changedEEPROM.
        If ok = False Then
            WrWarn("Scrittura EEPROM non consentita." & vbCrLf & "Ricontrollare i valori programmati!")
            Exit Sub
        End If
        WrWarn("Scrittura nuovi parametri di collaudo in corso." & vbCrLf & "...attendere...")
        Dim myRW As ReadWriteData
        myRW = New ReadWriteData
        nDataTx = 0

        ' Sending depends only on nDataTx; the result stored in ok is not checked again.
        ok = myRW.WriteEEPROM(changedEEPROM, TxBuf, nDataTx)
        If nDataTx > 0 Then
            SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
            caseStatusIO = 11
        End If
        ' Flags are cleared and the timer armed after the bytes have gone out.
        WriteOK = False
        writeDone = False
        TimerWrParam.Interval = 2000
        TimerWrParam.Enabled = True

        Dim t1 As New System.Timers.ElapsedEventHandler(AddressOf TimerWrParam_Elapsed)
        AddHandler TimerWrParam.Elapsed, t1
    End Sub

    ''' <summary>
    ''' After confirmation, refills the boxes from downloadedEEPROM when eepromReaded is set,
    ''' otherwise from the defaults; txtEndCar is left unchanged on both paths.
    ''' </summary>
    Private Sub btnOriginal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOriginal.Click
        Dim Msg As MsgBoxResult = MsgBox("Tutte le nuove impostazioni saranno annullate" & vbCrLf & vbCrLf & "Confermi?", MsgBoxStyle.YesNo, "Attenzione")
        If Msg = MsgBoxResult.No Then Exit Sub

        If eepromReaded = True Then
            Dim dwlE As clsEEPROM = downloadedEEPROM
            lblEeprom.Text = "Parametri per eeprom"
            txtp1.Text = dwlE.CalibraFRC.ToString
            txtp2.Text = dwlE.AdjustTEMP.ToString
            txtp3.Text = dwlE.AdjustVBATT.ToString
            txtp4.Text = dwlE.OneStepVBATT.ToString
            txtp5.Text = dwlE.LowBATT.ToString
            txtp6.Text = dwlE.AlertBATT.ToString
            txtp7.Text = dwlE.DeadBATT.ToString
            txtp8.Text = dwlE.RestoreBATT.ToString
            txtp9.Text = dwlE.Prescaler.ToString
            ' As when reading, the box is checked only for Stocked equal to 36.
            If dwlE.Stocked = 36 Then
                chkStocK.Checked = True
            Else
                chkStocK.Checked = False
            End If

            txtp10.Text = dwlE.Stocked.ToString
            txtP11.Text = dwlE.SyncSec.ToString
            ' This clears only the local variable; downloadedEEPROM is unaffected.
            dwlE = Nothing
        Else
            Dim rv As Integer = DisplayDefaultEeprom()
        End If

    End Sub

    ''' <summary>
    ''' Fills the boxes from defaultEEPROM and checks chkStocK whatever .Stocked holds. Controls are
    ''' set directly, so it must run on the UI thread.
    ''' </summary>
    Public Function DisplayDefaultEeprom() As Boolean

        With defaultEEPROM
            txtp1.Text = .CalibraFRC.ToString
            txtp2.Text = .AdjustTEMP.ToString
            txtp3.Text = .AdjustVBATT.ToString
            txtp4.Text = .OneStepVBATT.ToString
            txtp5.Text = .LowBATT.ToString
            txtp6.Text = .AlertBATT.ToString
            txtp7.Text = .DeadBATT.ToString
            txtp8.Text = .RestoreBATT.ToString
            txtp9.Text = .Prescaler.ToString
            txtp10.Text = .Stocked.ToString
            chkStocK.Checked = True
            txtP11.Text = .SyncSec.ToString

        End With

    End Function

#End Region


    Private Sub GroupBox15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox15.Enter

    End Sub

    Private Sub GroupBox12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox12.Enter

    End Sub

#Region "Tests"

    Private Sub btnCheckLed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckLed.Click
        AboutBox2.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        AboutBox3.ShowDialog()

    End Sub

#End Region


    ''' <summary>
    ''' Returns the MD5 of the string's ASCII bytes as 32 lowercase hex characters, two per hash
    ''' byte; characters outside ASCII encode as '?' before hashing.
    ''' </summary>
    Private Function StringToMD5(ByVal content As String) As String
        Dim md5Hash As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim byteHash() As Byte
        byteHash = System.Text.Encoding.ASCII.GetBytes(content)
        'A previous encoding is needed depending of the content of the string
        byteHash = md5Hash.ComputeHash(byteHash)
        Dim result As String = Nothing
        For Each b As Byte In byteHash
            'byte to hex
            result += b.ToString("x2")
        Next
        Return result
    End Function

    Private Sub btnReadImei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadImei.Click
        ' The box is emptied before the request, so it shows nothing until a new value is written
        ' into it.
        txtImeiModem.Text = ""
        ReadParameters(0)
    End Sub

    Private Sub btnReadEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadEvents.Click
        If connected = False Then Exit Sub
        If CommCheck() = False Then
            Exit Sub
        End If
        ' The requested count is capped at 1016 in the box itself, so the cap is visible to the
        ' user.
        If CInt(txtNumEvents.Text) > 1016 Then txtNumEvents.Text = "1016"
        lswLog.Visible = False
        lswMyEv.Visible = True

        lswMyEv.Items.Clear()

        rbEv.Checked = True
        ' Reading always starts at record 0 and ends at the count from the box.
        myEVENTS.NumBlock = 40
        myEVENTS.StartIndx = 0
        myEVENTS.EndIndx = CInt(txtNumEvents.Text)
        ' Integer division by "/" is rounded on assignment, so 1016 gives 508 and 5 gives 2 (2.5
        ' rounds to even).
        ProgressBar2.Maximum = myEVENTS.EndIndx / 2
        ' Value starts at 1, or at 0 when Maximum is 0, so it stays within range.
        ProgressBar2.Value = Math.Min(1, ProgressBar2.Maximum)
        View(ProgressBar2, True)

        ' ReadEvents is called only after the list is cleared and the bar is shown.
        ReadEvents()

    End Sub


End Class
