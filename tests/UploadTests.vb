''' <summary>
''' The firmware upload, begun behind the file's decryption: the plain Intel-HEX text is handed to
''' CreaBufFirmware as btnGetApp_Click hands it on.
''' </summary>
Public Class UploadTests

    ''' <summary>One data record of 16 bytes at address, with its checksum.</summary>
    Private Shared Function Record(ByVal address As Integer, ByVal first As Integer) As String
        Dim bytes As New List(Of Byte) From {&H10, CByte(address >> 8), CByte(address And &HFF), 0}
        For i As Integer = 0 To 15 : bytes.Add(CByte((first + i) And &HFF)) : Next
        Dim sum As Integer = 0
        For Each b As Byte In bytes : sum += b : Next
        bytes.Add(CByte((256 - (sum And &HFF)) And &HFF))
        Return ":" & String.Concat(bytes.Select(Function(b) b.ToString("X2"))) & vbCrLf
    End Function

    ''' <summary>
    ''' An image laid out as CreaBufFirmware expects: the upload region up to FFF0, then the
    ''' application. Its 1280 records fill exactly 10 blocks of 1536 bytes, so the last block is
    ''' padding alone.
    ''' </summary>
    Private Shared Function Image() As String
        Dim text As New Text.StringBuilder
        For a As Integer = 0 To 1000 * 16 - 1 Step 16 : text.Append(Record(a, a)) : Next
        text.Append(Record(&HFFF0, 1))
        text.Append(":020000040001F9" & vbCrLf)
        For a As Integer = 0 To 279 * 16 - 1 Step 16 : text.Append(Record(a, a + 7)) : Next
        text.Append(":00000001FF" & vbCrLf)
        Return text.ToString()
    End Function

    Private Shared Function Loaded(ByVal f As formBasePkt, Optional ByVal text As String = Nothing) As Boolean
        Line.SetField(f, "myStrFw", If(text, Image()))
        f.txtApp.Text = "image.hex"
        Line.Handler(f, "CreaBufFirmware")
        Return f.lbl_Warning.Text.Contains("FILE PER UPLOAD PRONTO")
    End Function

    <Fact>
    Public Sub TheUploadSendsEveryBlockAndThePocketRestarts()
        RunUi(Sub()
                  Using line As New Line()
                      Dim f As formBasePkt = Line.Connected()
                      ' A short text is no image.
                      Assert.False(Loaded(f, Record(0, 0) & ":00000001FF" & vbCrLf))
                      Assert.False(f.btnStartUpLoad.Enabled)
                      Assert.True(Loaded(f), f.lbl_Warning.Text)
                      Line.Handler(f, "btnStartUpLoad_Click", f.btnStartUpLoad, EventArgs.Empty)
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("POCKET RESET"), 10000), f.lbl_Warning.Text)
                      Assert.Contains("GALRETOR POCKET RIAVVIATO", f.lbl_Warning.Text)
                      Assert.True(line.Said("POCKET <- BOOTON"))
                      Assert.True(line.Said("blocco firmware 1 ok"), line.Output.ToString())
                      ' Block 8 goes last, after the padding block is stepped over.
                      Assert.True(line.Said("blocco firmware 8 ok"), line.Output.ToString())
                      Assert.True(line.Said("blocco firmware 255 ok"), line.Output.ToString())
                      Assert.False(line.Said("somma errata"))
                      Assert.True(f.btnStartUpLoad.Enabled)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub ANackedBlockIsSentAgain()
        RunUi(Sub()
                  Using line As New Line()
                      Dim f As formBasePkt = Line.Connected()
                      Assert.True(Loaded(f), f.lbl_Warning.Text)
                      ' Block 4 alone, its ACK not followed up; then a NACK comes in its place.
                      Line.SetField(f, "retry", 3)
                      Line.SetField(f, "BloccoFlash", 4)
                      Line.Handler(f, "SendBlock")
                      Assert.True(WaitFor(Function() line.Said("blocco firmware 4 ok")), line.Output.ToString())
                      Pump(200)
                      Line.SetField(f, "RqSendBlk", True)
                      Line.SetField(f, "RxNACKBoot", True)
                      Line.Handler(f, "GoUpload")
                      Pump(500)
                      Assert.Equal(2, Text.RegularExpressions.Regex.Matches(line.Output.ToString(), "blocco firmware 4 ok").Count)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub WithNoAnswerTheWatchdogEndsTheUpload()
        RunUi(Sub()
                  Using line As New Line(False)
                      Dim f As formBasePkt = Line.Connected()
                      Assert.True(Loaded(f), f.lbl_Warning.Text)
                      Line.Handler(f, "btnStartUpLoad_Click", f.btnStartUpLoad, EventArgs.Empty)
                      Assert.False(f.btnStartUpLoad.Enabled)
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("PROBLEMI DURANTE UPLOAD FIRMWARE"), 6000), f.lbl_Warning.Text)
                      Assert.True(f.btnStartUpLoad.Enabled)
                      f.Close()
                  End Using
              End Sub)
    End Sub

End Class
