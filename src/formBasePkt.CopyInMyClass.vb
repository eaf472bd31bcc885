' Decodes one fixed-layout binary parameter record, starting at a caller-given offset in a byte
' array, into the fields of a Parametri object. CopyInMyClass walks the record with a local
' cursor. For each field it copies that field's bytes into a reusable scratch array, then converts
' them with BitConverter (machine byte order) for numbers or UTF-8 for fixed-width text. The
' cursor moves forward by exactly the width read, so the order and widths of the statements define
' the layout. The record spans 986 bytes, and its first 16 bytes are screened for 0xFF before any
' field is decoded. Any exception while reading ends the pass and becomes a False result instead
' of reaching the caller.
Partial Public Class formBasePkt

#Region " Private Const "
#End Region

#Region " copy la buffer in class "
    ''' <summary>
    ''' Returns True only when the 16-byte header holds no 0xFF byte and every field read completes.
    ''' ixsource is ByVal, so advancing it never moves the caller's offset; to step past this record
    ''' the caller adds 986 to its own offset. buf must hold at least ixsource + 986 bytes. With
    ''' fewer, Array.Copy throws at the first field that runs past the end and the method returns
    ''' False. clsPar then keeps the fields assigned before that point, mixed with whatever it held
    ''' before.
    ''' </summary>
    Private Function CopyInMyClass(ByRef buf() As Byte, ByRef clsPar As Parametri, ByVal ixsource As Integer) As Boolean
        Dim ret As Boolean = True
        ' ix is shared: the header scan uses it as a byte index, and each of the five 32-element
        ' loops further down resets it through For.
        Dim ix As Integer = 0

        With clsPar
            Try
                ' Scratch buffer sized by nBFLASH. Every copy lands at index 0, so nBFLASH must be
                ' at least 40, the widest field before the ReDim further down; otherwise
                ' Array.Copy throws and the method returns False. Bytes beyond a field's width
                ' keep leftovers from earlier fields, which does not matter because each
                ' conversion reads only the width just copied.
                Dim tmpbuf(nBFLASH - 1) As Byte
                ' These 16 bytes are the same bytes decoded below as MODEL through DEVIAZIONE_CH2
                ' (offsets 0 to 15).
                Array.Copy(buf, ixsource, tmpbuf, 0, 16)
                ix = 0
                ' The loop stops at the first 0xFF among indices 0 to 15. A hit only sets ret to
                ' False: decoding still runs to the end and fills clsPar. For example, if byte 3
                ' is 0xFF, ret becomes False at ix = 3, and NUMEROPULSANTI still decodes with 0xFF
                ' as its high byte on a little-endian machine.
                Do
                    If tmpbuf(ix) = &HFF Then
                        ret = False
                        Exit Do
                    End If
                    ix += 1
                Loop While ix <= 15
                ' From here on, each statement pair copies one field and advances the cursor by
                ' its width. Inserting, removing or resizing a field shifts the offset of every
                ' later field, and the 986-byte total with it.
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .MODEL = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .NUMEROPULSANTI = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .VERSIONEFIRMWARE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .RELEASEFIRMWARE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .VERSIONEHARDWARE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .FREEWORD1 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .FREEWORD2 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .DEVIAZIONE_CH2 = BitConverter.ToUInt16(tmpbuf, 0)
                ' NUMSERIE at offset 16 and IDENT at offset 20 are 4-byte unsigned values,
                ' following eight 2-byte fields at offsets 0 to 15.
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .NUMSERIE = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .IDENT = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 16) : ixsource += 16
                ' DATAPROD is at offset 24. Each text field decodes only the bytes just copied,
                ' and keeps NUL bytes as characters; nothing here trims them.
                .DATAPROD = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 16)
                ' CODICE sits at offset 40, right after the 16-byte DATAPROD text.
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .CODICE = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .PROTOCOLLO = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .PULSANDMODE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .CODICEREP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .CODICERETE = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .BANDA_DELTA1 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                ' And &H7FFFFFFF clears the top bit of the raw 32-bit value: bytes 01 00 00 80
                ' (0x80000001) store 1, while 0x7FFFFFFF passes through unchanged. The same mask
                ' is applied to FREQUENZATX_CH2, FREQUENZARX_CH1, FREQUENZARX_CH2 and FTXRX_1 to
                ' FTXRX_4.
                .FREQUENZATX_CH1 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .POTENZATX_CH1 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOALZO_1 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TONO_CANALE1 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .BANDA_DELTA2 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FREQUENZATX_CH2 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .POTENZATX_CH2 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOALZO_2 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TONO_CANALE2 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .BITMAPFLAG = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .VELOCITA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .NUMERORETRY = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .RETRYCONSEC = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOTRARETRY = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .TEMPOPREALLARME = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .ANGOLO = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOINCLINATO = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOIMMOBILE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .NUMEROTIPTAP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .WINDOWTIPTAP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOVIBRACALL = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .NUMBEEPFEED = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .WINDOWBEEP = BitConverter.ToUInt16(tmpbuf, 0)
                ' TXSTATI starts at offset 110 and takes 32 entries of 2 bytes, ending before 174.
                ' Each array member of clsPar read here must already exist with at least 32
                ' elements. A Nothing array or a shorter one throws inside its loop; the exception
                ' is caught, and only the entries written before the throw are kept.
                For ix = 0 To 31
                    Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                    .TXSTATI(ix) = BitConverter.ToUInt16(tmpbuf, 0)
                Next
                ' TEMPOFILTRAON and TEMPOFILTRAOFF hold 32 entries of 4 bytes each, 128 bytes per
                ' array, at offsets 174 to 301 and 302 to 429.
                For ix = 0 To 31
                    Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                    .TEMPOFILTRAON(ix) = BitConverter.ToUInt32(tmpbuf, 0)
                Next
                For ix = 0 To 31
                    Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                    .TEMPOFILTRAOFF(ix) = BitConverter.ToUInt32(tmpbuf, 0)
                Next
                ' CODECONTACTID covers offsets 430 to 493.
                For ix = 0 To 31
                    Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                    .CODECONTACTID(ix) = BitConverter.ToUInt16(tmpbuf, 0)
                Next
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .TEMPOSOPRAVVIVENZA = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOCLICKONSERVICE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOENABLEMANGROUND = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPORIPRISTINO = BitConverter.ToUInt16(tmpbuf, 0)
                ' INDICEMAPPA covers offsets 504 to 567, after four scalars at 494 to 503.
                For ix = 0 To 31
                    Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                    .INDICEMAPPA(ix) = BitConverter.ToUInt16(tmpbuf, 0)
                Next
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOENABLE_PLS2PLS3 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .DEVIAZIONE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FREQUENZARX_CH1 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FREQUENZARX_CH2 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                ' Text fields start at offset 580: PASSWORD (6 bytes), APN (40), PIN (6), SERVER1
                ' and SERVER2 (40 each), and TELEF1 to TELEF4 (20 each), ending at 792. The width
                ' counts bytes, not characters. A multi-byte UTF-8 sequence yields one character
                ' from several bytes. A sequence cut at the field edge, or an invalid byte,
                ' decodes to U+FFFD instead of throwing.
                Array.Copy(buf, ixsource, tmpbuf, 0, 6) : ixsource += 6
                .PASSWORD = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 6)
                Array.Copy(buf, ixsource, tmpbuf, 0, 40) : ixsource += 40
                .APN = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 40)
                Array.Copy(buf, ixsource, tmpbuf, 0, 6) : ixsource += 6
                .PIN = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 6)
                Array.Copy(buf, ixsource, tmpbuf, 0, 40) : ixsource += 40
                .SERVER1 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 40)
                Array.Copy(buf, ixsource, tmpbuf, 0, 40) : ixsource += 40
                .SERVER2 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 40)
                Array.Copy(buf, ixsource, tmpbuf, 0, 20) : ixsource += 20
                .TELEF1 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 20)
                Array.Copy(buf, ixsource, tmpbuf, 0, 20) : ixsource += 20
                .TELEF2 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 20)
                Array.Copy(buf, ixsource, tmpbuf, 0, 20) : ixsource += 20
                .TELEF3 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 20)
                Array.Copy(buf, ixsource, tmpbuf, 0, 20) : ixsource += 20
                .TELEF4 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 20)
                ' Numeric fields resume at offset 792 and continue in 2-byte steps from 796 up to
                ' TRETRY at 826.
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .BITMAPGPRS = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .WAITIP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .WAITCONNECT = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .WAITACK = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .RETRYMSG = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .RETRYCALL = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TIMEQUEUE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TIMEMAX = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TIMEKEEP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .MAXSMS4H = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .MAXSMS24H = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .MAXSMS30G = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TLOOP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TORESET = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TRESP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TNEXT = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TRETRY = BitConverter.ToUInt16(tmpbuf, 0)
                ' PORT_SRV1 and PORT_SRV2 are read as 6-byte text at offsets 828 and 834, so
                ' clsPar receives their raw characters rather than a number.
                Array.Copy(buf, ixsource, tmpbuf, 0, 6) : ixsource += 6
                .PORT_SRV1 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 6)
                Array.Copy(buf, ixsource, tmpbuf, 0, 6) : ixsource += 6
                .PORT_SRV2 = System.Text.Encoding.UTF8.GetString(tmpbuf, 0, 6)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .BATTERIASCARICA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .BATTERIAALLERTA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .BATTERIAMORTA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .BATTERIARICARICA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .REDPULSEONPREALARM = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .REDPULSEOFFPREALARM = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .GREENONSERVICE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .GREENPULSEONSERVICE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .GREENPULSEOFFSERVICE = BitConverter.ToUInt16(tmpbuf, 0)
                ' DUTYCYCLE and CYCLEBUSY, at offsets 858 and 862, are the only 4-byte values in
                ' this run; the 2-byte fields after them continue to FLICK at 880.
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .DUTYCYCLE = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .CYCLEBUSY = BitConverter.ToUInt32(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .FILTROBREVE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .WINDOWDOUBLE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .VALOREOSCTUNE = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOREBOOT = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .GREEN_PL2PL3 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .GREENPULSEON_PL2PL3 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .GREENPULSEOFF_PL2PL3 = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .FLICK = BitConverter.ToUInt16(tmpbuf, 0)
                ' ReDim without Preserve replaces tmpbuf with a new zero-filled 64-byte array.
                ' This lets NOTEINSTALLAZIONE (offsets 882 to 945) fit whatever nBFLASH is. All
                ' later reads use this 64-byte buffer, which is wide enough for their 2- and
                ' 4-byte copies.
                ReDim tmpbuf(64 - 1)
                Array.Copy(buf, ixsource, tmpbuf, 0, 64) : ixsource += 64
                ' GetString without a count decodes the whole buffer, which matches the field only
                ' because the buffer was just sized to exactly the 64 bytes copied.
                .NOTEINSTALLAZIONE = System.Text.Encoding.UTF8.GetString(tmpbuf)
                ' The trailing 2-byte settings start at offset 946 and run to MAXTIPTAP at 966.
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .TEMPOCODA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .INTENSITA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .VOLUME = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .ALLERTA = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .PKTARIPOSO = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .FREQBEEP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .ADJUSTTEMP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .ADJUSTVBATT = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .ONESTEPVBATT = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .PAUSATIPTAP = BitConverter.ToUInt16(tmpbuf, 0)
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .MAXTIPTAP = BitConverter.ToUInt16(tmpbuf, 0)
                ' FTXRX_1 to FTXRX_4 sit at offsets 968, 972, 976 and 980.
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FTXRX_1 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FTXRX_2 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FTXRX_3 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                Array.Copy(buf, ixsource, tmpbuf, 0, 4) : ixsource += 4
                .FTXRX_4 = BitConverter.ToUInt32(tmpbuf, 0) And &H7FFFFFFF
                ' INTERVALLOFLICK at offset 984 is the last field, leaving the cursor at ixsource
                ' + 986, the full record length.
                Array.Copy(buf, ixsource, tmpbuf, 0, 2) : ixsource += 2
                .INTERVALLOFLICK = BitConverter.ToUInt16(tmpbuf, 0)
            Catch ex As Exception
                ' Every exception type ends up here. A short buffer, a null buf or clsPar, and a
                ' missing array in clsPar all give the same False as a 0xFF header byte, so the
                ' result alone cannot tell them apart.
                ret = False
            End Try
        End With

        Return ret
    End Function
#End Region

#Region " subscribe campi radio "
    Private Sub DataFromGsm(ByVal action As String, ByVal formText As String, ByVal textColor As System.Drawing.Color)
        Dim ix As Integer = 0

    End Sub
#End Region

End Class
