Imports System.Reflection

Public Class EepromTest

    <Fact>
    Public Sub IlFrameEepromScrittoERilettoRestituisceOgniValore()
        ' Each field gets a different value, so a field read from another field's offset fails the
        ' comparison. 40000 lies above the signed 16-bit range, and SyncSec is negative.
        Dim scritto As New MelteTra.clsEEPROM With {.CalibraFRC = 11, .AdjustTEMP = 12, .AdjustVBATT = 40000, .OneStepVBATT = 14,
            .LowBATT = 3600, .AlertBATT = 3450, .DeadBATT = 3300, .RestoreBATT = 3950, .Prescaler = 19, .Stocked = 20, .SyncSec = -21, .TIMECAR = 1800}
        ' Dummy(i) gets 200 − i, from 200 at i = 0 down to 137 at i = 63, so none of its bytes is
        ' zero or repeated.
        For i As Integer = 0 To 63
            scritto.Dummy(i) = CByte(200 - i)
        Next
        Dim frame(512) As Byte, n As Integer
        Call New MelteTra.ReadWriteData().WriteEEPROM(scritto, frame, n)
        ' 274 = the 18 bytes ahead of the data plus the 256 stored bytes that are copied out of
        ' frame from offset 18.
        Assert.Equal(274, n)
        ' As the device answers the next read: E9 9E 00 01, then the 256 bytes it stored.
        Dim risposta(259) As Byte
        ' risposta holds 260 bytes: the four-byte reply header, then the stored block from offset
        ' 4.
        Array.Copy(New Byte() {&HE9, &H9E, 0, 1}, risposta, 4)
        Array.Copy(frame, 18, risposta, 4, 256)

        Dim letto As New MelteTra.clsEEPROM
        Using f As New MelteTra.formBase
            Dim argomenti As Object() = {risposta, letto, 14}
            ' CopyEepromToMyObject is private, so it is called by reflection on a real formBase,
            ' and it must return True.
            Assert.True(CBool(GetType(MelteTra.formBase).GetMethod("CopyEepromToMyObject", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, argomenti)))
        End Using
        ' Only public fields are walked. Array fields are cast to Byte() so that Assert.Equal
        ' compares their contents element by element.
        For Each c As FieldInfo In GetType(MelteTra.clsEEPROM).GetFields().Where(Function(x) x.Name <> "myDummy")
            If c.FieldType.IsArray Then
                Assert.Equal(CType(c.GetValue(scritto), Byte()), CType(c.GetValue(letto), Byte()))
            Else
                Assert.Equal(c.GetValue(scritto), c.GetValue(letto))
            End If
        Next
    End Sub

    <Fact>
    Public Sub LeggiScriviEAnnullaParametriDiCollaudo()
        ' Using disposes in reverse order, so the program closes before the device and its pty
        ' pair go away.
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Sblocca()
            p.Ui(Sub() p.Form.TabControl2.SelectedTab = p.Form.TabPage8)
            ' Before any EEPROM read "Annulla Modifiche" shows clsEEPROM's defaults.
            p.Ui(Sub() p.Form.txtp1.Text = "99")
            ' UiAsync keeps the UI thread free while the confirmation box is up, and Messaggio
            ' answers it with Yes.
            p.UiAsync(Sub() p.Form.btnOriginal.PerformClick())
            Programma.Messaggio("Tutte le nuove impostazioni saranno annullate", DialogResult.Yes)
            Programma.Attendi(Function() p.Ui(Function() p.Form.txtp1.Text) = "10")

            p.Ui(Sub() p.Form.btnReadEeprom.PerformClick())
            ' txtp5 at 0 and an enabled write button show that the read is over; editing waits for
            ' both.
            Programma.Attendi(Function() p.Ui(Function() p.Form.txtp5.Text) = "0")
            Programma.Attendi(Function() p.Ui(Function() p.Form.btnWriteEeprom.Enabled))
            p.Ui(Sub()
                     p.Form.txtp1.Text = "12"
                     p.Form.txtp5.Text = "3700"
                     ' SyncSec is signed.
                     p.Form.txtP11.Text = "-7"
                     p.Form.txtEndCar.Text = "1800"
                     p.Form.btnWriteEeprom.PerformClick()
                 End Sub)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text) = "Scrittura eeprom completata")
            Assert.Contains("EEPR write", d.Uscita)

            ' The boxes are cleared first, so the wait on txtEndCar can only be met by this second
            ' read.
            p.Ui(Sub()
                     p.Form.txtp1.Text = ""
                     p.Form.txtEndCar.Text = ""
                     p.Form.btnReadEeprom.PerformClick()
                 End Sub)
            ' txtEndCar is the last box the read fills.
            Programma.Attendi(Function() p.Ui(Function() p.Form.txtEndCar.Text) = "1800")
            Assert.Equal("12", p.Ui(Function() p.Form.txtp1.Text))
            Assert.Equal("3700", p.Ui(Function() p.Form.txtp5.Text))
            Assert.Equal("-7", p.Ui(Function() p.Form.txtP11.Text))

            ' After a read, Annulla restores the values read back (12), not the defaults (10) seen
            ' earlier.
            p.Ui(Sub() p.Form.txtp1.Text = "1")
            p.UiAsync(Sub() p.Form.btnOriginal.PerformClick())
            Programma.Messaggio("Tutte le nuove impostazioni saranno annullate", DialogResult.Yes)
            Programma.Attendi(Function() p.Ui(Function() p.Form.txtp1.Text) = "12")
        End Using
    End Sub

End Class
