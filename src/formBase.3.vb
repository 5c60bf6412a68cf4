' Unpacks a device parameter image from a raw byte buffer into a Parametri object. The image is
' read by one index that walks the buffer in fixed-width steps and converts each slice into a
' numeric or text member. There are two blocks: the first starts at the given offset, and the
' second starts at a fixed 1024 bytes after it, plus 40 more in one display mode. After each text
' field is decoded, one or two of that field's bytes are zeroed inside the caller's buffer, so the
' buffer is changed as a side effect. The result is True when the whole image decodes, and False
' when the header test rejects it or any copy throws.
Imports System.IO.Ports
Imports System.Text
Imports System.Xml.XPath
Imports System.Drawing.Imaging

Partial Public Class formBase
    Inherits System.Windows.Forms.Form

#Region "Private Methods"
    ''' <summary>
    ''' Fills clsPar in place from buf starting at ixsource. All offsets in the comments below are
    ''' counted from that start. Reading the last field touches byte ixsource+2009, or ixsource+2049
    ''' when the 40-byte shift applies. A shorter buf makes Array.Copy throw, and the method then
    ''' returns False. The byte order is whatever BitConverter uses on the running machine; on
    ''' little-endian hardware, the bytes 05 00 read as 5.
    ''' </summary>
    Private Function CopyInMyClass(ByRef buf() As Byte, ByRef clsPar As Parametri, ByVal ixsource As Integer) As Boolean
        Dim ipPKT As Boolean = True
        Dim i As Integer = 0
        ' Keeps the starting offset because the second block is located from it at a fixed
        ' distance, not from wherever the first block's reads end.
        Dim ixOriginal As Integer = ixsource
        ' Scratch buffer of 128 bytes that is reused for every field. Each conversion reads from
        ' index 0, so bytes past the current field are leftovers from earlier copies. The largest
        ' copy before the resize below is 40 bytes.
        Dim appBuf(127) As Byte

        '1) verifica se sono prametri PKT o GPRS
        Array.Copy(buf, ixsource, appBuf, 0, 16)
        ' Any byte equal to 255 at positions 0 to 15 of the image rejects it as PKT
        ' parameters. In that case clsPar is left untouched and False is returned. The 16 bytes
        ' copied for this test are the eight words MODEL through FREEWORD3.
        For i = 0 To 15
            If appBuf(i) = 255 Then ipPKT = False : Exit For
        Next i
        ' Returns before any member of clsPar is written, so a rejected image leaves the object
        ' exactly as it was passed in.
        If ipPKT = False Then Return False

        With clsPar
            ' A buffer that ends too early throws inside Array.Copy. Every member assigned before
            ' that point stays assigned, and every byte already zeroed in buf stays zeroed,
            ' because the Catch branch undoes nothing.
            Try
                'conversione
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ' Each field follows the same three steps: copy its width into appBuf, advance the
                ' index by that width, then convert from appBuf. Converting after the advance is
                ' harmless because the conversion never looks at buf again.
                ixsource += 2
                .MODEL = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .NUMEROPULSANTI = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                ' This word, at offset 4, decides near the end of the method whether the last 34
                ' bytes are decoded or replaced by defaults.
                .VERSIONEFIRMWARE = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .RELEASEFIRMWARE = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .VERSIONEHARDWARE = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FREEWORD1 = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FREEWORD2 = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FREEWORD3 = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                ' The two 4-byte words NUMSERIE and IDENT sit at offsets 16 and 20. DATAPROD then
                ' takes offsets 24 to 39.
                .NUMSERIE = BitConverter.ToUInt32(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .IDENT = BitConverter.ToUInt32(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 16)
                .DATAPROD = System.Text.Encoding.UTF8.GetString(appBuf)
                ' The cleared byte is at offset 15 inside the 16-byte DATAPROD field of buf,
                ' and the string above was decoded before this write.
                buf(ixsource + 15) = CByte(0)
                ixsource += 16

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .CODICE = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .PROTOCOLLO = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .PULSANDMODE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .CODICEREP = BitConverter.ToUInt16(appBuf, 0)


                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .CODICERETE = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .BANDA_DELTA1 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                ' Clearing bit 31 keeps the value inside the positive signed 32-bit range. For
                ' example, the little-endian bytes 10 00 00 80 read as &H80000010 and are stored
                ' as 16.
                .FREQUENZATX_CH1 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .POTENZATX_CH1 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOALZO_1 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TONO_CANALE1 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .BANDA_DELTA2 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .FREQUENZATX_CH2 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .POTENZATX_CH2 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOALZO_2 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TONO_CANALE2 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .BITMAPFLAG = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .VELOCITA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .NUMERORETRY = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .RETRYCONSEC = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOTRARETRY = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .TEMPOPREALLARME = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .ANGOLO = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOINCLINATO = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOIMMOBILE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .NUMEROTIPTAP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .WINDOWTIPTAP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOVIBRACALL = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .NUMBEEPFEED = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .WINDOWBEEP = BitConverter.ToUInt16(appBuf, 0)

                ' Four 32-entry tables follow one another: TXSTATI takes 64 bytes from offset 110,
                ' TEMPOFILTRAON 128 bytes from 174, TEMPOFILTRAOFF 128 bytes from 302, and
                ' CODECONTACTID 64 bytes from 430. Changing any entry width shifts every later
                ' field.
                For i = 0 To 31 '64 bytes (0-63)
                    Array.Copy(buf, ixsource, appBuf, 0, 2)
                    ixsource += 2
                    .TXSTATI(i) = BitConverter.ToUInt16(appBuf, 0)
                Next

                For i = 0 To 31
                    Array.Copy(buf, ixsource, appBuf, 0, 4)
                    ixsource += 4
                    .TEMPOFILTRAON(i) = BitConverter.ToUInt32(appBuf, 0) 'ms
                Next

                For i = 0 To 31
                    Array.Copy(buf, ixsource, appBuf, 0, 4)
                    ixsource += 4
                    .TEMPOFILTRAOFF(i) = BitConverter.ToUInt32(appBuf, 0) 'ms
                Next

                For i = 0 To 31
                    Array.Copy(buf, ixsource, appBuf, 0, 2)
                    ixsource += 2
                    .CODECONTACTID(i) = BitConverter.ToUInt16(appBuf, 0)
                Next

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .TEMPOSOPRAVVIVENZA = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOCLICKONSERVICE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOENABLEMANGROUND = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPORIPRISTINO = BitConverter.ToUInt16(appBuf, 0)

                For i = 0 To 31
                    Array.Copy(buf, ixsource, appBuf, 0, 2)
                    ixsource += 2
                    ' INDICEMAPPA is another 32-entry table of 2-byte words, covering offsets 504
                    ' to 567.
                    .INDICEMAPPA(i) = BitConverter.ToUInt16(appBuf, 0)
                Next

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOENABLE_PLS2PLS3 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .DEVIAZIONE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                ' Both receive frequencies get the same bit-31 mask as the transmit frequencies
                ' above.
                .FREQUENZARX_CH1 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .FREQUENZARX_CH2 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, appBuf, 0, 6)

                ' PASSWORD is decoded from exactly its 6 bytes, at offsets 580 to 585. Unlike most
                ' text fields here, this call limits the decode to the field width.
                .PASSWORD = System.Text.Encoding.UTF8.GetString(appBuf, 0, 6)
                ' The zero is written after the decode, so the string just read keeps the original
                ' byte. Only code that reads buf later sees the cleared byte.
                buf(ixsource + 5) = CByte(0)
                ixsource += 6

                Array.Copy(buf, ixsource, appBuf, 0, 40)
                ' APN is the first 40-byte field, at offset 586. SERVER1 and SERVER2 follow at the
                ' same width, then four 20-byte TELEF fields, which reach offset 791.
                .APN = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 39) = CByte(0)
                ixsource += 40

                Array.Copy(buf, ixsource, appBuf, 0, 6)
                .PIN = System.Text.Encoding.UTF8.GetString(appBuf, 0, 6)
                buf(ixsource + 5) = CByte(0)
                ixsource += 6


                Array.Copy(buf, ixsource, appBuf, 0, 40)
                .SERVER1 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 39) = CByte(0)
                ixsource += 40

                Array.Copy(buf, ixsource, appBuf, 0, 40)
                .SERVER2 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 39) = CByte(0)
                ixsource += 40

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELEF1 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELEF2 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELEF3 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELEF4 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .BITMAPGPRS = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .WAITIP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .WAITCONNECT = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .WAITACK = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .RETRYCACHE = BitConverter.ToUInt16(appBuf, 0)
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .RETRYCALL = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TIMCHK = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TIMVALID = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TIMEKEEP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .MAXSMS4H = BitConverter.ToUInt16(appBuf, 0)
                ' The same word is stored in two members. Likewise, MAXSMS24H is copied into
                ' MAXMSG4H and MAXSMS30G into MAXMSG24H, so each pair always holds equal values
                ' after this method runs.
                .MAXMSG2H = .MAXSMS4H

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .MAXSMS24H = BitConverter.ToUInt16(appBuf, 0)
                .MAXMSG4H = .MAXSMS24H

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .MAXSMS30G = BitConverter.ToUInt16(appBuf, 0)
                .MAXMSG24H = .MAXSMS30G

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TLOOP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TORESET = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FILTRAMOV = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TCHANGEIP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TRETRY = BitConverter.ToUInt16(appBuf, 0)

                ' array of char
                Array.Copy(buf, ixsource, appBuf, 0, 7)
                ' PORT_SRV1 and PORT_SRV2 are 7-byte fields at offsets 828 and 835. Each has the
                ' bytes at its offsets 5 and 6 zeroed in buf.
                .PORT_SRV1 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 5) = CByte(0)
                buf(ixsource + 6) = CByte(0)
                ixsource += 7

                Array.Copy(buf, ixsource, appBuf, 0, 7)
                .PORT_SRV2 = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 5) = CByte(0)
                buf(ixsource + 6) = CByte(0)
                ixsource += 7

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .BATTERIASCARICA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .BATTERIAALLERTA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .BATTERIAMORTA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .BATTERIARICARICA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .REDPULSEONPREALARM = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .REDPULSEOFFPREALARM = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .GREENONSERVICE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .GREENPULSEONSERVICE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .GREENPULSEOFFSERVICE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                ' DUTYCYCLE and CYCLEBUSY are the only 4-byte words in this run of settings, at
                ' offsets 860 and 864.
                .DUTYCYCLE = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .CYCLEBUSY = BitConverter.ToUInt32(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FILTROBREVE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .WINDOWDOUBLE = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .VALOREOSCTUNE = BitConverter.ToUInt16(appBuf, 0)


                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOREBOOT = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .GREEN_PL2PL3 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .GREENPULSEON_PL2PL3 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .GREENPULSEOFF_PL2PL3 = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FLICK = BitConverter.ToUInt16(appBuf, 0)

                ' ReDim without Preserve replaces appBuf with a new zero-filled 64-byte array.
                ' That is enough for NOTEINSTALLAZIONE and for every later copy, the largest of
                ' which is 34 bytes.
                ReDim appBuf(63)
                Array.Copy(buf, ixsource, appBuf, 0, 64)

                ' NOTEINSTALLAZIONE occupies offsets 884 to 947. Its last byte is the one zeroed
                ' in buf.
                .NOTEINSTALLAZIONE = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 63) = CByte(0)
                ixsource += 64

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .TEMPOCODA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .INTENSITA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .VOLUME = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .ALLERTA = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .PKTARIPOSO = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .FREQBEEP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .ADJUSTTEMP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .ADJUSTVBATT = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .ONESTEPVBATT = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .PAUSATIPTAP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                .MAXTIPTAP = BitConverter.ToUInt16(appBuf, 0)

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                ' The four FTXRX words get the same bit-31 mask, at offsets 970, 974, 978 and 982.
                .FTXRX_1 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .FTXRX_2 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .FTXRX_3 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ixsource += 4
                .FTXRX_4 = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                ' INTERVALLOFLICK is the last field of the first block, at offsets 986 and 987.
                ' The first block therefore ends at offset 988.
                .INTERVALLOFLICK = BitConverter.ToUInt16(appBuf, 0)

                ' Bytes 988 to 1023 are never read. The second block always starts 1024 bytes
                ' after the original start, however far the first block's reads got.
                ixsource = 1024 + ixOriginal

                ' When DisplayFromDB is False and PocketNew is True, the whole second block moves
                ' 40 bytes further on. For a start of 0, TELUS1 is then read at 1064 instead of
                ' 1024.
                If DisplayFromDB = False AndAlso PocketNew Then
                    ixsource += 40
                End If
                Array.Copy(buf, ixsource, appBuf, 0, 20)
                ' Four 20-byte TELUS fields take the first 80 bytes of the second block. Each one
                ' is decoded with an explicit length of 20.
                .TELUS1 = System.Text.Encoding.UTF8.GetString(appBuf, 0, 20)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELUS2 = System.Text.Encoding.UTF8.GetString(appBuf, 0, 20)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELUS3 = System.Text.Encoding.UTF8.GetString(appBuf, 0, 20)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .TELUS4 = System.Text.Encoding.UTF8.GetString(appBuf, 0, 20)
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ' The four TXINFOSMS words read the slice first and advance afterwards. The
                ' stepping works out the same as the copy-advance-convert order used elsewhere.
                .TXINFOSMS(0) = BitConverter.ToUInt16(appBuf, 0)

                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TXINFOSMS(1) = BitConverter.ToUInt16(appBuf, 0)

                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TXINFOSMS(2) = BitConverter.ToUInt16(appBuf, 0)

                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TXINFOSMS(3) = BitConverter.ToUInt16(appBuf, 0)

                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 6)
                ' PSWSMS is a 6-byte field at second-block offset 88. The byte at its offset 5 is
                ' zeroed in buf.
                .PSWSMS = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 5) = CByte(0)

                ixsource += 6
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TXINFOSERVER = BitConverter.ToUInt16(appBuf, 0)

                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .PROTOGPRS = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 20)
                ' NICKNAME is a 20-byte field at second-block offset 98.
                .NICKNAME = System.Text.Encoding.UTF8.GetString(appBuf)
                ' 20 byte
                buf(ixsource + 19) = CByte(0)

                ixsource += 20
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ixsource += 2
                ' CORNERPOLY is a 2-byte word at second-block offset 118. The two float tables
                ' begin right after it.
                .CORNERPOLY = BitConverter.ToUInt16(appBuf, 0)

                For i = 0 To 11
                    Array.Copy(buf, ixsource, appBuf, 0, 4)
                    ' Twelve 4-byte floats for POLYX are read with ToSingle, followed by twelve
                    ' for POLYY. Together they take 96 bytes, from second-block offset 120.
                    .POLYX(i) = BitConverter.ToSingle(appBuf, 0) '4byte
                    ixsource += 4
                Next

                For i = 0 To 11
                    Array.Copy(buf, ixsource, appBuf, 0, 4)
                    .POLYY(i) = BitConverter.ToSingle(appBuf, 0) '4byte
                    ixsource += 4
                Next

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .RETRYALARMONTRACK = BitConverter.ToUInt16(appBuf, 0)

                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .REACTMOVE = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ' TIMEOUTPUT and TIMEINPUT are 2-byte words at second-block offsets 220 and 222.
                .TIMEOUTPUT = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TIMEINPUT = BitConverter.ToUInt16(appBuf, 0)
                ' This step covers the 2 bytes of TIMEINPUT plus 134 bytes that are skipped
                ' without being decoded. USERDUNIA therefore starts at second-block offset 358.
                ixsource += 136


                Array.Copy(buf, ixsource, appBuf, 0, 20)
                .USERDUNIA = System.Text.Encoding.UTF8.GetString(appBuf)
                'USERDUNIA
                buf(ixsource + 19) = CByte(0)
                ixsource += 20

                Array.Copy(buf, ixsource, appBuf, 0, 18)
                ' PSWDUNIACHIARO is an 18-byte field. The byte zeroed in buf is the one at its
                ' offset 17.
                .PSWDUNIACHIARO = System.Text.Encoding.UTF8.GetString(appBuf)
                'PSWDUNIACHIARO
                buf(ixsource + 17) = CByte(0)
                ixsource += 18

                Array.Copy(buf, ixsource, appBuf, 0, 34)
                ' PSWDUNIAMD5 is a 34-byte field at second-block offset 396. The byte zeroed in
                ' buf is the one at its offset 33.
                .PSWDUNIAMD5 = System.Text.Encoding.UTF8.GetString(appBuf)
                'PSWDUNIAMD5
                buf(ixsource + 33) = CByte(0)
                ixsource += 34

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ' TRACKTIME gets the same bit-31 mask as the frequency words. It sits at
                ' second-block offset 430.
                .TRACKTIME = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF
                ixsource += 4
                'TRACKTIME

                Array.Copy(buf, ixsource, appBuf, 0, 30)

                ' Fourteen 30-byte strings run from STRSOS to STRGROUNDOFF, 420 bytes in all,
                ' starting at second-block offset 434. Each has the byte at its offset 29 zeroed
                ' in buf.
                .STRSOS = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRSOS
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRCHECK = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRCHECK
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRLOGIN = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRLOGIN
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRLOGOUT = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRLOGOUT
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRTRACKON = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRTRACKON
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRTRACKOFF = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRTRACKOFF
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRSENDPOS = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRSENDPOS
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRMANGROUND = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRMANGROUND
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRPREALL = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRPREALL
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRENDPREALL = System.Text.Encoding.UTF8.GetString(appBuf)
                'STRENDPREALL
                buf(ixsource + 29) = CByte(0)
                ixsource += 30
                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRMOVEMENT = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRINGPARKON = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRGROUNDON = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 30)
                .STRGROUNDOFF = System.Text.Encoding.UTF8.GetString(appBuf)
                buf(ixsource + 29) = CByte(0)
                ixsource += 30

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ' Seven 4-byte floats follow at second-block offset 854: RECT_X1, RECT_X2,
                ' RECT_Y1, RECT_Y2, CIRC_R, CIRC_X and CIRC_Y.
                .RECT_X1 = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                .RECT_X2 = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                .RECT_Y1 = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                .RECT_Y2 = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                .CIRC_R = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                .CIRC_X = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                .CIRC_Y = BitConverter.ToSingle(appBuf, 0)
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 34)
                .IMEIMD5 = System.Text.Encoding.UTF8.GetString(appBuf)
                ' IMEIMD5 is a 34-byte field at second-block offset 882. The byte zeroed in buf is
                ' the one at its offset 32.
                buf(ixsource + 32) = CByte(0)
                ixsource += 34

                Array.Copy(buf, ixsource, appBuf, 0, 16)
                .IMEI = System.Text.Encoding.UTF8.GetString(appBuf)
                ' As with DATAPROD, the cleared byte is at offset 15 of the 16-byte IMEI
                ' field.
                buf(ixsource + 15) = CByte(0)
                ixsource += 16

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .NINVALID = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                ' STRINGINVALID is read as a 2-byte word like its neighbours NINVALID and
                ' TIMNOFIX, at second-block offsets 934 to 937.
                .STRINGINVALID = BitConverter.ToUInt16(appBuf, 0)
                'STRINGINVALID
                ixsource += 2

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TIMNOFIX = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2

                Array.Copy(buf, ixsource, appBuf, 0, 4)
                ' PERIODICREQUEST is masked to 31 bits, and the five 2-byte words from TIMEON to
                ' ONOFFTOGGLE follow it. Together they bring the index to second-block offset 952.
                .PERIODICREQUEST = BitConverter.ToUInt32(appBuf, 0) And &H7FFFFFFF
                'PERIODICREQUEST
                ixsource += 4

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TIMEON = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .TIMESLEEP = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2

                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .MAXTIMEFERMO = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .MAXTRACKTIME = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2
                Array.Copy(buf, ixsource, appBuf, 0, 2)
                .ONOFFTOGGLE = BitConverter.ToUInt16(appBuf, 0)
                ixsource += 2
                ' Only firmware words of 5 or higher decode the last 34 bytes. With
                ' VERSIONEFIRMWARE equal to 4, the Else branch runs instead. Both branches advance
                ' the index by 2+2+30 bytes, so it ends at second-block offset 986 either way.
                If .VERSIONEFIRMWARE >= &H5 Then
                    Array.Copy(buf, ixsource, appBuf, 0, 2)
                    .TIMEASCOLTO = BitConverter.ToUInt16(appBuf, 0)
                    ixsource += 2

                    Array.Copy(buf, ixsource, appBuf, 0, 2)
                    .FLAGASCOLTO = BitConverter.ToUInt16(appBuf, 0)
                    ixsource += 2

                    Array.Copy(buf, ixsource, appBuf, 0, 30)
                    .SETMICROPHONE = System.Text.Encoding.UTF8.GetString(appBuf)
                    buf(ixsource + 29) = CByte(0)
                    ixsource += 30
                Else
                    ' Older firmware gets fixed defaults rather than whatever bytes happen to sit
                    ' in the buffer.
                    .TIMEASCOLTO = 0
                    .FLAGASCOLTO = 0
                    .SETMICROPHONE = ""
                    ' Advancing by the same 34 bytes as the other branch keeps the final index
                    ' identical for both firmware cases.
                    ixsource += 34
                End If
                ' Runs only on the success path, after every member, including the
                ' firmware-dependent ones, has been assigned. The exception path returns without
                ' it.
                .TrimAtNul()
                ' ipPKT is necessarily True here, because the False case returned before the With
                ' block.
                Return ipPKT
            Catch ex As Exception
                ' The caller receives the same False as for a rejected header. It cannot tell a
                ' short buffer from a rejected image, and clsPar may already hold some of the new
                ' values.
                Return False
            End Try
        End With
    End Function

#End Region

End Class
