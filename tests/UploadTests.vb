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

    ''' <summary>An image laid out as CreaBufFirmware expects: the upload region up to FFF0, then the application.</summary>
    Private Shared Function Image() As String
        Dim text As New Text.StringBuilder
        For a As Integer = 0 To 400 * 16 - 1 Step 16 : text.Append(Record(a, a)) : Next
        text.Append(Record(&HFFF0, 1))
        text.Append(":020000040001F9" & vbCrLf)
        For a As Integer = 0 To 200 * 16 - 1 Step 16 : text.Append(Record(a, a + 7)) : Next
        text.Append(":00000001FF" & vbCrLf)
        Return text.ToString()
    End Function

    Private Shared Function Loaded(ByVal f As formBasePkt) As Boolean
        Line.SetField(f, "myStrFw", Image())
        f.txtApp.Text = "image.hex"
        Line.Handler(f, "CreaBufFirmware")
        Return f.lbl_Warning.Text.Contains("FILE PER UPLOAD PRONTO")
    End Function

    <Fact>
    Public Sub TheUploadSendsEveryBlockAndThePocketRestarts()
        RunUi(Sub()
                  Using line As New Line()
                      Dim f As formBasePkt = Line.Connected()
                      Assert.True(Loaded(f), f.lbl_Warning.Text)
                      Line.Handler(f, "btnStartUpLoad_Click", f.btnStartUpLoad, EventArgs.Empty)
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("POCKET RESET"), 10000), f.lbl_Warning.Text)
                      Assert.Contains("GALRETOR POCKET RIAVVIATO", f.lbl_Warning.Text)
                      Assert.True(line.Said("POCKET <- BOOTON"))
                      Assert.True(line.Said("blocco firmware 1 ok"), line.Output.ToString())
                      Assert.True(line.Said("blocco firmware 255 ok"), line.Output.ToString())
                      Assert.False(line.Said("somma errata"))
                      Assert.True(f.btnStartUpLoad.Enabled)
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
