Imports System.IO
Imports System.Reflection

Public Class FirmwareTest

    ''' <summary>
    ''' An Intel-HEX text: records from address 0000 of the first segment, one at FFF0, the second
    ''' segment with one record, the end. Also what CreaBufFirmware keeps of it: three bytes of
    ''' every four, padded with FF to whole 1536-byte blocks.
    ''' </summary>
    Private Shared Function FileHex(ByVal record As Integer, ByRef attesi As Byte()) As String
        ' testo gathers the HEX lines. dati gathers, in writing order, the data bytes that are
        ' expected to be kept.
        Dim testo As New Text.StringBuilder
        Dim dati As New List(Of Byte)
        ' riga writes one 16-byte data record. Its bytes are (k·7 + j·3) mod 251, so every record
        ' differs from the others.
        Dim riga = Sub(indirizzo As Integer, k As Integer)
                       Dim b(15) As Byte
                       For j As Integer = 0 To 15
                           b(j) = CByte((k * 7 + j * 3) Mod 251)
                           ' The bytes at j = 3, 7, 11 and 15 are left out, which keeps 12 bytes
                           ' from each record.
                           If j Mod 4 <> 3 Then dati.Add(b(j))
                       Next
                       Dim r As Byte() = {&H10, CByte(indirizzo \ 256), CByte(indirizzo Mod 256), 0}
                       r = r.Concat(b).ToArray()
                       ' The checksum is the two's complement of the record's byte sum. For k = 0:
                       ' 16 + (0+3+…+45) = 376, and 376 mod 256 = 120, so 256 − 120 = 136 gives
                       ' 88.
                       testo.Append(":" & BitConverter.ToString(r).Replace("-", "") & CByte((256 - r.Sum(Function(x) CInt(x)) Mod 256) Mod 256).ToString("X2") & vbCrLf)
                   End Sub
        For k As Integer = 0 To record - 3
            riga(k * 16, k)
        Next
        ' The record at FFF0 ends the first 64 KiB segment, whatever the count of records before
        ' it.
        riga(&HFFF0, record - 2)
        ' This Intel-HEX extended linear address record (type 04, value 0001) starts the second
        ' segment.
        testo.Append(":020000040001F9" & vbCrLf)
        riga(0, record - 1)
        testo.Append(":00000001FF" & vbCrLf)
        ' A block is always added. With 1536 records, 18432 bytes fill 12 blocks exactly, so a
        ' 13th block made only of FF padding follows.
        Dim blocchi As Integer = dati.Count \ 1536 + 1
        attesi = dati.Concat(Enumerable.Repeat(CByte(&HFF), blocchi * 1536 - dati.Count)).ToArray()
        Return testo.ToString()
    End Function

    ''' <summary>The firmware file as the README makes it, with openssl.</summary>
    Private Shared Function Cifra(ByVal hex As String) As String
        ' The output path is the temp name plus ".HEX". openssl creates that file.
        Dim chiaro As String = Path.GetTempFileName(), cifrato As String = Path.GetTempFileName() & ".HEX"
        File.WriteAllText(chiaro, hex)
        ' The key and IV are the SHA-256 and MD5 hex digests of the passphrase (64 and 32 hex
        ' digits: 32 and 16 bytes for AES-256-CBC). -a -A writes the output as base64 on one line.
        Dim comando As String = "KEY=MelteTra-Firmware; openssl enc -aes-256-cbc -K $(printf %s ""$KEY"" | sha256sum | cut -c1-64) -iv $(printf %s ""$KEY"" | md5sum | cut -c1-32) -a -A -in " & chiaro & " -out " & cifrato
        ' The code waits for bash to exit, so the encrypted file is complete before its path is
        ' returned.
        Process.Start(New ProcessStartInfo("bash", "-c '" & comando & "'") With {.UseShellExecute = False}).WaitForExit()
        Return cifrato
    End Function

    Private Shared Function Campo(Of T)(ByVal f As MelteTra.formBase, ByVal nome As String) As T
        ' Reads a private instance field of formBase by name and casts it to T.
        Return CType(GetType(MelteTra.formBase).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    Private Shared Sub Carica(ByVal p As Programma, ByVal file As String)
        ' The click opens a file dialog, so it runs with UiAsync, and ScegliFile then answers that
        ' dialog.
        p.UiAsync(Sub() p.Form.btnGetApp.PerformClick())
        Programma.ScegliFile(file)
    End Sub

    ''' <summary>
    ''' A file covering 0000-FFF0 (33 blocks, 30 sent), uploaded three times in a row: each reply
    ''' goes to the hidden log list, which only the window's thread may touch.
    ''' </summary>
    <Fact>
    Public Sub IlFirmwareCaricatoVieneInviatoBloccoPerBlocco()
        Dim attesi() As Byte = Nothing
        ' 4097 records give 4097·12 = 49164 bytes; 49164 \ 1536 = 32, plus one is 33 blocks, 50688
        ' bytes.
        Dim fw As String = Cifra(FileHex(4097, attesi))
        Dim immagine As String = Path.GetTempFileName()
        Using d As New Dispositivo("--firmware-out", immagine), p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Ui(Sub() p.Form.TabControl1.SelectedTab = p.Form.TabPage5)
            Carica(p, fw)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text).StartsWith("FILE PER UPLOAD PRONTO"))
            ' bufFirmware may be longer than the expected image, so only its first attesi.Length
            ' bytes are compared.
            Assert.Equal(attesi, Campo(Of Byte())(p.Form, "bufFirmware").Take(attesi.Length))

            For volte As Integer = 1 To 3
                ' volta is copied on each pass, so the lambda on "end frame" sees this pass's
                ' number and not the shared loop variable.
                Dim volta As Integer = volte
                Programma.Attendi(Function() p.Ui(Function() p.Form.btnStartUpLoad.Enabled))
                p.Ui(Sub() p.Form.btnStartUpLoad.PerformClick())
                Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text).StartsWith("UPLOAD TERMINATO"), 60000)
                ' The count of "end frame" lines must reach the pass number before the next upload
                ' starts.
                Programma.Attendi(Function() d.Uscita.Split(ChrW(10)).Count(Function(r) r.Contains("end frame")) = volta)
            Next
            Assert.Contains("<- BOOT ->", d.Uscita)
            Dim ricevuto As Byte() = File.ReadAllBytes(immagine)
            ' Blocks 5 to 7 (bytes 7680 to 12287) are left out of both comparisons.
            Assert.Equal(attesi.Take(5 * 1536), ricevuto.Take(5 * 1536))
            Assert.Equal(attesi.Skip(8 * 1536), ricevuto.Skip(8 * 1536))

            ' A file that does not decrypt.
            File.WriteAllText(fw, "non cifrato")
            ' The same path now holds plain text, which does not decrypt.
            Carica(p, fw)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text) = "FILE APPLICATIVO NON VALIDO.")
        End Using
    End Sub

    ''' <summary>1536 records fill 12 blocks exactly, so the 13th, padding only, is skipped.</summary>
    <Theory>
    <InlineData(1500)>
    <InlineData(1536)>
    Public Sub DopoIlBlocco4SiPassaAl9EIl8VaPerUltimo(ByVal record As Integer)
        Dim attesi() As Byte = Nothing
        Dim fw As String = Cifra(FileHex(record, attesi))
        Dim immagine As String = Path.GetTempFileName()
        Using d As New Dispositivo("--firmware-out", immagine), p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Ui(Sub() p.Form.TabControl1.SelectedTab = p.Form.TabPage5)
            Carica(p, fw)
            Programma.Attendi(Function() p.Ui(Function() p.Form.btnStartUpLoad.Enabled))
            p.Ui(Sub() p.Form.btnStartUpLoad.PerformClick())
            Programma.Attendi(Function() d.Uscita.Contains("end frame"), 30000)
            ' In "<- firmware block N", the fourth word (index 3) is N.
            Dim blocchi As String() = d.Uscita.Split(ChrW(10)).Where(Function(r) r.StartsWith("<- firmware block")).Select(Function(r) r.Split(" "c)(3)).ToArray()
            ' The order is the same for 1500 records (12 blocks) and 1536 (13 blocks): block 12,
            ' made only of padding, never shows up.
            Assert.Equal({"0", "1", "2", "3", "4", "9", "10", "11", "8"}, blocchi)
            Dim ricevuto As Byte() = File.ReadAllBytes(immagine)
            Assert.Equal(attesi.Take(5 * 1536), ricevuto.Take(5 * 1536))
            ' Only blocks 8 to 11 may follow, so any extra padding block written to the image
            ' makes the sequences differ.
            Assert.Equal(attesi.Skip(8 * 1536).Take(4 * 1536), ricevuto.Skip(8 * 1536))
        End Using
    End Sub

    <Fact>
    Public Sub UnFileSenzaSecondoSegmentoNonEValido()
        Dim attesi() As Byte = Nothing
        Using f As New MelteTra.formBase
            f.txtApp.Text = "app.HEX"
            ' The HEX text goes straight into myStrFw, so no decryption takes part. Removing the
            ' type-04 record leaves one segment only.
            GetType(MelteTra.formBase).GetField("myStrFw", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, FileHex(400, attesi).Replace(":020000040001F9", ""))
            GetType(MelteTra.formBase).GetMethod("CreaBufFirmware", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
            Assert.Equal("FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA", f.lbl_Warning.Text)
            ' After the rejection, the upload button stays disabled.
            Assert.False(f.btnStartUpLoad.Enabled)
        End Using
    End Sub

End Class
