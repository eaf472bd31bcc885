' Shared enumerations for the namespace: protocol and model codes, lengths, I/O states, numeric
' ranges and bit-mask layouts. Some mask enums pack two fields into one Integer, to be combined
' with Or and split with And. Members without an explicit value are numbered from 0 in declaration
' order.
Namespace myGlobal
    ''' <summary>
    ''' Members are numbered 0 to 6, so inserting one renumbers every later member.
    ''' </summary>
    Public Enum Proto
        PktFSK        ' USA FSK
        MonoBase      ' PF,PX1..PX4 CON CONV.ECPLUSS
        MonoCripto    ' PF,PX1..PX4 CON CONV.CRIPTO-AxTERIX
        PktFFSK1200     ' USA FFSK 1200
        PktFFSK2400
        EosxPP         ' Versione PuntoPunto
        EosxArea          ' Versione Multiplex Area
    End Enum
    ''' <summary>
    ''' Members are numbered 0 to 16, so inserting one shifts every later value.
    ''' </summary>
    Public Enum Model
        PKTAeMVHF    'Porta la sigla solo il VHF,UHF sono VHFxxx 
        PKTAeMUHF
        PKTAeM869
        PKTAeM433
        FIXAeMVHF    'Porta la sigla solo il VHF,UHF sono VHFxxx 
        FIXAeMUHF
        FIXAeM869
        FIXAeM433
        PKTAeBVHF
        PKTAeBUHF
        PKTAeB869
        FIXAeBVHF    'Porta la sigla solo il VHF,UHF sono VHFxxx 
        FIXAeBUHF
        FIXAeB869
        PKTAeGPRS
        PKTAeGEOT
        NFCAeRFID
    End Enum

    Public Enum LngMsg
        lPar = 1000
        lAck = 14
        lEep = 256
    End Enum
    ''' <summary>
    ''' Starts at 1, so an unset ActionCOM variable, whose value is 0, matches no member.
    ''' </summary>
    Public Enum ActionCOM
        Append = 1
        Status = 2
        Setting = 3
        SetColor = 4
    End Enum
    ''' <summary>
    ''' null is 0, so a newly declared StatusIO variable starts as null.
    ''' </summary>
    Public Enum StatusIO
        null
        waitsync
        waitparam
        waitack
        timeout
        waitackWritePar
        waitAckWriteFlash
        waitBoot
        waitEeprom
        waitAckWriteEeprom
    End Enum
    ''' <summary>
    ''' Each value doubles the previous one, from 850 to 6800.
    ''' </summary>
    Public Enum Devia
        DV_625 = 850
        DV_125 = 1700
        DV_25 = 3400
        DV_50 = 6800
    End Enum
    ''' <summary>
    ''' ^ yields a Double, which becomes the Integer constant at compile time, so 150 * 10 ^ 6 gives
    ''' 150000000. Every value stays below the Integer limit of 2147483647.
    ''' </summary>
    Public Enum Range
        BUFLNG = 1100
        VHFMIN = 150 * 10 ^ 6
        VHFMAX = 174 * 10 ^ 6
        UHFMIN = 430 * 10 ^ 6
        UHFMAX = 470 * 10 ^ 6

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

        BUHF436_min = 436006250  ' MODIFICATO IL 14/04/2014
        BUHF436_max = 436093750

        BUHF446_min = 446006250  ' MODIFICATO IL 14/04/2014
        BUHF446_max = 446093750

        ''' <summary>
        ''' Each value doubles the previous one, from 2400 to 19200.
        ''' </summary>
        SP_625 = 2400
        SP_125 = 4800
        SP_25 = 9600
        SP_50 = 19200

    End Enum
    ''' <summary>
    ''' The first six members take 0 to 5 in the low byte, while the D members use bits 8 to 10, so
    ''' one of each can be Or-ed together. BVHF and D625KHz are both 0, so a plain 0 means both.
    ''' </summary>
    Public Enum Banda
        BVHF
        BVHF169
        BUHF
        BUHF433
        BUHF436
        B869
        D625KHz = 0
        D125KHz = 256
        D25KHz = 512
        D50KHz = 1024
    End Enum


    ''' <summary>
    ''' Uses the same layout as Banda: modes 0 to 2 in the low bits and note choices in bits 8 and
    ''' 9, with NOTEALTE being 0.
    ''' </summary>
    Public Enum ModePulse
        TRADIZIONALE
        DUEPULSANTI
        RIARMOVITA

        NOTEALTE = 0
        NOTEBASSE = 256
        NOTEALTERNE = 512
    End Enum


    ''' <summary>
    ''' For example, Qualsiasi Or StatoAperto gives &amp;H103. And with mkTxStati returns 3, and And
    ''' with mkStatoOn returns &amp;H100.
    ''' </summary>
    Public Enum StatiDelta
        mkTxStati = 255                    ' 00000000 11111111 ( NEL BYTE BASSO SONO MEMORIZZATI GLI STATI DELTA TX                                     
        SoloSuRichiesta = &H0
        SoloStatoOn = &H1
        SoloStatoOff = &H2
        Qualsiasi = &H3


        mkStatoOn = 65280                  ' 11111111 00000000      ( NEL BYTE ALTO SONO MEMORIZZATI GLI STATI ON in RX                                 
        StatoChiuso = &H0
        StatoAperto = &H100                ' 00000001 00000000                          
    End Enum

    ''' <summary>
    ''' Each member is one bit, from bit 0 (1) to bit 19 (524288), so any set of them fits in one
    ''' Integer.
    ''' </summary>
    Public Enum mkBitMapFlag1
        mkRiserva = 1
        mkUomoATerra = 2
        mkUomoImmobile = 4
        mktapTap = 8
        mkEnabDisab = 16


        mkVibraCall = 32
        mkBeepFeed = 64
        mkRipristino = 128

        mkToggleP2P3 = 256
        mkBeepFeedToggle = 512
        mkBeepTimeOut = 1024

        mkVibraTimeOut = 2048
        mkLedOnPreallarme = 4096
        mkLedOnNormalita = 8192

        mkUomoAttivo = 16384
        mkRicaricaForMove = 32768
        mkRicaricaForAllPulse = 65536

        mkVibraAfterTapTAp = 131072
        mkDisabUatIfCable = 262144
        mkBeepForTimeOutAngle = 524288


    End Enum
    ''' <summary>
    ''' These are bits 0 to 7, so every combination fits in the low byte.
    ''' </summary>
    Public Enum mkBitMapGprs
        mkB1 = 1                                                                      ' 000000000000000000000000 00000001
        mkB2 = 2                                                                      ' 000000000000000000000000 00000010
        mkB3 = 4                                                                      ' 000000000000000000000000 00000100
        mkB4 = 8                                                                      ' 000000000000000000000000 00001000
        mkB5 = 16                                                                     ' 000000000000000000000000 00010000
        mkB6 = 32                                                                     ' 000000000000000000000000 00100000
        mkB7 = 64                                                                     ' 000000000000000000000000 01000000
        mkB8 = 128                                                                    ' 000000000000000000000000 10000000

    End Enum

End Namespace
