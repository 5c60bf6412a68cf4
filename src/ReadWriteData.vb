''' <summary>
''' Serializes device settings objects into byte frames and builds read-request frames, all in one
''' header layout. Bytes 0-1 hold 0xE9 0x9E, bytes 2-3 a low-byte-first length counted from byte 4,
''' and byte 9 an ASCII command letter ('W' for writes, 'R' for reads). Bytes 10-13 hold a
''' four-character target name, bytes 14-15 a length counted from byte 16, and 16-17 bank and flag
''' bytes. Each write method clears the caller's buffer and fills fields in a fixed order, advancing
''' the ByRef cursor ix. It then pads the body and back-fills both length words, so ix on return is
''' the frame size. The checksum and CRC table helpers are not called by the frame builders, and
''' CalcolaCRC32 depends on Inizializza having filled crc32Table first.
''' </summary>
Public Class ReadWriteData



#Region "variabili private"

    ''' <summary>
    ''' Shared 256-entry lookup table, so every instance sees the same array; each call to New
    ''' rebuilds it from scratch with the same constant, giving identical contents each time.
    ''' </summary>
    Private Shared table() As UInteger

    ''' <summary>
    ''' Per-instance lookup table filled only by Inizializza; CalcolaCRC32 indexes it with values
    ''' 0-255, so on a fresh instance it is Nothing until Inizializza has run.
    ''' </summary>
    Dim crc32Table() As Long

#End Region

#Region "Metodi pubblici"
    ''' <summary>
    ''' Serializes myEEP into an "EEPR" write frame in Buf and leaves ix at the frame length. Fields
    ''' start at offset 28 and are laid end to end, with no tags or alignment, so only position
    ''' identifies each value. The body from byte 18 is padded to a multiple of 256 before the two
    ''' length words are filled in. Every completed call returns True; a Buf too short for the clear
    ''' or for the writes raises an exception instead.
    ''' </summary>
    Public Function WriteEEPROM(ByVal myEEP As clsEEPROM, ByRef Buf() As Byte, ByRef ix As Integer) As Boolean
        Dim nc, resto As Integer
        Dim j As Integer
        Dim bTmp() As Byte
        Dim ln As Integer
        ' Clears indices 0 to 512, so Buf needs at least 513 elements or Array.Clear throws
        ' IndexOutOfRangeException; bytes 4-8, 16-17 and the reserved gaps rely on this clear to
        ' read as 0.
        Array.Clear(Buf, 0, 512 + 1)
        ' Two-byte frame marker that opens every frame this class builds, read requests included.
        Buf(0) = &HE9
        Buf(1) = &H9E
        ' 0x57 is ASCII 'W', the command byte that marks a write; ReadParameters puts 0x52 ('R')
        ' in the same slot.
        Buf(9) = &H57
        ix = 10 '8(prefisso) + 1(codice) + 1(W)
        'specifico target e bank
        bTmp = System.Text.Encoding.ASCII.GetBytes("EEPR")
        ' The four ASCII bytes of "EEPR" land at 10-13, leaving bytes 14-15 free for the length
        ' word written at the end.
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        'banco e flag
        ix = 18
        ' Re-zeroes bytes 18-27, which are then skipped, so the first EEPROM field always begins
        ' at offset 28; bytes 16-17 stay 0 from the clear because this frame sends no bank or
        ' flag.
        For j = 0 To 9
            Buf(ix + j) = &H0
        Next
        ' Moves the cursor past the ten zero bytes; without this the calibration value would
        ' overwrite them and every later offset would shift back by ten.
        ix += 10
        ' GetBytes returns as many bytes as the property's declared type needs, in the machine's
        ' byte order (little-endian on x86/x64); changing a property's type in clsEEPROM moves
        ' every field after it.
        bTmp = BitConverter.GetBytes(myEEP.CalibraFRC)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        ' Each block appends right after the previous one, so a field's offset is 28 plus the
        ' widths of all fields before it.
        bTmp = BitConverter.GetBytes(myEEP.AdjustTEMP)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        '--------
        bTmp = BitConverter.GetBytes(myEEP.AdjustVBATT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        ' OneStepVBATT follows AdjustVBATT directly; the receiver sees only positions, so swapping
        ' two of these blocks swaps the values it reads.
        bTmp = BitConverter.GetBytes(myEEP.OneStepVBATT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        ' The four battery thresholds (LowBATT, AlertBATT, DeadBATT, RestoreBATT) are written
        ' consecutively in this order.
        bTmp = BitConverter.GetBytes(myEEP.LowBATT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(myEEP.AlertBATT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(myEEP.DeadBATT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(myEEP.RestoreBATT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        ' Prescaler, Stocked, SyncSec and TIMECAR close the field list; after TIMECAR the cursor
        ' skips 14 reserved bytes that stay zero from the clear.
        bTmp = BitConverter.GetBytes(myEEP.Prescaler)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(myEEP.Stocked)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(myEEP.SyncSec)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        ' Last typed field before the reserved area; its end plus 14 is where the Dummy bytes
        ' start.
        bTmp = BitConverter.GetBytes(myEEP.TIMECAR)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        'reserved
        ix += 14


        ' reserved byte
        '------------
        For j = 0 To 64 - 1
            ' Copies exactly 64 entries of Dummy regardless of its length, so Dummy must hold at
            ' least 64 elements or indexing raises IndexOutOfRangeException; any extra entries are
            ' ignored.
            Buf(ix) = myEEP.Dummy(j)
            ix += 1
        Next
        '---------
        nc = ix - 16
        '##################################
        '   filler to 256 bytes
        '##################################
        nc -= 2 'sottraggo i due byte in testa (W,C) che non fanno parte del payload
        ' Pads so the body from byte 18 fills whole 256-byte pages. Example: if the fields end at
        ' ix = 200, nc = 200 - 16 - 2 = 182, resto = 182, and ix grows by 74 to 274, making 274 -
        ' 18 = 256. When resto is 0 no padding is added.
        resto = nc Mod 256
        If resto > 0 Then
            ' The padding bytes are not written, so they read 0 only where Array.Clear reached
            ' them.
            ix += (256 - resto)
        End If
        '##################################
        '   lunghezza (as word) pointer begin 16
        '##################################
        nc = ix - 16
        ' Length from byte 16 to the end, low byte first. Continuing the example, ix = 274 gives
        ' nc = 258, so Buf(14) = 2 and Buf(15) = 1. nc must stay below 65536 or CByte(nc \ 256)
        ' raises OverflowException.
        Buf(14) = CByte(nc Mod 256)
        Buf(15) = CByte(nc \ 256)

        '   lunghezza (as word-1)     oppure with the same 14-15
        '   target lenght from 2 to ...
        nc = ix - 4

        ' Length from byte 4 to the end, low byte first: with ix = 274, nc = 270, so Buf(2) = 14
        ' and Buf(3) = 1.
        Buf(2) = CByte(nc Mod 256)
        Buf(3) = CByte(nc \ 256)

        ' Every completed call returns True; the result lies in Buf and the ByRef ix, which is the
        ' total frame length.
        Return True
    End Function

    ''' <summary>
    ''' Serializes mydep into one "PARA" write frame for bank banco. Its flat field list partly
    ''' overlaps both branches of WriteParameters and adds members of its own (MAXMSG2H, BITMAPIOT,
    ''' RETRY and others). The trailer matches WriteParameters: the body is padded to 128-byte
    ''' blocks, the block count goes in byte 17, and the two length words are back-filled. mydep is
    ''' only read.
    ''' </summary>
    Function WriteParIoT(ByRef mydep As Parametri, ByRef Buf() As Byte, ByRef ix As Integer, ByVal banco As Integer) As Boolean
        Dim k, j, nc, resto As Integer
        Dim bTmp() As Byte
        Dim ln As Integer

        ' Clears indices 0 to 1199, so Buf needs at least 1200 elements; unwritten slots, string
        ' tails and reserved gaps rely on this clear to read as 0.
        Array.Clear(Buf, 0, 1199 + 1)
        Buf(0) = &HE9
        Buf(1) = &H9E
        'codice
        ix = 5
        ' CODICE goes in the header from byte 5 and again in the payload after DATAPROD.
        bTmp = BitConverter.GetBytes(mydep.CODICE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        ' Written after the CODICE copy, so the 'W' command byte holds even if CODICE's bytes
        ' reached offset 9.
        Buf(9) = &H57
        'specifico target e bank
        ix = 10
        bTmp = System.Text.Encoding.ASCII.GetBytes("PARA")
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        'banco e flag
        Buf(16) = CByte(banco)
        Buf(17) = &H0
        'base 18 + 2
        ix = 18
        ' Payload fields start at offset 18, right after the bank and flag bytes, and follow one
        ' another with no gaps.
        bTmp = BitConverter.GetBytes(mydep.MODEL)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.NUMEROPULSANTI)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.VERSIONEFIRMWARE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.RELEASEFIRMWARE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.VERSIONEHARDWARE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.FREEWORD1)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.FREEWORD2)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.FREEWORD3)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.NUMSERIE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.IDENT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        'data di produzione stringa
        bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.DATAPROD)
        nc = mydep.DATAPROD.Length
        ln = bTmp.Length - 1
        ' Encoding.ASCII turns characters outside ASCII into '?', one byte per character; a
        ' Nothing DATAPROD makes GetBytes throw ArgumentNullException.
        For j = 0 To ln
            Buf(ix + j) = bTmp(j)
        Next
        ' After the For loop j equals bTmp.Length (0 for an empty string, since the body never
        ' runs), so the zero terminator lands right after the text.
        Buf(ix + j) = &H0
        ' The slot is a fixed 16 bytes whatever the text length, so up to 15 characters keep their
        ' terminator inside it; longer text runs into the bytes the next field then overwrites.
        ix += 16
        'codice
        bTmp = BitConverter.GetBytes(mydep.CODICE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.PULSANDMODE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.BITMAPFLAG)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.TEMPOPREALLARME)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.ANGOLO)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TEMPOINCLINATO)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TEMPOIMMOBILE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TEMPOVIBRACALL)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.NUMBEEPFEED)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.WINDOWBEEP)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        ' Writes MAXCHAN entries of TXSTATI, then all of TEMPOFILTRAON, TEMPOFILTRAOFF and
        ' CODECONTACTID, one array after another rather than interleaved per channel; each array
        ' needs at least MAXCHAN elements, and MAXCHAN = 0 writes none.
        For k = 0 To mydep.MAXCHAN - 1
            bTmp = BitConverter.GetBytes(mydep.TXSTATI(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next
        For k = 0 To mydep.MAXCHAN - 1
            bTmp = BitConverter.GetBytes(mydep.TEMPOFILTRAON(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next
        For k = 0 To mydep.MAXCHAN - 1
            bTmp = BitConverter.GetBytes(mydep.TEMPOFILTRAOFF(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next
        For k = 0 To mydep.MAXCHAN - 1
            bTmp = BitConverter.GetBytes(mydep.CODECONTACTID(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next

        ' k is reused as the byte index here because the channel loops above have finished with
        ' it.
        bTmp = BitConverter.GetBytes(mydep.TEMPOSOPRAVVIVENZA)
        ln = bTmp.Length - 1
        For k = 0 To ln
            Buf(ix) = bTmp(k)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TEMPOCLICKONSERVICE)
        ln = bTmp.Length - 1
        For k = 0 To ln
            Buf(ix) = bTmp(k)
            ix += 1
        Next


        bTmp = BitConverter.GetBytes(mydep.TEMPOENABLEMANGROUND)
        ln = bTmp.Length - 1
        For k = 0 To ln
            Buf(ix) = bTmp(k)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TEMPORIPRISTINO)
        ln = bTmp.Length - 1
        For k = 0 To ln
            Buf(ix) = bTmp(k)
            ix += 1
        Next

        ' INDICEMAPPA follows the four timing values with another MAXCHAN entries.
        For k = 0 To mydep.MAXCHAN - 1
            bTmp = BitConverter.GetBytes(mydep.INDICEMAPPA(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next
        'tempo enable per la gestione pulsante 2 e 3
        bTmp = BitConverter.GetBytes(mydep.TEMPOENABLE_PLS2PLS3)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        'PSW
        bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PASSWORD)
        nc = mydep.PASSWORD.Length
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix + j) = bTmp(j)
        Next
        Buf(ix + j) = &H0
        ix += 6

        ' After the password slot, ix sits exactly 6 bytes past its start, whatever the password
        ' length.
        bTmp = BitConverter.GetBytes(mydep.BITMAPIOT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.WAITACK)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.WAITRETRY)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.RETRY)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.TIMEKEEP)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.MAXMSG2H)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.MAXMSG4H)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.MAXMSG24H)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.FILTRAMOV)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.REDPULSEONPREALARM)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.REDPULSEOFFPREALARM)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.FILTROBREVE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.WINDOWDOUBLE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.TEMPOREBOOT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        '
        bTmp = BitConverter.GetBytes(mydep.FLICK)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        '----------------------------------
        'libero la stessa memoria
        '1200+64+8   
        ' reserved byte
        '------------
        k = ix
        ' Zeroes 65 bytes from ix without moving ix; the notes text is then copied over the first
        ' of them, so the rest of the 64-byte slot reads 0. The 65th zero is overwritten by the
        ' first INTENSITA byte.
        For j = 0 To 64
            Buf(k) = &H0
            k += 1
        Next
        '........................
        'NOTEINSTALLAZIONE   va messo sempre a 0x00 il payload sempre a 64 
        '........................ 
        bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.NOTEINSTALLAZIONE)
        nc = mydep.NOTEINSTALLAZIONE.Length
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix + j) = bTmp(j)
        Next
        Buf(ix + j) = &H0
        ' Fixed 64-byte notes slot: up to 63 characters keep their terminator inside it.
        ix += 64
        '----------------------------------
        ' BELL
        '----------------------------------
        bTmp = BitConverter.GetBytes(mydep.INTENSITA)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.VOLUME)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.ALLERTA)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.PKTARIPOSO)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.FREQBEEP)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        '----------------------------------
        bTmp = BitConverter.GetBytes(mydep.INTERVALLOFLICK)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
 
        'corner polygon list
        bTmp = BitConverter.GetBytes(mydep.CORNERPOLY)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
  
        ' All twelve X coordinates come first, then all twelve Y coordinates, not X/Y pairs.
        For k = 0 To 11
            bTmp = BitConverter.GetBytes(mydep.POLYX(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next

        For k = 0 To 11
            bTmp = BitConverter.GetBytes(mydep.POLYY(k))
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
        Next

        bTmp = BitConverter.GetBytes(mydep.RETRYALARMONTRACK)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        
        bTmp = BitConverter.GetBytes(mydep.REACTMOVE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        
        bTmp = BitConverter.GetBytes(mydep.TIMEOUTPUT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        
        bTmp = BitConverter.GetBytes(mydep.TIMEINPUT)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TRACKTIME)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        ' The rectangle bounds go in the order X1, X2, Y1, Y2, then the circle values CIRC_R,
        ' CIRC_X, CIRC_Y.
        bTmp = BitConverter.GetBytes(mydep.RECT_X1)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.RECT_X2)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.RECT_Y1)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.RECT_Y2)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.CIRC_R)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.CIRC_X)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.CIRC_Y)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next


        ' NINVALID and STRINGINVALID go through BitConverter, so they are written as numbers, not
        ' text.
        bTmp = BitConverter.GetBytes(mydep.NINVALID)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.STRINGINVALID)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.TIMNOFIX)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next

        bTmp = BitConverter.GetBytes(mydep.PERIODICREQUEST)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.TIMEON)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.TIMESLEEP)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.MAXTIMEFERMO)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        bTmp = BitConverter.GetBytes(mydep.MAXTRACKTIME)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        ' Last field of the frame; the padding that follows starts from here.
        bTmp = BitConverter.GetBytes(mydep.ONOFFTOGGLE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        '##################################
        '   filler to 128 byte
        '##################################
        nc = ix - 16
        ' Pads the body from byte 18 to whole 128-byte blocks. Example: fields ending at ix = 1000
        ' give nc = 982 and resto = 86, so ix grows by 42 to 1042.
        nc -= 2
        resto = nc Mod 128
        If resto > 0 Then
            ix += (128 - resto)
        End If
        '##################################
        '   lunghezza (as word) pointer begin 16
        '##################################
        nc = ix - 16
        ' Length from byte 16, low byte first: ix = 1042 gives nc = 1026, so Buf(14) = 2 and
        ' Buf(15) = 4.
        Buf(14) = CByte(nc Mod 256)
        Buf(15) = CByte(nc \ 256)
        'numero di blocchi 
        nc = nc - 2
        ' Subtracting the two bank/flag bytes leaves the padded body, an exact multiple of 128:
        ' 1024 \ 128 = 8 in the example.
        k = nc \ 128  'fa 10

        ' Replaces the 0 flag written earlier with the block count; CByte limits it to 255 blocks.
        Buf(17) = CByte(k)

        '   lunghezza (as word-1)     oppure with the same 14-15
        '   target lenght from 2 to ...
        nc = ix - 4

        ' Length from byte 4: ix = 1042 gives 1038, so Buf(2) = 14 and Buf(3) = 4.
        Buf(2) = CByte(nc Mod 256)
        Buf(3) = CByte(nc \ 256)


        Return True
    End Function

    ''' <summary>
    ''' Serializes mydep into a "PARA" write frame whose field list depends on banco. Bank 1 holds
    ''' device, radio, network, battery and LED settings. Any other bank holds user phone numbers,
    ''' message strings, geofence and GPS timing fields. Both share the header, the padding to
    ''' 128-byte blocks, the block count in byte 17 and the two length words. ix returns the frame
    ''' size, and every completed call returns True.
    ''' </summary>
    Public Function WriteParameters(ByRef mydep As Parametri, ByRef Buf() As Byte, ByRef ix As Integer, ByVal banco As Integer) As Boolean
        Dim k, j, nc, resto As Integer
        Dim bTmp() As Byte
        Dim ln As Integer

        ' Clears 1200 bytes, so Buf needs at least 1200 elements; the fixed-size string slots and
        ' reserved gaps depend on these zeros.
        Array.Clear(Buf, 0, 1199 + 1)
        Buf(0) = &HE9
        Buf(1) = &H9E
        'codice
        ix = 5
        ' CODICE is copied from byte 5; byte 9 is written afterwards, so the 'W' command byte
        ' survives.
        bTmp = BitConverter.GetBytes(mydep.CODICE)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        Buf(9) = &H57
        'specifico target e bank
        ix = 10
        bTmp = System.Text.Encoding.ASCII.GetBytes("PARA")
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        'banco e flag
        Buf(16) = CByte(banco)
        Buf(17) = &H0
        'base 18 + 2
        ix = 18
        'entra solo nel primo banco  anche se predisposto per il secondo banco
        If banco = 1 Then
            ' Only banco = 1 takes this branch; 0, 2, 3 or any other value gets the second layout
            ' below.
            bTmp = BitConverter.GetBytes(mydep.MODEL)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.NUMEROPULSANTI)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.VERSIONEFIRMWARE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RELEASEFIRMWARE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.VERSIONEHARDWARE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREEWORD1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREEWORD2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREEWORD3)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.NUMSERIE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.IDENT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            'data di produzione stringa
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.DATAPROD)
            ' nc is assigned here but the slot width is fixed at 16 regardless; up to 15
            ' characters keep the terminator inside it.
            nc = mydep.DATAPROD.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 16
            'codice
            bTmp = BitConverter.GetBytes(mydep.CODICE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.PROTOCOLLO)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.PULSANDMODE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.CODICEREP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.CODICERETE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            'radio
            'delta
            bTmp = BitConverter.GetBytes(mydep.BANDA_DELTA1)
            ' Channel 1 radio settings: band, TX frequency, power, TEMPOALZO_1 and tone, in that
            ' order.
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREQUENZATX_CH1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.POTENZATX_CH1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TEMPOALZO_1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TONO_CANALE1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            'delta 2 solo per il secondo dispositivo 
            bTmp = BitConverter.GetBytes(mydep.BANDA_DELTA2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREQUENZATX_CH2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.POTENZATX_CH2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TEMPOALZO_2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TONO_CANALE2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            '
            bTmp = BitConverter.GetBytes(mydep.BITMAPFLAG)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.VELOCITA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.NUMERORETRY)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RETRYCONSEC)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TEMPOTRARETRY)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPOPREALLARME)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.ANGOLO)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPOINCLINATO)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPOIMMOBILE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            ' NUMEROTIPTAP and WINDOWTIPTAP appear only in this layout; WriteParIoT goes straight
            ' from TEMPOIMMOBILE to TEMPOVIBRACALL.
            bTmp = BitConverter.GetBytes(mydep.NUMEROTIPTAP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.WINDOWTIPTAP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TEMPOVIBRACALL)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.NUMBEEPFEED)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.WINDOWBEEP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            ' Four MAXCHAN-long arrays written one after another; each array must hold at least
            ' MAXCHAN elements or indexing throws.
            For k = 0 To mydep.MAXCHAN - 1
                bTmp = BitConverter.GetBytes(mydep.TXSTATI(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next
            For k = 0 To mydep.MAXCHAN - 1
                bTmp = BitConverter.GetBytes(mydep.TEMPOFILTRAON(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next
            For k = 0 To mydep.MAXCHAN - 1
                bTmp = BitConverter.GetBytes(mydep.TEMPOFILTRAOFF(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next
            For k = 0 To mydep.MAXCHAN - 1
                bTmp = BitConverter.GetBytes(mydep.CODECONTACTID(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPOSOPRAVVIVENZA)
            ln = bTmp.Length - 1
            For k = 0 To ln
                Buf(ix) = bTmp(k)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPOCLICKONSERVICE)
            ln = bTmp.Length - 1
            For k = 0 To ln
                Buf(ix) = bTmp(k)
                ix += 1
            Next


            bTmp = BitConverter.GetBytes(mydep.TEMPOENABLEMANGROUND)
            ln = bTmp.Length - 1
            For k = 0 To ln
                Buf(ix) = bTmp(k)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPORIPRISTINO)
            ln = bTmp.Length - 1
            For k = 0 To ln
                Buf(ix) = bTmp(k)
                ix += 1
            Next

            ' INDICEMAPPA gets MAXCHAN entries, followed by the single TEMPOENABLE_PLS2PLS3 value.
            For k = 0 To mydep.MAXCHAN - 1
                bTmp = BitConverter.GetBytes(mydep.INDICEMAPPA(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next
            'tempo enable per la gestione pulsante 2 e 3
            bTmp = BitConverter.GetBytes(mydep.TEMPOENABLE_PLS2PLS3)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next


            ' DEVIAZIONE and the two RX frequencies sit after the per-channel arrays, apart from
            ' the TX groups written earlier.
            bTmp = BitConverter.GetBytes(mydep.DEVIAZIONE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREQUENZARX_CH1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREQUENZARX_CH2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            'PSW
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PASSWORD)
            nc = mydep.PASSWORD.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 6

            'apn
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.APN)
            nc = mydep.APN.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 40
            'pin
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PIN)
            nc = mydep.PIN.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 6
            'server 1
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.SERVER1)
            nc = mydep.SERVER1.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 40
            'server 2
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.SERVER2)
            nc = mydep.SERVER2.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 40
            'telef 1
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELEF1)
            nc = mydep.TELEF1.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'telef 2
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELEF2)
            nc = mydep.TELEF2.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'telef 3
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELEF3)
            nc = mydep.TELEF3.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'telef 4
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELEF4)
            nc = mydep.TELEF4.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'gprs
            bTmp = BitConverter.GetBytes(mydep.BITMAPGPRS)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.WAITIP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.WAITCONNECT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.WAITACK)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RETRYCACHE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RETRYCALL)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TIMCHK)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TIMVALID)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TIMEKEEP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            ' Message rate limits for 4 hours, 24 hours and 30 days, in that order.
            bTmp = BitConverter.GetBytes(mydep.MAXSMS4H)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.MAXSMS24H)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.MAXSMS30G)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TLOOP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TORESET)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FILTRAMOV)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TCHANGEIP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TRETRY)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            'porte 
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PORT_SRV1)
            nc = mydep.PORT_SRV1.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 7

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PORT_SRV2)
            nc = mydep.PORT_SRV2.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 7

            ' Battery thresholds in the order discharged, alert, dead, recharge.
            bTmp = BitConverter.GetBytes(mydep.BATTERIASCARICA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.BATTERIAALLERTA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.BATTERIAMORTA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.BATTERIARICARICA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            ' LED pulse timings for prealarm and service, then duty cycle settings.
            bTmp = BitConverter.GetBytes(mydep.REDPULSEONPREALARM)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.REDPULSEOFFPREALARM)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.GREENONSERVICE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.GREENPULSEONSERVICE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.GREENPULSEOFFSERVICE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.DUTYCYCLE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.CYCLEBUSY)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.FILTROBREVE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.WINDOWDOUBLE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.VALOREOSCTUNE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.TEMPOREBOOT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            '
            bTmp = BitConverter.GetBytes(mydep.GREEN_PL2PL3)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.GREENPULSEON_PL2PL3)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            'GREENPULSEON_PL2PL3
            bTmp = BitConverter.GetBytes(mydep.GREENPULSEOFF_PL2PL3)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            'GREENPULSEOFF_PL2PL3

            bTmp = BitConverter.GetBytes(mydep.FLICK)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            '----------------------------------
            'libero la stessa memoria
            '1200+64+8   
            ' reserved byte
            '------------
            k = ix
            ' Zeroes 65 bytes from ix without moving ix, so the 64-byte notes slot reads 0 after
            ' the text. The last zero falls on the first byte of TEMPOCODA, which overwrites it.
            For j = 0 To 64
                Buf(k) = &H0
                k += 1
            Next
            '........................
            'NOTEINSTALLAZIONE   va messo sempre a 0x00 il payload sempre a 64 
            '........................ 
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.NOTEINSTALLAZIONE)
            nc = mydep.NOTEINSTALLAZIONE.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ' Fixed 64-byte notes slot, as in WriteParIoT.
            ix += 64
            '----------------------------------
            ' BELL
            '----------------------------------
            bTmp = BitConverter.GetBytes(mydep.TEMPOCODA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.INTENSITA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.VOLUME)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.ALLERTA)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.PKTARIPOSO)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FREQBEEP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            '----------------------------------
            bTmp = BitConverter.GetBytes(mydep.ADJUSTTEMP)
            ' Temperature and battery calibration values, then tip-tap timing and the four FTXRX
            ' values.
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.ADJUSTVBATT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.ONESTEPVBATT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            bTmp = BitConverter.GetBytes(mydep.PAUSATIPTAP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.MAXTIPTAP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FTXRX_1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FTXRX_2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FTXRX_3)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.FTXRX_4)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.INTERVALLOFLICK)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

        Else
            'seconda struttura
            'entra solo nel secondo banco
         
            '.....................
            '.....................
            'numero di telefono 1
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELUS1)
            ' Second-bank layout starts at offset 18 with four phone numbers in 20-byte slots (up
            ' to 19 characters each).
            nc = mydep.TELUS1.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'numero di telefono 2
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELUS2)
            nc = mydep.TELUS2.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'numero di telefono 3
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELUS3)
            nc = mydep.TELUS3.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'numero di telefono 4
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.TELUS4)
            nc = mydep.TELUS4.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20
            'codici sms info
            For j = 0 To 3
                bTmp = BitConverter.GetBytes(mydep.TXINFOSMS(j))
                ln = bTmp.Length - 1
                For k = 0 To ln
                    Buf(ix) = bTmp(k)
                    ix += 1
                Next
            Next
            'password sms
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PSWSMS)
            ' PSWSMS uses a 6-byte slot like the bank-1 password.
            nc = mydep.PSWSMS.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 6

            'informazione attivare server  ip
            bTmp = BitConverter.GetBytes(mydep.TXINFOSERVER)
            ' The TXINFOSERVER and PROTOGPRS numeric values sit between the SMS password and
            ' NICKNAME.
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            '
            bTmp = BitConverter.GetBytes(mydep.PROTOGPRS)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            'nome utente gprs
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.NICKNAME)
            ' NICKNAME uses a 20-byte slot.
            nc = mydep.NICKNAME.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20

            'corner polygon list
            bTmp = BitConverter.GetBytes(mydep.CORNERPOLY)
            ' Same polygon encoding as WriteParIoT: the corner value, then 12 X and 12 Y values;
            ' POLYX and POLYY need at least 12 elements each.
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            For k = 0 To 11
                bTmp = BitConverter.GetBytes(mydep.POLYX(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next
            For k = 0 To 11
                bTmp = BitConverter.GetBytes(mydep.POLYY(k))
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
            Next
            ' Track and I/O timing values follow the polygon.
            bTmp = BitConverter.GetBytes(mydep.RETRYALARMONTRACK)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            
            bTmp = BitConverter.GetBytes(mydep.REACTMOVE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            
            bTmp = BitConverter.GetBytes(mydep.TIMEOUTPUT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            
            bTmp = BitConverter.GetBytes(mydep.TIMEINPUT)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next


            '---------------------------------------
            '   134 - 2 = 132
            '   6*18 = 108
            '   116  filler 12 bytes
            '   
            ix += 134

            'user duunia
            'riuso la stringa per occupare spazio
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.USERDUNIA)
            ' Starts 134 bytes past the end of TIMEINPUT; the skipped gap keeps its zeros from the
            ' initial clear.
            nc = mydep.USERDUNIA.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 20

            'riuso la stringa per occupare spazio
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PSWDUNIACHIARO)
            ' 18-byte slot: up to 17 characters fit with their terminator.
            nc = mydep.PSWDUNIACHIARO.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 18

            'riuso la stringa per occupare spazio
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.PSWDUNIAMD5)
            ' 34-byte slot: up to 33 characters fit with their terminator.
            nc = mydep.PSWDUNIAMD5.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 34

            ' TRACKTIME is written as a number between the text slots.
            bTmp = BitConverter.GetBytes(mydep.TRACKTIME)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next

            ' Start of fourteen message strings (STRSOS through STRGROUNDOFF), each in a fixed
            ' 30-byte slot, 420 bytes in all; text of 30 or more characters runs into the next
            ' slot, which then overwrites it.
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRSOS)
            nc = mydep.STRSOS.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRCHECK)
            nc = mydep.STRCHECK.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            ' STRLOGIN skips the nc assignment; the 30-byte slot is the same as for its
            ' neighbours.
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRLOGIN)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRLOGOUT)
            nc = mydep.STRLOGOUT.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRTRACKON)
            nc = mydep.STRTRACKON.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRTRACKOFF)
            nc = mydep.STRTRACKOFF.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRSENDPOS)
            nc = mydep.STRSENDPOS.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRMANGROUND)
            nc = mydep.STRMANGROUND.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRPREALL)
            nc = mydep.STRPREALL.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRENDPREALL)
            nc = mydep.STRENDPREALL.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRMOVEMENT)
            nc = mydep.STRMOVEMENT.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRINGPARKON)
            nc = mydep.STRINGPARKON.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRGROUNDON)
            nc = mydep.STRGROUNDON.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.STRGROUNDOFF)
            nc = mydep.STRGROUNDOFF.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 30
            '----------------------------------
            bTmp = BitConverter.GetBytes(mydep.RECT_X1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RECT_X2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RECT_Y1)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.RECT_Y2)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.CIRC_R)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.CIRC_X)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.CIRC_Y)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            ' 34-byte slot for IMEIMD5, then a 16-byte IMEI slot that fits up to 15 characters
            ' with a terminator.
            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.IMEIMD5)
            nc = mydep.IMEIMD5.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 34

            bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.IMEI)
            nc = mydep.IMEI.Length
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix + j) = bTmp(j)
            Next
            Buf(ix + j) = &H0
            ix += 16
            '
            bTmp = BitConverter.GetBytes(mydep.NINVALID)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.STRINGINVALID)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TIMNOFIX)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.PERIODICREQUEST)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TIMEON)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.TIMESLEEP)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.MAXTIMEFERMO)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.MAXTRACKTIME)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            bTmp = BitConverter.GetBytes(mydep.ONOFFTOGGLE)
            ln = bTmp.Length - 1
            For j = 0 To ln
                Buf(ix) = bTmp(j)
                ix += 1
            Next
            ' Firmware version 5 or later gets the listening fields and the microphone string;
            ' older versions get a zero-filled block in their place.
            If mydep.VERSIONEFIRMWARE >= 5 Then
                bTmp = BitConverter.GetBytes(mydep.TIMEASCOLTO)
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next
                bTmp = BitConverter.GetBytes(mydep.FLAGASCOLTO)
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix) = bTmp(j)
                    ix += 1
                Next

                'MICROFONO
                bTmp = System.Text.Encoding.ASCII.GetBytes(mydep.SETMICROPHONE)
                nc = mydep.SETMICROPHONE.Length
                ln = bTmp.Length - 1
                For j = 0 To ln
                    Buf(ix + j) = bTmp(j)
                Next
                Buf(ix + j) = &H0
                ' Fixed 30-byte microphone string slot.
                ix += 30
            Else

                ' Older firmware gets four explicit zero bytes, then a 30-byte skip left zero by
                ' the clear; the later padding and lengths are computed from wherever ix ends.
                Buf(ix) = &H0
                ix += 1
                Buf(ix) = &H0
                ix += 1
                Buf(ix) = &H0
                ix += 1
                Buf(ix) = &H0
                ix += 1
                ix += 30
            End If
        End If
        '##################################
        '   filler to 128 byte
        '##################################
        nc = ix - 16
        ' Pads the body from byte 18 to whole 128-byte blocks. For example, ix = 1290 gives nc =
        ' 1272 and resto = 120, so ix grows by 8 to 1298.
        nc -= 2
        resto = nc Mod 128
        If resto > 0 Then
            ix += (128 - resto)
        End If
        '##################################
        '   lunghezza (as word) pointer begin 16
        '##################################
        nc = ix - 16
        ' Length from byte 16, low byte first: ix = 1298 gives 1282, so Buf(14) = 2 and Buf(15) =
        ' 5.
        Buf(14) = CByte(nc Mod 256)
        Buf(15) = CByte(nc \ 256)
        'numero di blocchi 
        nc = nc - 2
        ' The padded body divided by 128 gives the block count: (1282 - 2) \ 128 = 10 for the
        ' example above.
        k = nc \ 128  'fa 10

        ' Replaces the 0 flag written at byte 17 with the block count; more than 255 blocks would
        ' overflow CByte.
        Buf(17) = CByte(k)

        '   lunghezza (as word-1)     oppure with the same 14-15
        '   target lenght from 2 to ...
        nc = ix - 4

        ' Length from byte 4: ix = 1298 gives 1294, so Buf(2) = 14 and Buf(3) = 5.
        Buf(2) = CByte(nc Mod 256)
        Buf(3) = CByte(nc \ 256)


        Return True

    End Function
    ''' <summary>
    ''' Builds a read request ('R' at byte 9) for the four-character target targetRead and leaves ix
    ''' at the request length. Unlike the write methods it does not clear Buf, so only the bytes
    ''' written here are set; mydep supplies just CODICE. "PARA" requests carry a bank, "eBUF"
    ''' requests carry a 16-bit bank value and block number, and any other target gets zero bank and
    ''' flag. Every completed call returns True.
    ''' </summary>
    Public Function ReadParameters(ByRef mydep As Parametri, ByRef Buf() As Byte, ByRef ix As Integer, ByVal targetRead As String, ByVal banco As Integer, Optional ByVal nblk As Integer = 0) As Boolean
        Dim j As Integer = 0
        Dim bTmp() As Byte
        Dim ln As Integer

        Buf(0) = &HE9
        Buf(1) = &H9E
        ' Length from byte 4, preset for an 18-byte request: 18 - 4 = 14 = 0x0E. The eBUF branch
        ' overwrites it for its longer frame.
        Buf(2) = &HE
        Buf(3) = &H0
        Buf(4) = &H0

        ix = 5
        ' CODICE fills bytes from 5; byte 9 is written afterwards, so the command byte survives.
        bTmp = BitConverter.GetBytes(mydep.CODICE) 'copio il codice univoco
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        Buf(9) = &H52       'read control
        'specifico target e bank
        ix = 10
        ' targetRead is expected to be four characters filling bytes 10-13; bytes 14-15 are
        ' written right after, so a fifth or sixth character is overwritten. A Nothing target
        ' makes GetBytes throw ArgumentNullException.
        bTmp = System.Text.Encoding.ASCII.GetBytes(targetRead)
        ln = bTmp.Length - 1
        For j = 0 To ln
            Buf(ix) = bTmp(j)
            ix += 1
        Next
        ' Length from byte 16 for the default request: 18 - 16 = 2.
        Buf(14) = &H2
        Buf(15) = &H0

        If targetRead = "PARA" Then
            ' For any other bank number this method writes neither byte 16 nor byte 17, so they
            ' keep whatever Buf already held.
            If banco = 1 Or banco = 2 Then
                Buf(16) = CByte(banco)
                Buf(17) = &H8
            End If
            ' A PARA request ends at byte 18, matching the preset lengths in bytes 2-3 and 14-15.
            ix = 18
   
        ElseIf targetRead = "eBUF" Then ' nblk va da 0 a 16
            ' banco goes out as a 16-bit value, low byte first, and nblk likewise at bytes 18-19;
            ' both must be in 0-65535 or CByte raises OverflowException.
            Buf(16) = CByte(banco Mod 256) 'errore 
            Buf(17) = CByte(banco \ 256) 'errore 
            Buf(18) = CByte(nblk Mod 256) 'numero blocco di 128 bytes
            Buf(19) = CByte(nblk \ 256) 'numero blocco di 128 bytes
            ' The request grows to 20 bytes, so both length words are rewritten: 20 - 4 = 16 =
            ' 0x10 in bytes 2-3, and 20 - 16 = 4 in bytes 14-15.
            Buf(2) = &H10
            Buf(3) = &H0
            Buf(14) = &H4
            Buf(15) = &H0
            ix = 16 + 4
        Else
            ' Other targets get zero bank and flag and keep the 18-byte lengths preset above.
            Buf(16) = &H0
            Buf(17) = &H0
            ix = 18
        End If

        Return True
    End Function
    ''' <summary>
    ''' Adds the first lngb bytes as unsigned values. An lngb of 0 or less returns 0, and an lngb
    ''' beyond the array length raises IndexOutOfRangeException. With VB's default overflow
    ''' checking, a sum past UInteger.MaxValue raises OverflowException rather than wrapping, which
    ''' takes more than about 16.8 million bytes of 0xFF.
    ''' </summary>
    Public Shared Function ComputeChecksum(ByVal bytes As Byte(), ByVal lngb As Integer) As UInteger
        Dim checksum As UInteger = 0
        For j As Integer = 0 To lngb - 1
            checksum += bytes(j)
        Next
        Return checksum

    End Function
    ''' <summary>
    ''' Fills the shared table. No instance state is involved, so every instance sees the same
    ''' result, and the table is refilled each time an instance is created.
    ''' </summary>
    Public Sub New()
        ' The lookup table used to calculate the CRC-32 is independent
        ' of the data that we are going to process so it is best
        ' to build it once only in the constructor.
        Const polynomial As UInteger = &H11080A15UI ' Polynome reflechi

        ' Upper bound 255 gives 256 entries, one per byte value.
        table = New UInteger(255) {}

        ' 256 values representing ASCII character codes.
        Dim crc As UInteger = 0
        ' Loops i from 0 to 255; table.Length - 1 is converted to UInteger so the loop variable
        ' and the bound share one type.
        For i As UInteger = 0 To CType(table.Length - 1, UInteger)
            crc = i
            ' Eight steps, one per bit: each shifts right by one and, when the outgoing low bit
            ' was 1, xors in the constant. For i = 0 no step ever xors, so table(0) = 0; any odd i
            ' xors on the first step.
            For j As Integer = 8 To 1 Step -1
                If (crc And 1) = 1 Then
                    crc = (crc >> 1) Xor polynomial
                Else
                    crc >>= 1
                End If
            Next
            ' CInt is needed because arrays are indexed by Integer and i is a UInteger.
            table(CInt(i)) = crc
        Next
    End Sub
#End Region

#Region "metodi Private"
    ''' <summary>
    ''' Fills crc32Table with 256 lookup values using the same shift-and-xor scheme as New, but with
    ''' 64-bit Long arithmetic and the constant lval. CalcolaCRC32 reads this table, so this routine
    ''' must run on the instance first.
    ''' </summary>
    Private Sub Inizializza()
        Dim CRC32 As Long
        Dim i As Integer, j As Integer
        Const lval As Long = &HEDB88320

        ' ReDim with upper bound 256 creates 257 slots; the loop fills indices 0 to 255.
        ReDim crc32Table(256)
        For i = 0 To 255
            ' crea il lookup di 256 possibili valori
            CRC32 = i
            For j = 8 To 1 Step -1
                If (CRC32 And 1) Then
                    ' Long has no unsigned shift here, so a logical right shift by one is built by
                    ' clearing bit 0, dividing by 2 and clearing bit 31. Example: 5 becomes 4,
                    ' then 2, and the constant is then xored in because the low bit was 1.
                    CRC32 = ((CRC32 And &HFFFFFFFE) \ 2) And &H7FFFFFFF
                    CRC32 = CRC32 Xor lval
                Else
                    ' Same one-bit shift without the xor: 6 becomes 3.
                    CRC32 = ((CRC32 And &HFFFFFFFE) \ 2) And &H7FFFFFFF
                End If
            Next j
            ' After eight steps the value is stored for byte i; for i = 0 nothing is ever xored,
            ' so entry 0 is 0.
            crc32Table(i) = CRC32
        Next i
    End Sub
    ''' <summary>
    ''' Runs a table-driven 32-bit CRC over every byte of Buffer, starting from an all-ones register
    ''' and complementing it at the end. An empty Buffer skips the loop, so the register stays all
    ''' ones and its complement has zero in the low 32 bits. A Nothing Buffer makes For Each throw
    ''' NullReferenceException.
    ''' </summary>
    Private Sub CalcolaCRC32(ByVal CRC32 As Long, ByVal Buffer() As Byte)

        Dim bVal As Byte
        Dim iLookup As Integer
        ' All-ones start value; in VB this hex literal is Integer -1, which widens to a Long with
        ' every bit set.
        Dim CRC As Long = &HFFFFFFFF

        For Each bVal In Buffer
            ' And binds tighter than Xor, so this is (CRC And &HFF) Xor bVal, always an index from
            ' 0 to 255.
            iLookup = CRC And &HFF Xor bVal
            ' Shifts the register right by eight bits (clear the low byte, divide by 256, keep 24
            ' bits) and xors in the table entry for the index computed above.
            CRC = (CRC And &HFFFFFF00) \ &H100 And &HFFFFFF Xor crc32Table(iLookup)
        Next bVal
        ' The final complement; in the empty-buffer case it turns the all-ones start value into 0
        ' in the low 32 bits.
        CRC32 = Not CRC
    End Sub
#End Region


End Class
