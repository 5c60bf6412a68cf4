''' <summary>
''' These tests open each information window from its toolbar button, menu item or tab button, check
''' its title, and close it. They also check that closing the program closes the serial port, and
''' that a second run reports that port as the last one used. ApriEChiudi runs the opening click
''' with UiAsync, so the test thread is not blocked while the window is up. It then waits for
''' Programma.Aperta to find the window, reads its title on the UI thread and clicks its OK button.
''' </summary>
Public Class FinestreTest

    ''' <summary>Opens a window from its control, checks it, and closes it with its OK button.</summary>
    Private Shared Function ApriEChiudi(Of T As Form)(ByVal p As Programma, ByVal apri As Action, ByVal ok As Func(Of T, Button)) As String
        p.UiAsync(apri)
        Dim f As T = Programma.Attendi(Function() Programma.Aperta(Of T)())
        Dim titolo As String = p.Ui(Function() f.Text)
        p.Ui(Sub() ok(f).PerformClick())
        ' A window counts as closed once it is either disposed or just hidden.
        Programma.Attendi(Function() f.IsDisposed OrElse Not f.Visible)
        Return titolo
    End Function

    <Fact>
    Public Sub OgniFinestraDiInformazioniSiApreESiChiude()
        Using p As New Programma
            p.UiAsync(Sub() p.Form.ToolStripButton3.PerformClick())
            ' AboutBox3 is checked apart from the others because its button is OKButton and the
            ' check is on its version label.
            Dim a3 As MelteTra.AboutBox3 = Programma.Attendi(Function() Programma.Aperta(Of MelteTra.AboutBox3)())
            Assert.StartsWith("Versione ", p.Ui(Function() a3.LabelVersion.Text))
            p.Ui(Sub() a3.OKButton.PerformClick())
            Programma.Attendi(Function() Not a3.Visible)

            ' The movement and LED info buttons are used only after TabPage3 is selected.
            p.Ui(Sub() p.Form.TabControl1.SelectedTab = p.Form.TabPage3)
            Assert.Equal("Controlli di movimento", ApriEChiudi(Of MelteTra.AboutBox1)(p, Sub() p.Form.btnInfoMove.PerformClick(), Function(f) f.OK_Button))
            Assert.Equal("Segnalazioni a Led", ApriEChiudi(Of MelteTra.AboutBox2)(p, Sub() p.Form.btnCheckLed.PerformClick(), Function(f) f.OK_Button))
            Assert.Equal("Eventi", ApriEChiudi(Of MelteTra.Dialog5)(p, Sub() p.Form.tlsmEventi.PerformClick(), Function(f) f.OK_Button))
            Assert.Equal("Doc su APN", ApriEChiudi(Of MelteTra.Dialog4)(p, Sub() p.Form.tlsmAPN.PerformClick(), Function(f) f.OK_Button))
        End Using
    End Sub

    <Fact>
    Public Sub ChiudiProgrammaChiudeLaPortaERicordaLaScelta()
        Using d As New Dispositivo
            Using p As New Programma
                p.ApriPorta()
                ' The port object is read by reflection before closing, because it is checked
                ' after the program has ended.
                Dim porta As Object = GetType(MelteTra.formBase).GetField("SerialPortLocal", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p.Form)
                p.UiAsync(Sub() p.Form.btnClose.PerformClick())
                Programma.Attendi(Function() p.Terminato)
                Assert.False(CType(porta, MelteTra.clsComPort).SelectedPort.IsOpen)
            End Using
            ' Unlike the first run, this one starts with azzera:=False, and the port saved by the
            ' first run is expected back.
            Using p As New Programma(azzera:=False)
                Assert.Contains("Ultima porta utilizzata: " & Dispositivo.Porta, p.Ui(Function() p.Form.lbl_Warning.Text))
                p.UiAsync(Sub() p.Form.tsMnuSerialeLocale.PerformClick())
                Dim dlg As MelteTra.formPortSetting = Programma.Attendi(Function() Programma.Aperta(Of MelteTra.formPortSetting)())
                ' The port is preselected and named, but it reads CHIUSA, because nothing opened
                ' it in this run.
                Assert.Equal({Dispositivo.Porta, Dispositivo.Porta, "CHIUSA"}, p.Ui(Function() {CStr(dlg.cmbPort.SelectedItem), dlg.lblPortName.Text, dlg.lblPortStatus.Text}))
                p.Ui(Sub() dlg.btnCancel.PerformClick())
            End Using
        End Using
    End Sub

End Class
