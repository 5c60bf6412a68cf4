''' <summary>
''' The device's parameter block. The fields follow the order and the width of the wire image
''' (ReadWriteData.WriteParameters and formBase.CopyInMyClass): UShort 2 bytes, UInteger 4 bytes,
''' Single 4 bytes, strings in fixed slots of the width noted beside them.
''' </summary>
Public Class Parametri
    ''' <summary>
    ''' Per-channel arrays are declared with upper bound MAXCHAN - 1, so each holds 32 entries,
    ''' indices 0 to 31.
    ''' </summary>
    Public Const MAXCHAN As Integer = 32
    Public Const TICK As Integer = 20               'ms per step
    Public Const TICK100 As Integer = 100           'step di 100 ms

    Public MODEL As UShort
    Public NUMEROPULSANTI As UShort
    Public VERSIONEFIRMWARE As UShort
    Public RELEASEFIRMWARE As UShort
    Public VERSIONEHARDWARE As UShort
    Public FREEWORD1 As UShort
    Public FREEWORD2 As UShort
    Public FREEWORD3 As UShort
    Public NUMSERIE As UInteger
    Public IDENT As UInteger
    ''' <summary>
    ''' Text fields start as "" rather than Nothing. TrimAtNul skips any that are Nothing, and Clone
    ''' shares them between copies, which does no harm because a string cannot be changed in place.
    ''' </summary>
    Public DATAPROD As String = ""            '16 byte
    Public CODICE As UInteger
    Public PROTOCOLLO As UShort
    Public PULSANDMODE As UShort
    Public CODICEREP As UShort
    Public CODICERETE As UInteger
    Public BANDA_DELTA1 As UShort
    Public FREQUENZATX_CH1 As UInteger
    Public POTENZATX_CH1 As UShort
    Public TEMPOALZO_1 As UShort
    Public TONO_CANALE1 As UShort
    Public BANDA_DELTA2 As UShort
    Public FREQUENZATX_CH2 As UInteger
    Public POTENZATX_CH2 As UShort
    Public TEMPOALZO_2 As UShort
    Public TONO_CANALE2 As UShort
    Public BITMAPFLAG As UInteger
    Public VELOCITA As UShort
    Public NUMERORETRY As UShort
    Public RETRYCONSEC As UShort
    Public TEMPOTRARETRY As UShort
    Public TEMPOPREALLARME As UInteger
    Public ANGOLO As UShort
    Public TEMPOINCLINATO As UShort
    Public TEMPOIMMOBILE As UShort
    Public NUMEROTIPTAP As UShort
    Public WINDOWTIPTAP As UShort
    Public TEMPOVIBRACALL As UShort
    Public NUMBEEPFEED As UShort
    Public WINDOWBEEP As UShort
    Public TXSTATI(MAXCHAN - 1) As UShort
    Public TEMPOFILTRAON(MAXCHAN - 1) As UInteger
    Public TEMPOFILTRAOFF(MAXCHAN - 1) As UInteger
    Public CODECONTACTID(MAXCHAN - 1) As UShort
    Public TEMPOSOPRAVVIVENZA As UInteger
    Public TEMPOCLICKONSERVICE As UShort
    Public TEMPOENABLEMANGROUND As UShort
    Public TEMPORIPRISTINO As UShort
    Public INDICEMAPPA(MAXCHAN - 1) As UShort
    Public TEMPOENABLE_PLS2PLS3 As UShort
    Public DEVIAZIONE As UShort
    Public FREQUENZARX_CH1 As UInteger
    Public FREQUENZARX_CH2 As UInteger
    Public PASSWORD As String = ""            '6 byte
    Public APN As String = ""            '40 byte
    Public PIN As String = ""            '6 byte
    Public SERVER1 As String = ""            '40 byte
    Public SERVER2 As String = ""            '40 byte
    Public TELEF1 As String = ""            '20 byte
    Public TELEF2 As String = ""            '20 byte
    Public TELEF3 As String = ""            '20 byte
    Public TELEF4 As String = ""            '20 byte
    Public BITMAPGPRS As UInteger
    Public WAITIP As UShort
    Public WAITCONNECT As UShort
    Public WAITACK As UShort
    Public RETRYCACHE As UShort
    Public RETRYCALL As UShort
    Public TIMCHK As UShort
    Public TIMVALID As UShort
    Public TIMEKEEP As UShort
    Public MAXSMS4H As UShort
    Public MAXSMS24H As UShort
    Public MAXSMS30G As UShort
    Public TLOOP As UShort
    Public TORESET As UShort
    Public FILTRAMOV As UShort
    Public TCHANGEIP As UShort
    Public TRETRY As UShort
    Public PORT_SRV1 As String = ""            '7 byte
    Public PORT_SRV2 As String = ""            '7 byte
    Public BATTERIASCARICA As UShort
    Public BATTERIAALLERTA As UShort
    Public BATTERIAMORTA As UShort
    Public BATTERIARICARICA As UShort
    Public REDPULSEONPREALARM As UShort
    Public REDPULSEOFFPREALARM As UShort
    Public GREENONSERVICE As UShort
    Public GREENPULSEONSERVICE As UShort
    Public GREENPULSEOFFSERVICE As UShort
    Public DUTYCYCLE As UInteger
    Public CYCLEBUSY As UInteger
    Public FILTROBREVE As UShort
    Public WINDOWDOUBLE As UShort
    Public VALOREOSCTUNE As UShort
    Public TEMPOREBOOT As UShort
    Public GREEN_PL2PL3 As UShort
    Public GREENPULSEON_PL2PL3 As UShort
    Public GREENPULSEOFF_PL2PL3 As UShort
    Public FLICK As UShort
    Public NOTEINSTALLAZIONE As String = ""            '64 byte
    Public TEMPOCODA As UShort
    Public INTENSITA As UShort
    Public VOLUME As UShort
    Public ALLERTA As UShort
    Public PKTARIPOSO As UShort
    Public FREQBEEP As UShort
    Public ADJUSTTEMP As UShort
    Public ADJUSTVBATT As UShort
    Public ONESTEPVBATT As UShort
    Public PAUSATIPTAP As UShort
    Public MAXTIPTAP As UShort
    Public FTXRX_1 As UInteger
    Public FTXRX_2 As UInteger
    Public FTXRX_3 As UInteger
    Public FTXRX_4 As UInteger
    Public INTERVALLOFLICK As UShort
    Public TELUS1 As String = ""            '20 byte
    Public TELUS2 As String = ""            '20 byte
    Public TELUS3 As String = ""            '20 byte
    Public TELUS4 As String = ""            '20 byte
    ''' <summary>
    ''' Four entries, indices 0 to 3.
    ''' </summary>
    Public TXINFOSMS(3) As UShort
    Public PSWSMS As String = ""            '6 byte
    Public TXINFOSERVER As UShort
    Public PROTOGPRS As UShort
    Public NICKNAME As String = ""            '20 byte
    Public CORNERPOLY As UShort
    ''' <summary>
    ''' Twelve vertices, indices 0 to 11, paired by index with POLYY; formMap lets at most
    ''' MAXVERTICI = 12 corners be drawn.
    ''' </summary>
    Public POLYX(11) As Single
    Public POLYY(11) As Single
    Public RETRYALARMONTRACK As UShort
    Public REACTMOVE As UShort
    Public TIMEOUTPUT As UShort
    Public TIMEINPUT As UShort
    Public USERDUNIA As String = ""            '20 byte
    Public PSWDUNIACHIARO As String = ""            '18 byte
    Public PSWDUNIAMD5 As String = ""            '34 byte
    Public TRACKTIME As UInteger
    Public STRSOS As String = ""            '30 byte
    Public STRCHECK As String = ""            '30 byte
    Public STRLOGIN As String = ""            '30 byte
    Public STRLOGOUT As String = ""            '30 byte
    Public STRTRACKON As String = ""            '30 byte
    Public STRTRACKOFF As String = ""            '30 byte
    Public STRSENDPOS As String = ""            '30 byte
    Public STRMANGROUND As String = ""            '30 byte
    Public STRPREALL As String = ""            '30 byte
    Public STRENDPREALL As String = ""            '30 byte
    Public STRMOVEMENT As String = ""            '30 byte
    Public STRINGPARKON As String = ""            '30 byte
    Public STRGROUNDON As String = ""            '30 byte
    Public STRGROUNDOFF As String = ""            '30 byte
    Public RECT_X1 As Single
    Public RECT_X2 As Single
    Public RECT_Y1 As Single
    Public RECT_Y2 As Single
    Public CIRC_R As Single
    Public CIRC_X As Single
    Public CIRC_Y As Single
    Public IMEIMD5 As String = ""            '34 byte
    Public IMEI As String = ""            '16 byte
    Public NINVALID As UShort
    Public STRINGINVALID As UShort
    Public TIMNOFIX As UShort
    Public PERIODICREQUEST As UInteger
    Public TIMEON As UShort
    Public TIMESLEEP As UShort
    Public MAXTIMEFERMO As UShort
    Public MAXTRACKTIME As UShort
    Public ONOFFTOGGLE As UShort
    Public TIMEASCOLTO As UShort
    Public FLAGASCOLTO As UShort
    Public SETMICROPHONE As String = ""            '30 byte

    'usati solo dalla scrittura IoT
    Public MAXMSG2H As UShort
    ''' <summary>
    ''' Clone and TrimAtNul treat these IoT fields like all the others, since both walk every public
    ''' field.
    ''' </summary>
    Public MAXMSG4H As UShort
    Public MAXMSG24H As UShort
    Public BITMAPIOT As UShort
    Public WAITRETRY As UShort
    Public RETRY As UShort

    'tabelle INDICEMAPPA per tipo di dispositivo
    Public INDICEMAPPAGPRS(MAXCHAN - 1) As UShort
    ''' <summary>
    ''' Like INDICEMAPPA, each holds 32 entries, and Clone gives the copy arrays of its own for them
    ''' too.
    ''' </summary>
    Public INDICEMAPPARADIO(MAXCHAN - 1) As UShort

    ''' <summary>
    ''' A copy with arrays of its own, so changing one block leaves the other as it was.
    ''' </summary>
    Public Function Clone() As Parametri
        ' MemberwiseClone copies every number as it is but only the reference of each array, so
        ' until the loop below both blocks would still share TXSTATI, POLYX and the other arrays.
        Dim copia As Parametri = CType(Me.MemberwiseClone(), Parametri)
        ' GetFields also returns the public constants; they are Integer, not arrays, so the test
        ' below passes over them.
        For Each campo As Reflection.FieldInfo In GetType(Parametri).GetFields()
            ' Array.Clone copies the elements, all numbers here, so the copy is complete: after c
            ' = p.Clone(), setting c.TXSTATI(0) = 5 leaves p.TXSTATI(0) unchanged. An array field
            ' set to Nothing would make this line throw.
            If campo.FieldType.IsArray Then campo.SetValue(copia, CType(campo.GetValue(Me), Array).Clone())
        Next
        Return copia
    End Function

    ''' <summary>
    ''' Cuts every text field at its first NUL: the device pads its text slots with zeros.
    ''' </summary>
    Public Sub TrimAtNul()
        ' Every public String field is handled, whatever its slot width; numeric fields and
        ' constants are left alone.
        For Each campo As Reflection.FieldInfo In GetType(Parametri).GetFields()
            ' Fields that are Nothing are skipped, since calling Split on them would fail.
            If campo.FieldType Is GetType(String) AndAlso campo.GetValue(Me) IsNot Nothing Then
                ' Split at NUL and keep the first piece: "ABC" followed by NULs becomes "ABC",
                ' text with no NUL stays whole, and a slot that starts with NUL becomes "".
                campo.SetValue(Me, CStr(campo.GetValue(Me)).Split(ChrW(0))(0))
            End If
        Next
    End Sub
End Class
