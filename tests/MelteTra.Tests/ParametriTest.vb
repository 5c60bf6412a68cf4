Imports System.Reflection

Public Class ParametriTest

    ''' <summary>
    ''' Names of fields left out of the field-by-field comparison after the parameters are written
    ''' and read back; every other public non-constant field of Parametri must come back equal.
    ''' </summary>
    Private Shared ReadOnly SoloIoT As String() = {"MAXMSG2H", "MAXMSG4H", "MAXMSG24H", "BITMAPIOT", "WAITRETRY", "RETRY", "INDICEMAPPAGPRS", "INDICEMAPPARADIO"}

    ''' <summary>Every wire field gets a value of its own.</summary>
    Private Shared Function Campione() As Parametri
        Dim par As New Parametri
        Dim k As Integer = 1
        ' k is incremented before each use, so the first field gets 2. A field reached with k = 5
        ' gets "s5" if String, 5 if UShort, 70005 if UInteger and 5.5 if Single, so no two scalar
        ' fields share a value.
        For Each c As FieldInfo In GetType(Parametri).GetFields().Where(Function(f) Not f.IsLiteral)
            k += 1
            If c.FieldType Is GetType(String) Then
                c.SetValue(par, "s" & k)
            ElseIf c.FieldType Is GetType(UShort) Then
                c.SetValue(par, CUShort(k))
            ElseIf c.FieldType Is GetType(UInteger) Then
                c.SetValue(par, CUInt(70000 + k))
            ElseIf c.FieldType Is GetType(Single) Then
                c.SetValue(par, CSng(k + 0.5))
            Else
                ' Any other field type is treated as an array already allocated by New Parametri
                ' and filled in place, so its length stays as constructed; element i gets k*100+i
                ' converted to the element type, e.g. 500, 501, 502 for k = 5.
                Dim a As Array = CType(c.GetValue(par), Array)
                For i As Integer = 0 To a.Length - 1
                    a.SetValue(Convert.ChangeType(k * 100 + i, c.FieldType.GetElementType()), i)
                Next
            End If
        Next
        ' Replaces the value the loop gave this field with a fixed 5.
        par.VERSIONEFIRMWARE = 5
        Return par
    End Function

    <Fact>
    Public Sub LImmagineScrittaERilettaRestituisceOgniCampo()
        Dim scritto As Parametri = Campione()
        Dim rw As New ReadWriteData
        ' Each bank is encoded into its own 1200-byte buffer; n receives the encoded length, 1042,
        ' which is the 18 bytes skipped below plus 1024 bytes of bank data.
        Dim banco1(1199) As Byte, banco2(1199) As Byte, n As Integer
        rw.WriteParameters(scritto, banco1, n, 1)
        Assert.Equal(1042, n)
        rw.WriteParameters(scritto, banco2, n, 2)
        Assert.Equal(1042, n)
        ' As the device answers the two reads: E9 9E 00 04, then the 1024 bytes stored of each bank.
        Dim immagine(2128) As Byte
        ' Bank 1 lands at offsets 4 to 1027 and bank 2 at 1028 to 2051; the bytes after 2051 stay
        ' zero.
        Array.Copy(banco1, 18, immagine, 4, 1024)
        Array.Copy(banco2, 18, immagine, 1028, 1024)

        Dim letto As New Parametri
        Using f As New formBase
            ' The third argument, 4, is the offset of the first data byte, skipping the four-byte
            ' reply header; Invoke writes nothing back into letto's reference, but CopyInMyClass
            ' fills the instance it is given.
            Dim argomenti As Object() = {immagine, letto, 4}
            Assert.True(CBool(GetType(formBase).GetMethod("CopyInMyClass", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, argomenti)))
        End Using
        ' Arrays are compared element by element through Cast(Of Object), since Equals on two
        ' arrays compares references; scalars use boxed Equals, so both value and type must match.
        For Each c As FieldInfo In GetType(Parametri).GetFields().Where(Function(f) Not f.IsLiteral AndAlso Not SoloIoT.Contains(f.Name))
            If c.FieldType.IsArray Then
                Assert.Equal(CType(c.GetValue(scritto), IEnumerable).Cast(Of Object), CType(c.GetValue(letto), IEnumerable).Cast(Of Object))
            Else
                Assert.True(c.GetValue(scritto).Equals(c.GetValue(letto)), c.Name & ": " & c.GetValue(scritto).ToString & " <> " & c.GetValue(letto).ToString)
            End If
        Next
    End Sub

    <Fact>
    Public Sub LeggiParametri_MostraIValoriDelDispositivo_OLetturaFallita()
        ' The device is created before the program so the port it exposes is available when
        ' ApriPorta picks it.
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            ' The stand-in's factory image: MODEL 13, NUMEROPULSANTI 4, VERSIONEFIRMWARE 5.
            Assert.StartsWith("PKTAe-GEOT", p.Ui(Function() p.Form.txtDevice.Text))
            Assert.Equal("4", p.Ui(Function() p.Form.txtInputNumber.Text))
            Assert.Equal("Pkt v.5.0", p.Ui(Function() p.Form.txtVersione.Text))
            Assert.Equal("", p.Ui(Function() p.Form.txtAPN.Text))

            ' Input 1 reports in any state, and its state-on field is "open".
            Dim record As Parametri = CType(GetType(formBase).GetField("downloadedPar", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p.Form), Parametri).Clone()
            ' Sets both flags in the first input's TXSTATI entry; InitTabPage must then show them
            ' as index 3 in cbInp1 and "APERTO" in cbStOn1.
            record.TXSTATI(0) = CUShort(myGlobal.StatiDelta.Qualsiasi Or myGlobal.StatiDelta.StatoAperto)
            p.Ui(Sub() GetType(formBase).GetMethod("InitTabPage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.Form, {record}))
            Assert.Equal(3, p.Ui(Function() p.Form.cbInp1.SelectedIndex))
            Assert.Equal("APERTO", p.Ui(Function() p.Form.cbStOn1.Text))

            ' With the device switched off, a new read must end with the failure message rather
            ' than the success one LeggiParametri waits for.
            d.Spegni()
            p.Ui(Sub() p.Form.btnRead.PerformClick())
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text).Contains("LETTURA FALLITA"))
        End Using
    End Sub

    <Fact>
    Public Sub UnValoreFuoriLimiteERifiutatoETieneLaScheda()
        Using p As New Programma
            ' A letter typed into txtAngle must be marked handled, so it never reaches the text.
            Dim tasto As New KeyPressEventArgs("a"c)
            p.Ui(Sub() Programma.Evento(p.Form.txtAngle, "OnKeyPress", tasto))
            Assert.True(tasto.Handled)

            ' txtAngle: "0 ... 90° a passi di 15°".
            p.Ui(Sub()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage3
                     p.Form.txtAngle.Text = "120"
                 End Sub)
            Dim convalida As New ComponentModel.CancelEventArgs
            ' UiAsync is needed because the out-of-range value opens a modal message box; Ui would
            ' wait on it until its timeout. Messaggio then answers the box, whose text must
            ' mention "Controlli".
            p.UiAsync(Sub() Programma.Evento(p.Form.txtAngle, "OnValidating", convalida))
            Assert.Contains("Controlli", Programma.Messaggio("Valore fuori limite", DialogResult.OK))
            Assert.True(convalida.Cancel)
            Assert.Equal(Color.Red, p.Ui(Function() p.Form.txtAngle.ForeColor))
            ' While the value stays invalid, changing tab is refused and TabPage3 remains
            ' selected.
            p.Ui(Sub() p.Form.TabControl1.SelectedTab = p.Form.TabPage11)
            Assert.Same(p.Form.TabPage3, p.Ui(Function() p.Form.TabControl1.SelectedTab))

            ' 90 is the top of the range, so validation opens no box and the whole sequence can
            ' run synchronously; the colour returns to WindowText and the tab change goes through.
            p.Ui(Sub()
                     p.Form.txtAngle.Text = "90"
                     Programma.Evento(p.Form.txtAngle, "OnValidating", New ComponentModel.CancelEventArgs)
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage11
                 End Sub)
            Assert.Equal(SystemColors.WindowText, p.Ui(Function() p.Form.txtAngle.ForeColor))
            Assert.Same(p.Form.TabPage11, p.Ui(Function() p.Form.TabControl1.SelectedTab))
        End Using
    End Sub

    <Fact>
    Public Sub ScriviParametri_ENuovaLetturaRestituisceIValoriScritti()
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            ' "IP o DNS" takes up to 39 characters.
            Dim troppoLungo As New ComponentModel.CancelEventArgs, indirizzo As New ComponentModel.CancelEventArgs
            ' Forty characters, one more than the 39 the field takes, so validation must cancel
            ' and show the limit message.
            p.Ui(Sub() p.Form.txtServer1.Text = New String("a"c, 40))
            p.UiAsync(Sub() Programma.Evento(p.Form.txtServer1, "OnValidating", troppoLungo))
            Programma.Messaggio("Valore fuori limite", DialogResult.OK)
            Assert.True(troppoLungo.Cancel)
            p.Ui(Sub()
                     p.Form.txtServer1.Text = "10.1.2.3"
                     Programma.Evento(p.Form.txtServer1, "OnValidating", indirizzo)
                 End Sub)
            Assert.False(indirizzo.Cancel)
            p.Ui(Sub()
                     p.Form.txtAngle.Text = "45"
                     p.Form.txtTimeLock.Text = "120"
                     p.Form.txtAPN.Text = "internet.it"
                     p.Form.txtLOGIN.Text = "ACCESO"
                     ' The write is acknowledged with a question about saving locally;
                     ' FineScrittura answers it with No and waits for the buttons to come back
                     ' before the next read.
                     p.Form.btnWrite.PerformClick()
                 End Sub)
            p.FineScrittura(DialogResult.No)
            Assert.Contains("SCRITTURA COMPLETATA", p.Ui(Function() p.Form.lbl_Warning.Text))
            ' Both banks must have been sent, as recorded in the device's output.
            Assert.Contains("PARA write bank 1", d.Uscita)
            Assert.Contains("PARA write bank 2", d.Uscita)

            ' The fields are cleared so the second read has to fill them again; otherwise the
            ' assertions below would pass on the text typed before the write.
            p.Ui(Sub()
                     p.Form.txtAngle.Text = ""
                     p.Form.txtAPN.Text = ""
                     p.Form.txtLOGIN.Text = ""
                     p.Form.txtServer1.Text = ""
                 End Sub)
            p.LeggiParametri()
            Assert.Equal("45", p.Ui(Function() p.Form.txtAngle.Text))
            Assert.Equal("120", p.Ui(Function() p.Form.txtTimeLock.Text))
            Assert.Equal("internet.it", p.Ui(Function() p.Form.txtAPN.Text))
            Assert.Equal("ACCESO", p.Ui(Function() p.Form.txtLOGIN.Text))
            Assert.Equal("10.1.2.3", p.Ui(Function() p.Form.txtServer1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AnnullaModifiche_RimetteIValoriLetti()
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Ui(Sub()
                     p.Form.txtAngle.Text = "45"
                     p.Form.txtNameDevice.Text = "nuovo"
                 End Sub)
            ' Cancel asks for confirmation in a modal box, so it is started without waiting and
            ' answered Yes; txtAngle then returns to the "0" obtained by the read.
            p.UiAsync(Sub() p.Form.btnCancel.PerformClick())
            Programma.Messaggio("Tutte le nuove impostazioni saranno annullate", DialogResult.Yes)
            Programma.Attendi(Function() p.Ui(Function() p.Form.txtAngle.Text) = "0")
            Assert.Equal("", p.Ui(Function() p.Form.txtNameDevice.Text))
        End Using
    End Sub

    <Fact>
    Public Sub LeggiImei_EConfermaImei()
        ' The device is started with an IMEI to report; the unlock is needed before the IMEI
        ' buttons are used, and confirming copies the modem's IMEI into txtImei.
        Using d As New Dispositivo("--imei", "490154203237518"), p As New Programma
            p.ApriPorta()
            p.Sblocca()
            p.Ui(Sub() p.Form.btnReadImei.PerformClick())
            Programma.Attendi(Function() p.Ui(Function() p.Form.txtImeiModem.Text) = "490154203237518")
            p.Ui(Sub() p.Form.btnConfirmIMEI.PerformClick())
            Assert.Equal("490154203237518", p.Ui(Function() p.Form.txtImei.Text))
        End Using
    End Sub

End Class
