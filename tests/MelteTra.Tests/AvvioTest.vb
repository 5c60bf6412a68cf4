Public Class AvvioTest
    <Fact>
    Public Sub IlProgrammaSiAvviaConIParametriDiDefault()
        Using p As New Programma
            Assert.Equal("Programmazione Pocket AePkt-GPRS v.2.8", p.Ui(Function() p.Form.Text))
            Assert.Equal(p.Form.TabPage11, p.Ui(Function() p.Form.TabControl1.SelectedTab))
            ' defaultPar: firmware 1 release 0, pre-alarm time 0 shown as 2 minutes.
            Assert.Equal("Pkt v.1.0", p.Ui(Function() p.Form.txtVersione.Text))
            Assert.Equal("2", p.Ui(Function() p.Form.txtPreAlarm.Text))
        End Using
    End Sub
End Class
