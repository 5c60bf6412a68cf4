Imports System.IO
Imports System.Reflection

Public Class EventiTest

    ''' <summary>A 32-byte record: type bytes 0-1, GPS/Tx/Reg/field byte 2, and the rest as given.</summary>
    Private Shared Function Record(ByVal tipo0 As Byte, ByVal tipo1 As Byte, ByVal stato As Byte, ByVal ParamArray resto() As Byte) As Byte()
        Dim r(31) As Byte
        r(0) = tipo0 : r(1) = tipo1 : r(2) = stato
        Array.Copy(resto, 0, r, 3, resto.Length)
        Return r
    End Function

    ' Position event with a GPS fix: battery 3900, cell 012A, LAC 00FF, mnc 10, mcc 222, time
    ' 1700000000 s in BCD, latitude 45,4642 and longitude 09,19060 (nibble A is the comma), 22:13:20.
    Private Shared ReadOnly Posizione As Byte() = Record(0, &H40, &H6D, &H3C, &HF, &H1, &H2A, &H0, &HFF, &HA, &H0, &HDE, &H0,
                                                      &H17, &H0, &H0, &H0, &H0, &H0, &H45, &HA4, &H64, &H20, &H0, &H9, &HA1, &H90, &H60, &H0, &H22, &H13, &H20)
    Private Shared ReadOnly Sos As Byte() = Record(0, &H4, &H0, &H0, &H0, 0, 0, 0, 0, 0, 0, 0, 0, &H17, &H0, &H0, &H1, &H0)
    Private Shared ReadOnly Vuoto As Byte() = Enumerable.Repeat(CByte(&HFF), 32).ToArray()

    <Fact>
    Public Sub LaMemoriaEventiVieneLettaEListata()
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllBytes(file, Posizione.Concat(Vuoto).Concat(Sos).ToArray())
        Using d As New Dispositivo("--events", file), p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            ' More events than the device holds: the empty slots drop out.
            p.Ui(Sub()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage5
                     p.Form.txtNumEvents.Text = "2000"
                     p.Form.btnReadEvents.PerformClick()
                 End Sub)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text) = "Lettura eventi terminata!", 60000)
            Assert.Contains("eBUF read from 1000 count 16", d.Uscita)
            Assert.False(p.Ui(Function() p.Form.ProgressBar2.Visible))
            Assert.Equal("1016", p.Ui(Function() p.Form.txtNumEvents.Text))

            Dim righe As List(Of String()) = p.Ui(Function() p.Form.lswMyEv.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray()).ToList())
            Assert.Equal(2, righe.Count)
            Assert.Equal({"1", CStr(New Date(1970, 1, 1).AddSeconds(1700000000).ToLocalTime), "Posizione", "45,464200", "09,1906000", "221320",
                          "SI", "12a", "ff", "10", "222", "SI", "18..21", "SI", "3900", "1700000000000000"}, righe(0))
            Assert.Equal({"3", "SOS", "NO"}, {righe(1)(0), righe(1)(2), righe(1)(6)})

            ' Selecting a row shows its number in "Linea" and its type beside it.
            p.Ui(Sub()
                     p.Form.lswMyEv.Items(1).Focused = True
                     p.Form.lswMyEv.Items(1).Selected = True
                 End Sub)
            Assert.Equal("2", p.Ui(Function() p.Form.bnpItem.Text))
            Assert.Equal("SOS", p.Ui(Function() p.Form.tstTxt.Text))

            ' The read is over: a test command's reply goes to the log again, not to the events.
            p.Sblocca()
            p.Ui(Sub()
                     p.Form.TabControl2.SelectedTab = p.Form.TabPage6
                     p.Form.btnFeedbON.PerformClick()
                 End Sub)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lblFeedback.Text).StartsWith("OK XD"))

            ' One event asked for: the bar has no room for a step, and the read still runs.
            p.Ui(Sub()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage5
                     p.Form.lbl_Warning.Text = ""
                     p.Form.txtNumEvents.Text = "1"
                     p.Form.btnReadEvents.PerformClick()
                 End Sub)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text) = "Lettura eventi terminata!", 60000)
            Assert.Equal(1, p.Ui(Function() p.Form.lswMyEv.Items.Count))
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SoloUnBitDiTipo_DaUnEvento_NessunoEUnoStartup()
        Dim immagine As Byte() = Record(0, &H5, 0).Concat(Record(0, 0, 0)).Concat(Record(0, &H40, 0, &H5, &HC0)).ToArray()
        Using f As New MelteTra.formBase
            Dim campo = Function(nome As String) GetType(MelteTra.formBase).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance)
            Array.Copy(immagine, CType(campo("ImageEvents").GetValue(f), Byte()), immagine.Length)
            CType(campo("myEVENTS").GetValue(f), MelteTra.clsEVENT).EndIndx = 3
            GetType(MelteTra.formBase).GetMethod("ShowEvents", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)

            Dim righe = f.lswMyEv.Items.Cast(Of ListViewItem).ToList()
            ' Two type bits: the record is dropped. No type bit: a start-up without time.
            Assert.Equal({"2", "3"}, righe.Select(Function(i) i.Text))
            Assert.Equal({"STARTUP", "---"}, {righe(0).SubItems(2).Text, righe(0).SubItems(1).Text})
            ' Bytes 3-4: top flags change the text, the low 13 bits are the count.
            Assert.Equal("Permanenza Allarme - Controlli Attivati", righe(1).SubItems(2).Text)
            Assert.Equal("5", righe(1).SubItems(14).Text)
        End Using
    End Sub

End Class
