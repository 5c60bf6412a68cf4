' Handles the parameter form's serial traffic: closing the ports on exit, opening the debug
' monitor, and reading or writing parameter banks and the IMEI over the local port. Read and write
' requests encode a frame into TxBuf, send it, record the pending operation in caseStatusIO, then
' arm a timer whose Elapsed handler checks ReadOK or WriteOK and either reports failure, retries
' the write or re-enables the buttons. A write is allowed only after a successful read while
' connected. Button state changes go through EnableUpload and DisableUpload, which marshal to the
' UI thread when called from the timer callbacks.
Imports System
Imports System.Threading.Thread
Imports System.Windows.Forms



Partial Public Class formBase
      Inherits System.Windows.Forms.Form






      Private Sub formBasePkt_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

            ' Both ports are closed before preferences are saved, and evCloseBase is raised last,
            ' after all local cleanup is done.
            SerialPortLocal.CloseComPort(SerialPortLocal.SelectedPort)
            SerialPortGsm.CloseComPort(SerialPortGsm.SelectedPort)

            SavePreferences()

            RaiseEvent evCloseBase()
      End Sub

      '****************************
      'apertura Schermata di Debug
      '****************************
      Private Sub tsmnu_openMonitor_Click(sender As Object, e As EventArgs) Handles tsmnu_openMonitor.Click

            ' The monitor opens only in debug mode. A live instance is brought forward; a disposed
            ' one is recreated beside this form (Left 100, Width 800 gives Left 902); if none was
            ' ever made it opens at the default position.
            If myDEBUG = True Then
                  If Not IsNothing(evMonitor) Then
                        If evMonitor.IsDisposed = False Then
                              'lo è già lanciato ....allora lo evidenzio
                              evMonitor.Show()
                              evMonitor.BringToFront()
                              Exit Sub
                        Else
                              evMonitor = New formSerialMonitor()
                              evMonitor.WindowState = FormWindowState.Normal
                              evMonitor.Left = Me.Left + Me.Width + 2
                              evMonitor.Top = Me.Top
                              evMonitor.Show()
                        End If
                  Else
                        evMonitor = New formSerialMonitor()
                        evMonitor.Show()
                  End If

            End If

      End Sub

      ''' <summary>
      ''' With store True, the four buttons' visibility is saved in enabArray slots 0 to 3 and the
      ''' buttons are hidden; with store False the saved values are restored. A store must come
      ''' before its restore, and a second store in between would save the hidden state.
      ''' </summary>
      Private Function StoreRestoreEnabled(ByVal store As Boolean) As Boolean

            If store = True Then
                  enabArray(0) = btnConfirm.Visible
                  enabArray(1) = btnCancel.Visible
                  enabArray(2) = btnRead.Visible
                  enabArray(3) = btnWrite.Visible

                  btnConfirm.Visible = False
                  btnCancel.Visible = False
                  btnRead.Visible = False
                  btnWrite.Visible = False
            Else
                  btnConfirm.Visible = enabArray(0)
                  btnCancel.Visible = enabArray(1)
                  btnRead.Visible = enabArray(2)
                  btnWrite.Visible = enabArray(3)
            End If


      End Function

      Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click
            Dim idx As Integer


            idx = TabControl1.SelectedIndex



      End Sub

      Private Function CommCheck() As Boolean

            ' Fails with a warning when Mix.CheckCommOpen reports no open connection for the
            ' remote and local flags.
            If Mix.CheckCommOpen(remote, localComOpen) = False Then
                  WrWarn("Collegamento impossibile: non c'è nessuna COM aperta!")
                  Return False
            Else
                  Return True
            End If

      End Function

      Private Sub btnSync_Click(sender As Object, e As EventArgs)

            ' When a connection exists but no serial session yet, a parameter read is started,
            ' which also opens the way to writing.
            If CommCheck() = False Then
                  DisableUpload()
                  Exit Sub
            End If

            If connected = False Then
                  'non sono connesso via porta seriale: forzo ora...allora prima leggo i parametri
                  btnRead_Click(sender, e)
            End If

      End Sub

      Private Sub EnableUpload()

            ' The Enab delegate re-enters this method on the button's UI thread, so timer
            ' callbacks can call it safely.
            If btnWrite.InvokeRequired = True Then
                  Dim d As New Enab(AddressOf EnableUpload)
                  Me.btnWrite.Invoke(d)
            Else
                  ' Both Read and Write are enabled here, while DisableUpload turns off only
                  ' Write.
                  btnWrite.Enabled = True
                  btnRead.Enabled = True
                  btnWrite.FlatAppearance.BorderColor = Color.OrangeRed    'abilitazione visuale al lavoro
            End If

      End Sub

      Private Sub DisableUpload()

            If btnWrite.InvokeRequired = True Then
                  Dim d As New Enab(AddressOf DisableUpload)
                  Me.btnWrite.Invoke(d)
            Else
                  btnWrite.Enabled = False
                  btnWrite.FlatAppearance.BorderColor = Color.Gainsboro    'disabilitazione visuale al lavoro
            End If

      End Sub


      Private Sub StopTranspLoop()
            Dim s As String = ""

            s = "ST" & vbCrLf
            ' The command actually sent is the "SL" string through WriteLine.
            Dim buff As Byte() = New Byte(s.Length - 1) {}
            s = "SL" & vbCrLf
            Mix.DefaultStringToByte(s, buff)
            SerialPortLocal.WriteLine(s)

      End Sub

      Private Sub ReadParamFlash2()

            ' Reads bank 2 through the same path as the Read button.
            ReadParameters(2)

      End Sub

      Private Sub btnRead_Click(sender As Object, e As EventArgs) Handles btnRead.Click

            ' Read stays disabled until the read timer's callback calls EnableUpload.
            If ReadParameters(1) = True Then
                  btnRead.Enabled = False    'rimettere il blocco
            End If

            lblRiscrivi.Visible = False
            txtConfermaPin.Visible = False
            btnConferma.Visible = False

            btnValidaValore.Visible = False

      End Sub

      Public Function ReadParameters(ByVal banco As Integer) As Boolean

            If CommCheck() = False Then
                  DisableUpload()
                  Return False
            End If


            ReadOK = False
            readDone = False

            Dim Read As New ReadWriteData
            nDataTx = 0
            ' Banks 1 and 2 ask for "PARA"; any other number asks for "IMEI". For banco 3 the
            ' state becomes 12.
            If banco = 1 Or banco = 2 Then
                  Read.ReadParameters(downloadedPar, TxBuf, nDataTx, "PARA", banco, 0)
            Else
                  Read.ReadParameters(downloadedPar, TxBuf, nDataTx, "IMEI", banco, 0)
            End If
            ' Nothing is sent and no state is set when the encoder produced no bytes, but the
            ' timeout still runs.
            If nDataTx > 0 Then
                  If banco = 1 Or banco = 2 Then
                        WrWarn("Richiesta di lettura parametri")
                  Else
                        WrWarn("Richiesta di lettura IMEI")
                  End If
                  If banco = 1 Then
                        caseStatusIO = 2
                  ElseIf banco = 2 Then
                        caseStatusIO = 3
                  Else
                        caseStatusIO = 12
                  End If
                  SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
            End If


            ' The reply handling must set ReadOK within 2000 ms, or the callback reports the read
            ' as failed.
            TimerTORead.Interval = 2000
            TimerTORead.Enabled = True
            AddHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed

            Return True

      End Function

      Private Sub TimerTORead_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)

            ' The handler detaches itself, so each armed read produces one check.
            RemoveHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed

            If ReadOK = False Then
                  WrWarn("LETTURA FALLITA!" & vbCrLf & "Controllare la connessione con il Pocket !")
                  View(ProgressBar2, False)
            End If
            ' Pending state returns to 0 whether the read succeeded or not.
            caseStatusIO = 0
            EnableUpload()

      End Sub


      Private Sub WriteParamFlash2()

            WriteParameters(2)

      End Sub
      Private Sub btnWrite_Click(sender As Object, e As EventArgs) Handles btnWrite.Click

            ' Writing needs both a completed read and an active connection.
            If ReadOK = False Or connected = False Then
                  WrWarn("Scrittura parametri non consentita." & vbCrLf & "Prima occorre effettuare la lettura generale.")
                  Exit Sub
            End If

            If ConfermaValori() = False Then    'se il valore del quarzo non combacia ...non scrivo
                  WrWarn("Scrittura parametri non consentita." & vbCrLf & "Ricontrollare i valori programmati!")
                  Exit Sub
            End If

            ' WrRetry of 3 allows up to three resends after the first attempt.
            btnWrite.Enabled = False
            WrRetry = 3
            WriteParameters(1)

            btnValidaValore.Visible = False

      End Sub

      Private Function WriteParameters(banco As Integer) As Boolean

            If CommCheck() = False Then
                  DisableUpload()
                  Exit Function
            End If

            WrWarn("Scrittura nuovi parametri in corso." & vbCrLf & "...attendere...")


            Dim write As New ReadWriteData
            nDataTx = 0
            ' PARIOT selects the IoT frame encoder for the changed parameters.
            If PARIOT = True Then
                  write.WriteParIoT(changedPar, TxBuf, nDataTx, banco)
            Else
                  write.WriteParameters(changedPar, TxBuf, nDataTx, banco)
            End If
            If nDataTx > 0 Then
                  SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
                  If banco = 1 Then
                        ' Only bank-1 frames are copied into tmpBuf, which must hold at least
                        ' nDataTx bytes.
                        For i As Integer = 0 To nDataTx - 1
                              tmpBuf(i) = TxBuf(i)
                        Next
                        caseStatusIO = 6
                  Else
                        caseStatusIO = 7
                  End If
            End If

            ' WriteOK and writeDone are reset after sending, and each retry resets them again.
            WriteOK = False
            writeDone = False


            TimerWrParam.Interval = 5000
            TimerWrParam.Enabled = True
            ' Removing before adding keeps exactly one subscription when a retry re-arms the
            ' timer.
            RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
            AddHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed

      End Function

      Private Sub TimerWrParam_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs)

            RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed

            ' The write is abandoned with a cleared warning when the read state is lost, the link
            ' drops or the pending state has already gone back to 0.
            If ReadOK = False Or connected = False Or caseStatusIO = 0 Then
                  caseStatusIO = 0
                  EnableUpload()
                  WriteOK = False
                  WrWarn("")
                  Exit Sub
            End If

            ' Retries resend the same bank as the pending write (state 7 means bank 2).
            If WriteOK = False Then
                  ' Trace: WrRetry 3 gives resends at 2, 1 and 0; the next timeout with WrRetry 0
                  ' only re-enables the buttons. When WriteOK is already True nothing more happens
                  ' here.
                  If WrRetry > 0 Then
                        WrRetry -= 1
                        If caseStatusIO = 7 Then
                              WriteParameters(2)
                        Else
                              WriteParameters(1)
                        End If
                  Else
                        EnableUpload()
                  End If
            End If


      End Sub

      Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click

            ' StopRecursive stays True only while the three checkboxes are cleared and is False
            ' again before ConfermaValori runs.
            StopRecursive = True
            chkMove.Checked = False
            chkRiarmaVita.Checked = False
            chkNoLed.Checked = False

            StopRecursive = False
            ConfermaValori()
      End Sub

      Public Function ScanQuarzo(ByVal ft As UInt32) As UInt32
            Dim i As Integer

            'ricerca quarzo che va bene e conseguente generazione controlWord
            For i = 0 To myF.nfItem - 1
                  ' Entries 0 to nfItem-1 are checked with inclusive bounds, and the first match
                  ' returns the same constant whatever the entry. With fMin 1000 and fMax 2000, ft
                  ' 1500 matches and ft 2500 does not.
                  If ft >= myF.myTab(i).fMin And ft <= myF.myTab(i).fMax Then

                        Return Convert.ToUInt32(2147483648)

                  End If
            Next
            ' A frequency outside every range gives 0.
            Return 0

      End Function

End Class
