''' <summary>
''' Drives the main window and the serial monitor through Programma; in all tests but the first, a
''' Dispositivo sits on the other end of the line, and its output, Uscita, lists each request it
''' received. The first test checks that the production page and the monitor menu appear only after
''' Programma.Sblocca and not after a wrong password. The other tests follow a fixed order: open the
''' port, read the parameters, unlock, then send commands and look for the replies in the window,
''' the monitor and the device's output. Replies come after the click returns, so every check on
''' them waits through Programma.Attendi.
''' </summary>
Public Class ComandiTest

    <Fact>
    Public Sub LaProduzioneSiSbloccaSoloConLaPassword()
        Using p As New Programma
            p.Ui(Sub()
                     p.Form.txtMyPassword.Text = "admin"
                     ' A wrong password, raised through the double-click handler, reveals nothing:
                     ' the production tab and the monitor menu stay hidden, and the field is
                     ' cleared.
                     Programma.Evento(p.Form.txtMyPassword, "OnDoubleClick", EventArgs.Empty)
                 End Sub)
            Assert.False(p.Ui(Function() p.Form.TabControl1.TabPages.Contains(p.Form.TabPage10)))
            Assert.False(p.Ui(Function() p.Form.tsmnu_openMonitor.Available))
            Assert.Equal("", p.Ui(Function() p.Form.txtMyPassword.Text))
            p.Sblocca()
            Assert.True(p.Ui(Function() p.Form.TabControl1.TabPages.Contains(p.Form.TabPage10)))
            Assert.True(p.Ui(Function() p.Form.tsmnu_openMonitor.Available))
        End Using
    End Sub

    <Fact>
    Public Sub IComandiDiTestVannoAlDispositivoELaRispostaSiVede()
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            ' Before any read a command is not sent.
            p.Ui(Sub()
                     p.Form.txtToModem.Text = "PRIMA"
                     p.Form.btnSndToModem.PerformClick()
                 End Sub)
            p.LeggiParametri()
            p.Sblocca()
            p.Ui(Sub()
                     p.Form.TabControl2.SelectedTab = p.Form.TabPage6
                     p.Form.btnFeedbON.PerformClick()
                 End Sub)
            ' The test panel is disabled while the command waits for its reply; the test waits for
            ' the reply in lblFeedback and then for the panel to be enabled again.
            Assert.False(p.Ui(Function() p.Form.pnlTEST.Enabled))
            Programma.Attendi(Function() p.Ui(Function() p.Form.lblFeedback.Text).StartsWith("OK XD"))
            ' The reply is also the last row of the log list, which its counter gives.
            Assert.StartsWith("OK XD", p.Ui(Function() p.Form.lswLog.Items(CInt(p.Form.bnCntItem.Text) - 1).SubItems(3).Text))
            Programma.Attendi(Function() p.Ui(Function() p.Form.pnlTEST.Enabled))

            p.Ui(Sub()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage3
                     p.Form.btnBuzzer.PerformClick()
                     p.Form.btnVibra.PerformClick()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage10
                     p.Form.TabControl2.SelectedTab = p.Form.TabPage8
                     p.Form.btnTxTest.PerformClick()
                     p.Form.txtToModem.Text = "AT+CSQ"
                     p.Form.chkCrLf.Checked = True
                     p.Form.btnSndToModem.PerformClick()
                 End Sub)
            ' Waiting for the last request is enough, because the asserted list fixes the order of
            ' all the earlier ones.
            Programma.Attendi(Function() d.Uscita.Contains("<- AT+CSQ ->"))
            ' Keeps the requests the device logged, minus the parameter reads, and takes the
            ' second word of each: "<- AT+CSQ -> ... bytes" gives AT+CSQ, and the vibration line
            ' gives vibra. PRIMA is absent because it was sent before any read.
            Dim comandi As String() = d.Uscita.Split(ChrW(10)).Where(Function(r) r.StartsWith("<- ") And Not r.Contains("PARA")).Select(Function(r) r.Split(" "c)(1)).ToArray()
            Assert.Equal({"XD", "N-1", "C0", "vibra", "V0", "t5", "AT+CSQ"}, comandi)
        End Using
    End Sub

    <Fact>
    Public Sub IlMonitorMostraIlTrafficoEInviaUnaRiga()
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Sblocca()
            ' Opens the monitor from the menu and sends a line, which the device answers "OK line".
            Dim apriEInvia = Function(riga As String) As MelteTra.formSerialMonitor
                                 p.Ui(Sub() p.Form.tsmnu_openMonitor.PerformClick())
                                 Dim aperto As MelteTra.formSerialMonitor = Programma.Attendi(Function() Programma.Aperta(Of MelteTra.formSerialMonitor)())
                                 p.Ui(Sub()
                                          aperto.txtMsgSnd.Text = riga
                                          aperto.chkCrLf.Checked = True
                                          aperto.btnSend.PerformClick()
                                      End Sub)
                                 Programma.Attendi(Function() p.Ui(Function() aperto.rtbMonitor.Text).Contains("OK " & riga))
                                 Return aperto
                             End Function
            Dim m As MelteTra.formSerialMonitor = apriEInvia("XL")
            ' The monitor marks sent text with Tx: and received text with Rx:.
            Assert.Contains("Tx: ", p.Ui(Function() m.rtbMonitor.Text))
            Assert.Contains("Rx: ", p.Ui(Function() m.rtbMonitor.Text))
            Assert.Contains("<- XL ->", d.Uscita)

            ' In hex the reply shows as its bytes.
            p.Ui(Sub()
                     m.chkHex.Checked = True
                     m.txtMsgSnd.Text = "SL"
                     m.btnSend.PerformClick()
                 End Sub)
            ' 4F-4B-20-53-4C is the reply "OK SL" written as dash-separated hex bytes.
            Programma.Attendi(Function() p.Ui(Function() m.rtbMonitor.Text).Contains("4F-4B-20-53-4C"))

            ' Closed, "Send" to the modem still goes out; opened again, the monitor sends a line
            ' and shows the traffic, each line once.
            p.Ui(Sub()
                     m.Close()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage10
                     p.Form.TabControl2.SelectedTab = p.Form.TabPage8
                     p.Form.txtToModem.Text = "AT"
                     p.Form.chkCrLf.Checked = True
                     p.Form.btnSndToModem.PerformClick()
                 End Sub)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lblFeedback.Text).StartsWith("OK AT"))
            Dim riaperto As MelteTra.formSerialMonitor = apriEInvia("XP")
            ' This is sent from the main form while the reopened monitor is shown, so the monitor
            ' has to show traffic that it did not send itself.
            p.Ui(Sub() p.Form.btnSndToModem.PerformClick())
            Programma.Attendi(Function() p.Ui(Function() riaperto.rtbMonitor.Text).Contains("OK AT"))
            Dim testo As String = p.Ui(Function() riaperto.rtbMonitor.Text)
            ' Equal first and last positions mean each reply appears only once in the monitor.
            Assert.Equal(testo.IndexOf("OK XP"), testo.LastIndexOf("OK XP"))
            Assert.Equal(testo.IndexOf("OK AT"), testo.LastIndexOf("OK AT"))
            ' The device received XP once, so one click on btnSend sent one line.
            Assert.Single(d.Uscita.Split(ChrW(10)).Where(Function(r) r.StartsWith("<- XP ->")))
        End Using
    End Sub

End Class
