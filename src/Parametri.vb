''' <summary>
''' Holds one set of settings as public, writable fields, and each new instance starts them at fixed
''' defaults. No method reads, checks or links them, so any relation between fields holds only
''' through the literals below, such as the five 32-entry arrays matching MAXCHAN or the ordered
''' battery levels.
''' </summary>
Public Class Parametri


    ''' <summary>
    ''' 69632 equals &amp;H11000.
    ''' </summary>
    Public BASEPARAM As UInt32 = 69632

    ''' <summary>
    ''' Equals the length of each 32-entry array below, but changing it resizes none of them.
    ''' </summary>
    Public MAXCHAN As Integer = 32

    ''' <summary>
    ''' Byte type caps it at 255; no code ties it to MAXCHAN.
    ''' </summary>
    Public NCHAN As Byte = 9

    Public TICK As Integer = 20

    Public TICK100 As Integer = 100

    Public MODEL As UInt16 = 0

    Public NUMEROPULSANTI As UInt16 = 2

    Public VERSIONEFIRMWARE As UInt16 = 0

    Public RELEASEFIRMWARE As UInt16 = 0

    Public VERSIONEHARDWARE As UInt16 = 0

    Public FREEWORD1 As UInt16 = 0

    Public FREEWORD2 As UInt16 = 0

    Public DEVIAZIONE_CH2 As UInt16 = 1700

    Public VERSIONE As String = ""

    Public NUMSERIE As UInt32 = 0

    ''' <summary>
    ''' &amp;H7FFFFFFF is the largest signed 32-bit value, so it also converts to Integer without
    ''' overflow.
    ''' </summary>
    Public IDENT As UInt32 = &H7FFFFFFF

    Public DATAPROD As String = "2016"

    Public CODICE As UInt32 = 1

    Public PROTOCOLLO As UInt16 = 0

    ''' <summary>
    ''' &amp;H100 is 256: only bit 8 is set and the low byte is zero; BANDA_DELTA1 and BANDA_DELTA2
    ''' use the same default.
    ''' </summary>
    Public PULSANDMODE As UInt16 = &H100

    Public CODICEREP As UInt16 = 1

    Public CODICERETE As UInt32 = 0

    Public BANDA_DELTA1 As UInt16 = &H100

    ''' <summary>
    ''' Channel 1 and channel 2 start with equal values; UInt32 allows up to 4294967295.
    ''' </summary>
    Public FREQUENZATX_CH1 As UInt32 = 160575000

    Public POTENZATX_CH1 As UInt16 = 100

    Public TEMPOALZO_1 As UInt16 = 20

    Public TONO_CANALE1 As UInt16 = 0

    Public BANDA_DELTA2 As UInt16 = &H100

    Public FREQUENZATX_CH2 As UInt32 = 160575000

    Public POTENZATX_CH2 As UInt16 = 0

    Public TEMPOALZO_2 As UInt16 = 10

    Public TONO_CANALE2 As UInt16 = 0

    ''' <summary>
    ''' As a bit set, &amp;HC3712 (800530) has bits 1, 4, 8, 9, 10, 12, 13, 18 and 19 on.
    ''' </summary>
    Public BITMAPFLAG As UInt32 = &HC3712

    Public VELOCITA As UInt16 = 1

    Public NUMERORETRY As UInt16 = 4

    ''' <summary>
    ''' No initializer, so it starts at 0, as do TEMPOSOPRAVVIVENZA, TEMPORIPRISTINO and BITMAPGPRS.
    ''' </summary>
    Public RETRYCONSEC As UInt16

    Public TEMPOTRARETRY As UInt16 = 200

    Public TEMPOPREALLARME As UInt32 = 120

    Public ANGOLO As UInt16 = 55

    Public TEMPOINCLINATO As UInt16 = 120

    Public TEMPOIMMOBILE As UInt16 = 180

    Public NUMEROTIPTAP As UInt16 = 4

    Public WINDOWTIPTAP As UInt16 = 80

    Public TEMPOVIBRACALL As UInt16 = 30

    Public NUMBEEPFEED As UInt16 = 3

    Public WINDOWBEEP As UInt16 = 25

    ''' <summary>
    ''' 32 entries, all 1; the trailing underscores only continue the literal across lines.
    ''' </summary>
    Public TXSTATI() As UInt16 = {1, 1, 1, 1, 1, 1, 1, 1, _
           1, 1, 1, 1, 1, 1, 1, 1, _
           1, 1, 1, 1, 1, 1, 1, 1, _
           1, 1, 1, 1, 1, 1, 1, 1}


    ''' <summary>
    ''' Default 40 except indices 4 and 5 (4), 6 (0), 7 (20) and 8 (1).
    ''' </summary>
    Public TEMPOFILTRAON() As UInt32 = {40, 40, 40, 40, 4, 4, 0, 20, _
           1, 40, 40, 40, 40, 40, 40, 40, _
           40, 40, 40, 40, 40, 40, 40, 40, _
           40, 40, 40, 40, 40, 40, 40, 40}


    ''' <summary>
    ''' Default 10 except indices 4 to 6 (4) and 8 (1); index 7 stays 10 here while TEMPOFILTRAON
    ''' has 20 there.
    ''' </summary>
    Public TEMPOFILTRAOFF() As UInt32 = {10, 10, 10, 10, 4, 4, 4, 10, _
           1, 10, 10, 10, 10, 10, 10, 10, _
           10, 10, 10, 10, 10, 10, 10, 10, _
           10, 10, 10, 10, 10, 10, 10, 10}


    Public CODECONTACTID() As UInt16 = {130, 130, 130, 130, 130, 130, 130, 130, _
           130, 130, 130, 130, 130, 130, 130, 130, _
           130, 130, 130, 130, 130, 130, 130, 130, _
           130, 130, 130, 130, 130, 130, 130, 130}


    Public TEMPOSOPRAVVIVENZA As UInt32

    Public TEMPOCLICKONSERVICE As UInt16 = 500

    Public TEMPOENABLEMANGROUND As UInt16 = 130

    Public TEMPORIPRISTINO As UInt16


    ''' <summary>
    ''' Nonzero only at indices 0 and 3 (1), 4 (2), 5 (3) and 6 (8); all others are 0.
    ''' </summary>
    Public INDICEMAPPA() As UInt16 = {1, 0, 0, 1, 2, 3, 8, 0, _
           0, 0, 0, 0, 0, 0, 0, 0, _
           0, 0, 0, 0, 0, 0, 0, 0, _
           0, 0, 0, 0, 0, 0, 0, 0}


    Public TEMPOENABLE_PLS2PLS3 As UInt16 = 130

    ''' <summary>
    ''' Same default, 1700, as DEVIAZIONE_CH2.
    ''' </summary>
    Public DEVIAZIONE As UInt16 = 1700

    Public FREQUENZARX_CH1 As UInt32 = 460500000

    Public FREQUENZARX_CH2 As UInt32 = 460500000

    Public PASSWORD As String = "admin"

    Public APN As String = ""

    Public PIN As String = ""

    Public SERVER1 As String = ""

    Public SERVER2 As String = ""

    Public TELEF1 As String = ""

    Public TELEF2 As String = ""

    Public TELEF3 As String = ""

    Public TELEF4 As String = ""

    Public BITMAPGPRS As UInt32

    Public WAITIP As UInt16 = 700

    Public WAITCONNECT As UInt16 = 1000

    Public WAITACK As UInt16 = 250

    Public RETRYMSG As UInt16 = 3

    Public RETRYCALL As UInt16 = 2

    Public TIMEQUEUE As UInt16 = 2000

    ''' <summary>
    ''' UInt16 limits these timing fields to 65535.
    ''' </summary>
    Public TIMEMAX As UInt16 = 12000

    Public TIMEKEEP As UInt16 = 6000

    ''' <summary>
    ''' Defaults rise 6, 20, 50 across MAXSMS4H, MAXSMS24H and MAXSMS30G; nothing enforces that
    ''' order.
    ''' </summary>
    Public MAXSMS4H As UInt16 = 6

    Public MAXSMS24H As UInt16 = 20

    Public MAXSMS30G As UInt16 = 50

    Public TLOOP As UInt16 = 4000

    Public TORESET As UInt16 = 500

    Public TRESP As UInt16 = 5

    Public TNEXT As UInt16 = 15

    Public TRETRY As UInt16 = 5

    Public PORT_SRV1 As String = ""

    Public PORT_SRV2 As String = ""

    ''' <summary>
    ''' Defaults keep BATTERIARICARICA 3900 &gt; BATTERIASCARICA 3800 &gt; BATTERIAALLERTA 3700 &gt;
    ''' BATTERIAMORTA 3400; nothing here enforces it.
    ''' </summary>
    Public BATTERIASCARICA As UInt16 = 3800

    Public BATTERIAALLERTA As UInt16 = 3700

    Public BATTERIAMORTA As UInt16 = 3400

    Public BATTERIARICARICA As UInt16 = 3900

    Public REDPULSEONPREALARM As UInt16 = 1

    Public REDPULSEOFFPREALARM As UInt16 = 10

    Public GREENONSERVICE As UInt16 = 40

    Public GREENPULSEONSERVICE As UInt16 = 1

    Public GREENPULSEOFFSERVICE As UInt16 = 20

    Public DUTYCYCLE As UInt32 = 120

    Public CYCLEBUSY As UInt32 = 12

    Public FILTROBREVE As UInt16 = 5

    Public WINDOWDOUBLE As UInt16 = 20

    Public VALOREOSCTUNE As UInt16 = 50

    Public TEMPOREBOOT As UInt16 = 40

    Public GREEN_PL2PL3 As UInt16 = 40

    Public GREENPULSEON_PL2PL3 As UInt16 = 2

    Public GREENPULSEOFF_PL2PL3 As UInt16 = 2

    Public FLICK As UInt16 = 1

    Public NOTEINSTALLAZIONE As String = ""

    Public TEMPOCODA As UInt16 = 0

    Public INTENSITA As UInt16 = 4

    Public VOLUME As UInt16 = 4

    Public ALLERTA As UInt16 = 25

    Public PKTARIPOSO As UInt16 = 0

    Public FREQBEEP As UInt16 = 2000

    Public ADJUSTTEMP As UInt16 = 34

    ''' <summary>
    ''' 38555 is within the UInt16 limit of 65535.
    ''' </summary>
    Public ADJUSTVBATT As UInt16 = 38555

    Public ONESTEPVBATT As UInt16 = 73

    Public PAUSATIPTAP As UInt16 = 40

    Public MAXTIPTAP As UInt16 = 12


    ''' <summary>
    ''' All four FTXRX fields share the default 869525000.
    ''' </summary>
    Public FTXRX_1 As UInt32 = 869525000

    Public FTXRX_2 As UInt32 = 869525000

    Public FTXRX_3 As UInt32 = 869525000

    Public FTXRX_4 As UInt32 = 869525000

    Public INTERVALLOFLICK As UInt16 = 20


End Class
