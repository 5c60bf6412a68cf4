Public Class AvvioTest
    <Fact>
    Public Sub IlProgrammaSiAvviaConIParametriDiDefault()
        Using p As New Programma
            Assert.Equal("Programmazione Pocket AePkt-GPRS v.2.8", p.Ui(Function() p.Form.Text))
            Assert.Equal(p.Form.TabPage11, p.Ui(Function() p.Form.TabControl1.SelectedTab))
            ' defaultPar: firmware 1 release 0, pre-alarm time 0 shown as 2 minutes.
            Assert.Equal("Pkt v.1.0", p.Ui(Function() p.Form.txtVersione.Text))
            Assert.Equal("2", p.Ui(Function() p.Form.txtPreAlarm.Text))

            ' Each tab's first click shows its own page only (PRODUZIONE after the unlock).
            p.Sblocca()
            For Each pagina As TabPage In {p.Form.TabPage10, p.Form.TabPage5, p.Form.TabPage3, p.Form.TabPage12, p.Form.TabPage11}
                p.Ui(Sub() p.Form.TabControl1.SelectedTab = pagina)
                Assert.Equal({pagina}, p.Ui(Function() p.Form.TabControl1.TabPages.Cast(Of TabPage).Where(Function(t) t.Visible).ToArray()))
            Next
        End Using
    End Sub
End Class
