Public Class LineaSerialeTest
    <Fact>
    Public Sub LaPortaScelta_SiApre_LeggeIParametri_SiChiude_ESiRiapreAlloStartup()
        Using d As New Dispositivo
            Using p As New Programma
                p.UiAsync(Sub() p.Form.tsMnuSerialeLocale.PerformClick())
                Dim dlg As Global.MelteTra.formPortSetting = Programma.Attendi(Function() Programma.Aperta(Of Global.MelteTra.formPortSetting)())
                ' The list offered must include the socat link, otherwise the pty end cannot be
                ' chosen.
                Assert.Contains(Dispositivo.Porta, p.Ui(Function() dlg.cmbPort.Items.Cast(Of Object).Select(Function(x) x.ToString).ToList()))
                p.Ui(Sub()
                         dlg.cmbPort.SelectedItem = Dispositivo.Porta
                         dlg.chkOpenComPortOnStartup.Checked = True
                         dlg.btnOK.PerformClick()
                     End Sub)
                Programma.Attendi(Function() dlg.IsDisposed OrElse Not dlg.Visible)
                Assert.Equal(0, p.Ui(Function() p.Form.Panel2.Controls.GetChildIndex(p.Form.pictureOn_Local)))
                Assert.Contains("APERTA", p.Ui(Function() p.Form.lbl_Warning.Text))

                p.Ui(Sub() p.Form.btnRead.PerformClick())
                Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text).Contains("Lettura completata correttamente"))
                Assert.Contains("PARA read bank 1", d.Uscita)
                Assert.Contains("PARA read bank 2", d.Uscita)

                p.UiAsync(Sub() p.Form.tsMnuSerialeLocale.PerformClick())
                dlg = Programma.Attendi(Function() Programma.Aperta(Of Global.MelteTra.formPortSetting)())
                Assert.Equal("APERTA", p.Ui(Function() dlg.lblPortStatus.Text))
                p.Ui(Sub()
                         ' The port is closed first and the dialog is then cancelled. The close
                         ' stays in effect, so the closed picture comes to the front.
                         dlg.btnClose.PerformClick()
                         dlg.btnCancel.PerformClick()
                     End Sub)
                Assert.Equal(0, p.Ui(Function() p.Form.Panel2.Controls.GetChildIndex(p.Form.pictureOff_Local)))
            End Using
            Using p As New Programma(azzera:=False)
                Assert.Contains("Ultima porta utilizzata: " & Dispositivo.Porta, p.Ui(Function() p.Form.lbl_Warning.Text))
                Assert.Equal(0, p.Ui(Function() p.Form.Panel2.Controls.GetChildIndex(p.Form.pictureOn_Local)))
            End Using
        End Using
    End Sub
End Class
