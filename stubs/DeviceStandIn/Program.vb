' STAND-IN for the device, not its firmware: a console program on its end of a socat
' pseudo-terminal pair that answers every request of the program from the state it keeps
' (parameter banks, EEPROM, IMEI, event memory, firmware blocks received), in the frames the
' program's ReadWriteData and formBase build and expect. One line per request goes to standard
' output.
'
' DeviceStandIn.exe [--port /dev/ttyS81] [--imei 15digits] [--events file] [--firmware-out file]
Module Program

    Private linea As FileStream
    Private ReadOnly banco1(1023) As Byte
    Private ReadOnly banco2(1023) As Byte
    Private ReadOnly eeprom(255) As Byte
    Private imei As String = "356938035643809"
    Private ReadOnly eventi(1016 * 32 - 1) As Byte
    Private ReadOnly firmware As New SortedDictionary(Of Integer, Byte())
    Private firmwareOut As String = ""

    Sub Main(ByVal args() As String)
        Dim porta As String = "/dev/ttyS81"
        For i As Integer = 0 To eventi.Length - 1
            eventi(i) = &HFF
        Next
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : porta = args(i + 1)
                Case "--imei" : imei = args(i + 1)
                Case "--events" : CaricaEventi(args(i + 1))
                Case "--firmware-out" : firmwareOut = args(i + 1)
            End Select
        Next
        ' Factory state: MODEL 13, NUMEROPULSANTI 4, VERSIONEFIRMWARE 5, everything else zero.
        banco1(0) = 13
        banco1(2) = 4
        banco1(4) = 5
        linea = New FileStream(porta, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Console.WriteLine("device stand-in on " & porta & ", IMEI " & imei)
        Dim flusso As New List(Of Byte)
        Dim buf(4095) As Byte
        Do
            Dim n As Integer = linea.Read(buf, 0, buf.Length)
            If n <= 0 Then
                Threading.Thread.Sleep(20)
                Continue Do
            End If
            flusso.AddRange(buf.Take(n))
            While Elabora(flusso)
            End While
        Loop
    End Sub

    ' Takes one whole request off the front of the stream and answers it; False when the request
    ' is not complete yet.
    Private Function Elabora(ByVal flusso As List(Of Byte)) As Boolean
        If flusso.Count = 0 Then Return False
        Dim lunghezza As Integer
        If flusso(0) = &HE9 AndAlso flusso.Count >= 2 AndAlso flusso(1) = &H9E Then
            If flusso.Count < 4 Then Return False
            lunghezza = 4 + flusso(2) + 256 * flusso(3)
        ElseIf flusso(0) = &H40 AndAlso flusso.Count >= 2 AndAlso flusso(1) = &H23 Then
            If flusso.Count < 4 Then Return False
            lunghezza = 6 + 256 * flusso(3) + 4
        ElseIf flusso(0) = &H76 Then
            lunghezza = 4
        Else
            lunghezza = flusso.IndexOf(10) + 1
            If lunghezza = 0 Then Return False
        End If
        If flusso.Count < lunghezza Then Return False
        Dim richiesta() As Byte = flusso.Take(lunghezza).ToArray()
        flusso.RemoveRange(0, lunghezza)
        If richiesta(0) = &HE9 Then
            Frame(richiesta)
        ElseIf richiesta(0) = &H40 Then
            Blocco(richiesta)
        ElseIf richiesta(0) = &H76 Then
            Console.WriteLine("<- vibra " & richiesta(1) & " (no reply)")
        Else
            Testo(Encoding.ASCII.GetString(richiesta).TrimEnd(ChrW(10)).TrimEnd(ChrW(13)))
        End If
        Return True
    End Function

    Private Sub Frame(ByVal r() As Byte)
        Dim target As String = Encoding.ASCII.GetString(r, 10, 4)
        Dim scrivi As Boolean = r(9) = AscW("W"c)
        Select Case target
            Case "PARA"
                Dim banco() As Byte = If(r(16) = 2, banco2, banco1)
                If scrivi Then
                    Array.Copy(r, 18, banco, 0, 1024)
                    Rispondi("PARA write bank " & r(16), Ack(target))
                Else
                    Rispondi("PARA read bank " & r(16), Concat({&HE9, &H9E, &H0, &H4}, banco))
                End If
            Case "EEPR"
                If scrivi Then
                    Array.Copy(r, 18, eeprom, 0, 256)
                    Rispondi("EEPR write", Ack(target))
                Else
                    Rispondi("EEPR read", Concat({&HE9, &H9E, &H0, &H1}, eeprom))
                End If
            Case "IMEI"
                Rispondi("IMEI read", Concat({&HE9, &H9E, &H18, 0, 0, 0, 0, 0, 0}, Encoding.ASCII.GetBytes(imei), {0, 0, 0, 0}))
            Case "eBUF"
                Dim primo As Integer = r(16) + 256 * r(17)
                Dim quanti As Integer = r(18) + 256 * r(19)
                Dim record(32 * quanti - 1) As Byte
                For i As Integer = 0 To record.Length - 1
                    Dim k As Integer = primo * 32 + i
                    record(i) = If(k < eventi.Length, eventi(k), CByte(&HFF))
                Next
                Dim testa(16) As Byte
                testa(0) = &HE9 : testa(1) = &H9E
                Rispondi("eBUF read from " & primo & " count " & quanti, Concat(testa, record, {0, 0, 0, 0}))
            Case Else
                Console.WriteLine("<- unknown frame " & target & " (no reply)")
        End Select
    End Sub

    Private Sub Blocco(ByVal r() As Byte)
        If r(3) = 0 Then
            If firmwareOut <> "" Then
                Dim ultimo As Integer = If(firmware.Count = 0, -1, firmware.Keys.Max())
                Dim immagine((ultimo + 1) * 1536 - 1) As Byte
                For i As Integer = 0 To immagine.Length - 1
                    immagine(i) = &HFF
                Next
                For Each b As KeyValuePair(Of Integer, Byte()) In firmware
                    Array.Copy(b.Value, 0, immagine, b.Key * 1536, 1536)
                Next
                File.WriteAllBytes(firmwareOut, immagine)
            End If
            Console.WriteLine("<- firmware end frame, " & firmware.Count & " blocks stored (no reply)")
            Return
        End If
        Dim numero As Integer = r(5)
        Dim somma As UInteger = 0
        For i As Integer = 0 To 1541
            somma += r(i)
        Next
        If somma <> BitConverter.ToUInt32(r, 1542) Then
            Rispondi("firmware block " & numero & " bad sum", Encoding.ASCII.GetBytes("@#N"))
            Return
        End If
        Dim dati(1535) As Byte
        For i As Integer = 0 To 1535
            dati(i) = CByte((Not (r(6 + i) Xor CByte((numero + 1) And &HFF))) And &HFF)
        Next
        firmware(numero) = dati
        Rispondi("firmware block " & numero, Encoding.ASCII.GetBytes("@#A"))
    End Sub

    Private Sub Testo(ByVal comando As String)
        If comando = "" Then Return
        Select Case comando
            Case "BOOT" : Rispondi("BOOT", Encoding.ASCII.GetBytes("Boot??"))
            Case "BOOTON" : Console.WriteLine("<- BOOTON (no reply)")
            Case Else : Rispondi(comando, Encoding.ASCII.GetBytes("OK " & comando & vbCrLf))
        End Select
    End Sub

    Private Function Ack(ByVal target As String) As Byte()
        Return Concat({&HE9, &H9E, &HA, 0, 0, 0, 0, 0, 0, &H4F}, Encoding.ASCII.GetBytes(target))
    End Function

    ' The whole reply goes out in one write.
    Private Sub Rispondi(ByVal richiesta As String, ByVal risposta() As Byte)
        linea.Write(risposta, 0, risposta.Length)
        linea.Flush()
        Console.WriteLine("<- " & richiesta & " -> " & risposta.Length & " bytes")
    End Sub

    Private Function Concat(ByVal ParamArray parti()() As Byte) As Byte()
        Return parti.SelectMany(Function(p) p).ToArray()
    End Function

    ' A file of raw 32-byte records, from slot 0 on; the slots after them stay empty (FF).
    Private Sub CaricaEventi(ByVal nome As String)
        Dim dati() As Byte = File.ReadAllBytes(nome)
        Array.Copy(dati, eventi, Math.Min(dati.Length, eventi.Length))
    End Sub

End Module
