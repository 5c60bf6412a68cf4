''' <summary>
''' Declares one shared integer and a set of enumerations of constants. Several enumerations pack
''' two values into one integer: a selector in the low byte and option bits above it. These are
''' combined with Or and separated with And. No logic runs here; the values only matter where other
''' code compares or masks them.
''' </summary>
Module Module1
    ''' <summary>
    ''' As a Public member of a Module, this is one shared value that any code in the project can
    ''' reach without qualification.
    ''' </summary>
    Public typeservice As Integer

End Module


Namespace myGlobal

    Public Enum Proto
        PktFSK = 0
        MonoBase = 1
        MonoCripto = 2
        PktFFSK1200 = 3
        PktFFSK2400 = 4
        EosxPP = 5
        EosxArea = 6
    End Enum

    Public Enum LngMsg
        lPar = 1000
        lParNew = 1100
        lAck = 14
        lEep = 256
        lImei = 28
        lEvmin = 533
        lEvmax = 1301
    End Enum
    ''' <summary>
    ''' These members have no explicit values, so they are numbered from 0 in declaration order, and
    ''' inserting or reordering one shifts every later value.
    ''' </summary>
    Public Enum StatusIO
        [null]
        waitsync
        waitparam1
        waitparam2
        waitack
        timeout
        waitackWritePar1
        waitackWritePar2
        waitAckWriteFlash
        waitBoot
        waitEeprom
        waitAckWriteEeprom
        waitimei
        waitEvents
    End Enum
    Public Enum Model
        PKTAeMVHF
        PKTAeMUHF
        PKTAeM869
        FIXAeMVHF
        FIXAeMUHF
        FIXAeM869
        PKTAeBVHF
        PKTAeBUHF
        PKTAeB869
        FIXAeBVHF
        FIXAeBUHF
        FIXAeB869
        PKTAeGPRS
        PKTAeGEOT
        NFCAeRFID
    End Enum
    ''' <summary>
    ''' The first six members count up from 0, while the last four sit in bits &amp;H100, &amp;H200
    ''' and &amp;H400, so a band and a spacing can be joined with Or; for example, BUHF Or D25KHz =
    ''' 2 Or &amp;H200 = &amp;H202. D625KHz is 0, so clear spacing bits read as D625KHz.
    ''' </summary>
    Public Enum Banda
        BVHF
        BVHF169
        BUHF
        BUHF433
        BUHF436
        B869
        D625KHz = 0
        D125KHz = &H100
        D25KHz = &H200
        D50KHz = &H400
    End Enum

    Public Enum Range
        BUFLNG = 1200
        VHFMIN = 150000000
        VHFMAX = 174000000
        UHFMIN = 430000000
        UHFMAX = 470000000
        BUHF_base = 460500000
        BUHF433_base = 433925000
        BUHF436_base = 436006250
        BVHF_base = 160500000
        BVHF169_base = 169412500
        BUHF869_base = 869412500
        BVHF169_min = 169400000
        BVHF169_max = 169475000
        BUHF433_min = 433050000
        BUHF433_max = 434790000
        BUHF436_min = 436006250
        BUHF436_max = 436093750
        BUHF446_min = 446006250
        BUHF446_max = 446093750
        ''' <summary>
        ''' Each of these four values doubles the previous one, from 2400 to 19200, as the Devia
        ''' values do from 850 to 6800.
        ''' </summary>
        SP_625 = 2400
        SP_125 = 4800
        SP_25 = 9600
        SP_50 = 19200
    End Enum

    Public Enum Devia
        DV_625 = 850
        DV_125 = 1700
        DV_25 = 3400
        DV_50 = 6800
    End Enum

    ''' <summary>
    ''' This uses the same packing as Banda: the mode, 0 to 2, is in the low byte, and the note
    ''' choice is in &amp;H100 or &amp;H200, with NOTEALTE as zero.
    ''' </summary>
    Public Enum ModePulse
        TRADIZIONALE = 0
        DUEPULSANTI = 1
        RIARMOVITA = 2
        NOTEALTE = &H0
        NOTEBASSE = &H100
        NOTEALTERNE = &H200
    End Enum
    ''' <summary>
    ''' mkTxStati and mkStatoOn are masks: Qualsiasi Or StatoAperto = &amp;H103, which gives 3 when
    ''' combined with And mkTxStati and &amp;H100 when combined with And mkStatoOn.
    ''' </summary>
    Public Enum StatiDelta
        mkTxStati = &HFF
        SoloSuRichiesta = 0
        SoloStatoOn = 1
        SoloStatoOff = 2
        Qualsiasi = 3
        mkStatoOn = &HFF00
        StatoChiuso = &H0
        StatoAperto = &H100
    End Enum
    ''' <summary>
    ''' Each member is a distinct single bit from &amp;H1 to &amp;H200000, so any set of them can be
    ''' stored together in one integer.
    ''' </summary>
    Public Enum mkBitMapFlag1
        mkRiserva = &H1
        mkUomoATerra = &H2
        mkUomoImmobile = &H4
        mktapTap = &H8
        mkEnabDisab = &H10 'abilitazione uomo a terra dei 2 ingressi digitali
        mkVibraCall = &H20
        mkBeepFeed = &H40
        mkRipristino = &H80
        mkToggleP2P3 = &H100
        mkBeepFeedToggle = &H200
        mkBeepTimeOut = &H400
        mkVibraTimeOut = &H800 'di pressione
        mkLedOnPreallarme = &H1000
        mkLedOnNormalita = &H2000
        mkUomoAttivo = &H4000
        mkRicaricaForMove = &H8000
        mkRicaricaForAllPulse = &H10000
        mkVibraAfterTapTAp = &H20000
        mkDisabUatIfCable = &H40000
        mkBeepForTimeOutAngle = &H80000
        mkAscolto = &H100000
        mkFeedSwitch = &H200000

    End Enum

    ''' <summary>
    ''' Together these eight bits fill one byte, from 1 through 128.
    ''' </summary>
    Public Enum mkBitMapGprs
        mkB1 = 1
        mkB2 = 2
        mkB3 = 4
        mkB4 = 8
        mkB5 = 16
        mkB6 = 32  ' apert. ant. perimetrale funzionalment. ad apert monitorata e chius monitorat. in AePkt
        mkB7 = 64
        mkB8 = 128
    End Enum


    Public Enum ActionCOM
        Append = 1
        Status = 2
        Setting = 3
        SetColor = 4
    End Enum

End Namespace
