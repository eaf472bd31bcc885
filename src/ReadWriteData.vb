''' <summary>
''' Builds fixed-layout byte frames for a device: a write frame carrying EEPROM values, a write
''' frame carrying the full parameter set, and a short read request naming a keyword. Each builder
''' fills a caller-supplied Buf from offset 0 and returns the frame length through the ByRef ix. The
''' shared header has bytes E9 9E at 0-1, a total length at 2-3, a token at 9, a four-character
''' keyword at 10-13 and a payload length at 14-15. Numbers are laid out with BitConverter and
''' strings as ASCII in fixed-width slots. The class also holds two lookup tables for CRC-style
''' checks and an additive checksum, kept apart from the frame builders.
''' </summary>
Public Class ReadWriteData
    ''' <summary>
    ''' Shared 256-entry table filled by the constructor; because it is Shared, every New rebuilds
    ''' it for all instances, with the same contents each time.
    ''' </summary>
    Private Shared table As UInteger()
    ''' <summary>
    ''' Per-instance table read by CalcolaCRC32; it stays Nothing until Inizializza fills it.
    ''' </summary>
    Private crc32Table As Long()
    ''' <summary>
    ''' Fills Buf with an EEPROM write frame, leaves ix at the frame's total byte count and always
    ''' returns True. Buf must hold at least 513 bytes for the clear, plus whatever the padded frame
    ''' needs. Each value's byte count comes from the declared type of its clsEEPROM member, so
    ''' retyping a member shifts every later offset.
    ''' </summary>
    Public Function WriteEEPROM(ByVal myEEP As clsEEPROM, ByRef Buf() As Byte, ByRef ix As Integer) As Boolean

        Dim i, Lng, ix2 As Integer
        Dim Buf2() As Byte


        'Azzera buffer
        For i = 0 To 512
            ' The clear matters beyond tidiness: bytes never written below (4-8, 16-17, the
            ' 26-byte gap and the end padding) rely on being zero.
            Buf(i) = &H0
        Next i

        'inserisce preambolo ed indirizzo del RX o centrale
        Buf(&H0) = &HE9
        Buf(&H1) = &H9E
        ' Token byte: 87 is the ASCII code of "W", the counterpart of Asc("R") written by
        ' ReadParameters.
        Buf(&H9) = 87

        'Inserimento Keyword EEPR
        ix = 10
        ' The keyword fills 10-13; bytes 14-15 are left for the payload length written at the end.
        Buf2 = Text.Encoding.ASCII.GetBytes("EEPR")
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' The body starts at 18; bytes 18-27 are zeroed again and skipped, so the first EEPROM
        ' value lands at offset 28.
        ix = 18
        For i = 0 To 0 + 9
            Buf(ix + i) = &H0
        Next
        ix = ix + 10


        ' Each value is appended in BitConverter's byte order (BitConverter.IsLittleEndian), and
        ' ix advances one byte at a time as the single write cursor.
        Buf2 = BitConverter.GetBytes(myEEP.CalibraFRC)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.AdjustTEMP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.AdjustVBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.OneStepVBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.LowBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.AlertBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.DeadBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.RestoreBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.Prescaler)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.Stocked)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(myEEP.SyncSec)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' Leaves 26 zero bytes before the 64 Dummy bytes; Dummy must have at least 64 elements.
        ix = ix + 26

        For i = 0 To 63
            Buf(ix) = myEEP.Dummy(i)
            ix = ix + 1
        Next

        '    'calcolo lunghezza del pacchetto utile e successivo completamento al multiplo di 256
        ix2 = ix - 16
        ' ix2 becomes ix - 18, the body length after the 18-byte header, and padding rounds it up
        ' to whole 256-byte blocks. For example, ix = 150 gives 132, remainder 132, so ix grows by
        ' 124 to 274 (274 - 18 = 256). A body that is already a multiple of 256 gets no padding.
        ix2 = ix2 - 2
        Lng = ix2 Mod 256
        If Lng > 0 Then
            ix = ix + 256 - Lng
        End If
        '    'inserimento lunghezza del pacchetto utile
        ix2 = ix - 16
        ' The payload length ix - 16 counts bytes 16-17 plus the padded body and is stored low
        ' byte first: ix = 274 gives 258, so Buf(14) = 2 and Buf(15) = 1.
        Buf(&HE) = ix2 Mod 256
        Buf(&HF) = ix2 \ 256
        '    'calcolo lunghezza totale del pacchetto e inserimento lunghezza
        ix2 = ix - 4
        ' The total length leaves out the four bytes of preamble and length field: ix = 274 gives
        ' 270, so Buf(2) = 14 and Buf(3) = 1.
        Buf(2) = ix2 Mod 256
        Buf(3) = ix2 \ 256
        WriteEEPROM = True

    End Function

    ''' <summary>
    ''' Builds the parameter write frame with the same header scheme as WriteEEPROM, but it pads to
    ''' 128-byte blocks and stores the block count at offset 17. It always returns True. Buf must
    ''' hold at least 1100 bytes, and mydep is only read even though it is passed ByRef.
    ''' </summary>
    Public Function WriteParameters(ByRef mydep As Parametri, ByRef Buf() As Byte, ByRef ix As Integer) As Boolean

        Dim i, j, Lng, ix2 As Integer
        Dim Buf2() As Byte

        'Azzera buffer
        For i = 0 To 1099
            ' The zeroed buffer supplies the padding for short strings and for the block rounding
            ' at the end.
            Buf(i) = &H0
        Next i

        'inserisce preambolo ed indirizzo del RX o centrale
        Buf(&H0) = &HE9
        Buf(&H1) = &H9E

        ' CODICE occupies 5-8. The token at 9 is only kept clear if CODICE serializes to four
        ' bytes, as the comment below states.
        ix = 5
        ' Inserimento del codice (4 bytes)
        Buf2 = BitConverter.GetBytes(mydep.CODICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        'Inserimento token center o lettura
        Buf(&H9) = 87 'token write/read

        ix = 10
        ' Inserimento Keywords PARA => Parameter
        Buf2 = Text.Encoding.ASCII.GetBytes("PARA")
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next
        ' Offset 16 is fixed at 1. Offset 17 is a placeholder that is overwritten with the block
        ' count at the end.
        Buf(16) = 1
        Buf(17) = 0
        ix = 18

        ' The order of these appends is the wire layout, so adding, removing or retyping any
        ' member moves every field after it.
        Buf2 = BitConverter.GetBytes(mydep.MODEL)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.NUMEROPULSANTI)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.VERSIONEFIRMWARE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.RELEASEFIRMWARE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.VERSIONEHARDWARE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREEWORD1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREEWORD2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.DEVIAZIONE_CH2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.NUMSERIE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.IDENT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' Strings go in fixed slots: they are written at ix + i without moving ix, and then ix
        ' jumps by the slot width (16 here). Shorter text keeps the zero padding from the clear.
        ' Longer text is not cut, runs into the next slot and is overwritten there, so DATAPROD
        ' must stay within 16 characters. Encoding.ASCII turns non-ASCII characters into "?".
        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.DATAPROD)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 16

        ' CODICE appears again inside the body, in addition to the header copy at offset 5.
        Buf2 = BitConverter.GetBytes(mydep.CODICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.PROTOCOLLO)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.PULSANDMODE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.CODICEREP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.CODICERETE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.BANDA_DELTA1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREQUENZATX_CH1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.POTENZATX_CH1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOALZO_1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TONO_CANALE1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.BANDA_DELTA2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREQUENZATX_CH2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.POTENZATX_CH2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOALZO_2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TONO_CANALE2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.BITMAPFLAG)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.VELOCITA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.NUMERORETRY)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.RETRYCONSEC)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOTRARETRY)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOPREALLARME)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.ANGOLO)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOINCLINATO)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOIMMOBILE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.NUMEROTIPTAP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.WINDOWTIPTAP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOVIBRACALL)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.NUMBEEPFEED)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.WINDOWBEEP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' Per-channel arrays are grouped by field: all MAXCHAN TXSTATI values, then all
        ' TEMPOFILTRAON values, and so on, not interleaved per channel. Each array needs at least
        ' MAXCHAN elements, and a MAXCHAN of 0 writes nothing.
        For i = 0 To mydep.MAXCHAN - 1
            Buf2 = BitConverter.GetBytes(mydep.TXSTATI(i))
            For j = 0 To Buf2.Length - 1
                Buf(ix) = Buf2(j)
                ix = ix + 1
            Next
        Next

        For i = 0 To mydep.MAXCHAN - 1
            Buf2 = BitConverter.GetBytes(mydep.TEMPOFILTRAON(i))
            For j = 0 To Buf2.Length - 1
                Buf(ix) = Buf2(j)
                ix = ix + 1
            Next
        Next

        For i = 0 To mydep.MAXCHAN - 1
            Buf2 = BitConverter.GetBytes(mydep.TEMPOFILTRAOFF(i))
            For j = 0 To Buf2.Length - 1
                Buf(ix) = Buf2(j)
                ix = ix + 1
            Next
        Next

        For i = 0 To mydep.MAXCHAN - 1
            Buf2 = BitConverter.GetBytes(mydep.CODECONTACTID(i))
            For j = 0 To Buf2.Length - 1
                Buf(ix) = Buf2(j)
                ix = ix + 1
            Next
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOSOPRAVVIVENZA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOCLICKONSERVICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOENABLEMANGROUND)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPORIPRISTINO)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' INDICEMAPPA follows the same grouped per-channel layout, after four scalar fields.
        For i = 0 To mydep.MAXCHAN - 1
            Buf2 = BitConverter.GetBytes(mydep.INDICEMAPPA(i))
            For j = 0 To Buf2.Length - 1
                Buf(ix) = Buf2(j)
                ix = ix + 1
            Next
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOENABLE_PLS2PLS3)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.DEVIAZIONE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREQUENZARX_CH1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREQUENZARX_CH2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' PASSWORD gets a 6-byte slot. The APN (40), PIN (6), SERVER1 and SERVER2 (40 each) and
        ' TELEF1-4 (20 each) slots that follow use the same fixed-slot rule.
        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.PASSWORD)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 6

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.APN)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 40

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.PIN)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 6

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.SERVER1)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 40

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.SERVER2)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 40

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.TELEF1)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 20

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.TELEF2)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 20

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.TELEF3)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 20

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.TELEF4)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 20

        Buf2 = BitConverter.GetBytes(mydep.BITMAPGPRS)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.WAITIP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.WAITCONNECT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.WAITACK)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.RETRYMSG)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.RETRYCALL)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TIMEQUEUE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TIMEMAX)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TIMEKEEP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.MAXSMS4H)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.MAXSMS24H)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.MAXSMS30G)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TLOOP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TORESET)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TRESP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TNEXT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TRETRY)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' Port values are stored as ASCII text in 6-byte slots, not as binary numbers.
        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.PORT_SRV1)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 6

        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.PORT_SRV2)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 6

        Buf2 = BitConverter.GetBytes(mydep.BATTERIASCARICA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.BATTERIAALLERTA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.BATTERIAMORTA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.BATTERIARICARICA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.REDPULSEONPREALARM)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.REDPULSEOFFPREALARM)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.GREENONSERVICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.GREENPULSEONSERVICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.GREENPULSEOFFSERVICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.DUTYCYCLE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.CYCLEBUSY)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FILTROBREVE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.WINDOWDOUBLE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.VALOREOSCTUNE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.TEMPOREBOOT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.GREEN_PL2PL3)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.GREENPULSEON_PL2PL3)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.GREENPULSEOFF_PL2PL3)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FLICK)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' The separate cursor j zeroes 65 bytes while ix still marks the start of the note, so the
        ' 64-byte note slot gets zero padding. The extra byte is then overwritten by TEMPOCODA.
        j = ix
        For i = 0 To 64
            Buf(j) = 0
            j = j + 1
        Next

        ' The installation note uses a 64-byte slot under the same rule as the other strings.
        Buf2 = Text.Encoding.ASCII.GetBytes(mydep.NOTEINSTALLAZIONE)
        For i = 0 To Buf2.Length - 1
            Buf(ix + i) = Buf2(i)
        Next
        ix = ix + 64

        Buf2 = BitConverter.GetBytes(mydep.TEMPOCODA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.INTENSITA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.VOLUME)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.ALLERTA)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.PKTARIPOSO)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FREQBEEP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.ADJUSTTEMP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.ADJUSTVBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.ONESTEPVBATT)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.PAUSATIPTAP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.MAXTIPTAP)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.FTXRX_1)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next
        Buf2 = BitConverter.GetBytes(mydep.FTXRX_2)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next
        Buf2 = BitConverter.GetBytes(mydep.FTXRX_3)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next
        Buf2 = BitConverter.GetBytes(mydep.FTXRX_4)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        Buf2 = BitConverter.GetBytes(mydep.INTERVALLOFLICK)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        'calcolo lunghezza del pacchetto utile e successivo completamento al multiplo di 128
        ix2 = ix - 16
        ' Padding works as in WriteEEPROM but with 128-byte blocks. For example, ix = 700 gives
        ' 682 and 682 Mod 128 = 42, so ix grows by 86 to 786.
        ix2 = ix2 - 2
        Lng = ix2 Mod 128
        If (Lng > 0) Then
            ix = ix + 128 - Lng
        End If

        'inserimento lunghezza del pacchetto utile
        ix2 = ix - 16
        ' For ix = 786 the payload length is 770, so Buf(14) = 2 and Buf(15) = 3.
        Buf(&HE) = ix2 Mod 256
        Buf(&HF) = ix2 \ 256

        'calcolo e inserimento numero pacchetti
        ix2 = ix2 - 2
        ' ix2 returns to ix - 18, an exact multiple of 128, so the division gives the block count:
        ' 768 / 128 = 6 goes into Buf(17). A count above 255 does not fit a Byte, and under
        ' default overflow checking the assignment throws.
        i = ix2 \ &H80
        Buf(17) = i

        'calcolo lunghezza totale del pacchetto e inserimento lunghezza
        ix2 = ix - 4
        ' For ix = 786 the total is 782, so Buf(2) = 14 and Buf(3) = 3.
        Buf(2) = ix2 Mod 256
        Buf(3) = ix2 \ 256
        WriteParameters = True

    End Function

    ''' <summary>
    ''' Builds an 18-byte read request for the keyword in targetRead, sets ix to 18 and returns
    ''' True. Buf is not cleared, and only bytes 0-17 are written. targetRead must be four ASCII
    ''' characters: bytes 14-17 are written after it, so a longer keyword loses its tail and a
    ''' shorter one leaves stale bytes.
    ''' </summary>
    Public Function ReadParameters(ByRef mydep As Parametri, ByRef Buf() As Byte, ByRef ix As Integer, ByVal targetRead As String) As Boolean

        'inserisce preambolo ed indirizzo del RX o centrale
        Dim i As Integer
        Dim Buf2() As Byte
        Buf(&H0) = &HE9
        Buf(&H1) = &H9E
        ' The total length 14 equals 18 - 4, the same formula the write builders use.
        Buf(&H2) = &HE
        Buf(&H3) = &H0
        Buf(&H4) = &H0

        ' Inserimento Codice Sicurezza
        ix = 5
        ' CODICE fills 5-8 under the same four-byte assumption as in WriteParameters, leaving
        ' offset 9 for the "R" token.
        Buf2 = BitConverter.GetBytes(mydep.CODICE)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        'Inserimento token center o lettura
        Buf(&H9) = Asc("R") 'token read

        ' Inserimento Keyword da leggere
        ix = 10
        ' The keyword starts at offset 10, after the token.
        Buf2 = Text.Encoding.ASCII.GetBytes(targetRead)
        For i = 0 To Buf2.Length - 1
            Buf(ix) = Buf2(i)
            ix = ix + 1
        Next

        ' The payload length 2 covers only bytes 16-17, since the request has no body; 16 and 17
        ' then take the fixed values 1 and 8.
        Buf(&HE) = &H2
        Buf(&HF) = &H0
        Buf(&H10) = &H1
        Buf(&H11) = &H8
        ix = 18
        ReadParameters = True

    End Function
    ''' <summary>
    ''' Each of the 256 entries is its own index put through eight right-shift steps. If the low bit
    ''' is set, the step shifts and XORs CRC_POLY; otherwise it only shifts. Entry 0 stays 0 because
    ''' no bit is ever set.
    ''' </summary>
    Public Sub New()

        Dim CRC_POLY As UInteger = &H11080A15UI
        table = New UInteger(255) {}

        Dim j As Integer
        Dim a As UInteger = &H0
        Dim i As UInteger

        ' CUInt is needed because the loop variable is UInteger while Length is Integer.
        For i = 0 To CUInt(table.Length - 1)

            a = i
            ' 8 times
            j = 8
            While j >= 1
                If (a And 1) = 1 Then
                    a = (a >> 1) Xor CRC_POLY
                Else
                    a = (a >> 1)
                End If

                j -= 1
            End While
            ' The entry is the index value after all eight steps.
            table(i) = a

        Next

    End Sub
    ''' <summary>
    ''' Adds up the first lngb bytes as unsigned integers; this is a plain sum, not a CRC, and uses
    ''' neither table. For example, {1, 2, 255} with lngb = 3 gives 258. lngb = 0 gives 0, and a
    ''' lngb beyond the array length throws IndexOutOfRangeException. Under VB's default overflow
    ''' checking, a sum past UInteger.MaxValue throws instead of wrapping, which takes more than 16
    ''' million bytes of 255.
    ''' </summary>
    Public Shared Function ComputeChecksum(bytes() As Byte, lngb As Integer) As UInteger

        Dim crc As UInteger = 0
        Dim i As Integer
        For i = 0 To lngb - 1
            crc += CType(bytes(i), UInteger)
        Next

        Return crc

    End Function

    ''' <summary>
    ''' Fills crc32Table. It must run before CalcolaCRC32, which indexes the table directly.
    ''' </summary>
    Private Sub Inizializza()

        Dim CRC_POLY As Long = &HEDB88320
        Dim CRC32 As Long
        ' ReDim with upper bound 256 gives 257 elements. Only 0-255 are filled, which covers every
        ' index CalcolaCRC32 can produce, because its index is masked to one byte.
        ReDim crc32Table(256)

        Dim I As Integer
        For I = 0 To 255
            CRC32 = I
            Dim J As Integer
            For J = 8 To 1 Step -1
                If (CRC32 And 1) <> 0 Then
                    ' This stands in for an unsigned right shift on a Long. Clearing bit 0 makes
                    ' the division by 2 exact, and masking with &H7FFFFFFF keeps 31 bits, so the
                    ' result acts like a 32-bit logical shift by one.
                    CRC32 = ((CRC32 And &HFFFFFFFE) \ 2&) And &H7FFFFFFF
                    CRC32 = CRC32 Xor CRC_POLY
                Else
                    CRC32 = ((CRC32 And &HFFFFFFFE) \ 2&) And &H7FFFFFFF
                End If
            Next J
            crc32Table(I) = CRC32
        Next

    End Sub

    ''' <summary>
    ''' Runs every byte of Buffer through crc32Table and returns the result through CRC32; the value
    ''' passed in is ignored. The running value starts as all ones, takes one table lookup per byte
    ''' and is inverted at the end. For an empty Buffer the loop is skipped, and Not of the all-ones
    ''' start gives 0.
    ''' </summary>
    Private Sub CalcolaCRC32(ByRef CRC32 As Long, ByVal Buffer As Byte())

        Dim dwCrc32 As Long = &HFFFFFFFF
        Dim i As Integer

        For Each b As Byte In Buffer
            ' The table index is the low byte of the running value XORed with the input byte, so
            ' it is always 0-255.
            i = (dwCrc32 And &HFF) Xor b
            ' Clearing the low byte makes the division by &H100 exact, and the 24-bit mask keeps
            ' sign bits from entering the top.
            dwCrc32 = ((dwCrc32 And &HFFFFFF00) \ &H100) And &HFFFFFF     ' shift a destra di 8 bit
            dwCrc32 = dwCrc32 Xor crc32Table(i)
        Next

        ' The final inversion flips every bit of the Long.
        CRC32 = Not (dwCrc32)

    End Sub ' Calcola CRC32

End Class
