Imports System.Diagnostics

Public Class FormTests

    <Fact>
    Public Sub NumericFieldsRefuseLettersAndTheFrequencyTakesTheSeparator()
        RunUi(Sub()
                  Dim f As formBasePkt = MainForm()
                  Dim key As New KeyPressEventArgs("a"c)
                  Line.Handler(f, "TxtNumber_KeyPress", f.txtAngle, key)
                  Assert.True(key.Handled)
                  key = New KeyPressEventArgs("7"c)
                  Line.Handler(f, "TxtNumber_KeyPress", f.txtAngle, key)
                  Assert.False(key.Handled)
                  key = New KeyPressEventArgs(","c)
                  Line.Handler(f, "txtFTX1_KeyPress", f.txtFTX1, key)
                  Assert.False(key.Handled)
                  key = New KeyPressEventArgs("x"c)
                  Line.Handler(f, "txtFTX1_KeyPress", f.txtFTX1, key)
                  Assert.True(key.Handled)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TheTransmissionModesTakeAnEmptyCodeAndKeepTheGuard()
        RunUi(Sub()
                  Dim f As formBasePkt = MainForm()
                  f.txtCode.Text = ""
                  f.chkCripto.Checked = True
                  f.chkCripto.Checked = False
                  Line.Handler(f, "btnMONO_Click", f.btnMONO, EventArgs.Empty)
                  Assert.Equal(1, f.cbProtocol.SelectedIndex)
                  Assert.False(Line.Field(f, "StopRecursive"))
                  ' Called while another handler holds the guard, the area mode leaves it held.
                  Line.SetField(f, "StopRecursive", True)
                  Line.Handler(f, "btnAREA_Click", f.btnAREA, EventArgs.Empty)
                  Assert.True(Line.Field(f, "StopRecursive"))
                  Line.SetField(f, "StopRecursive", False)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TheSchemaWindowFollowsTheProtocolAndOpensAgainAfterClose()
        RunUi(Sub()
                  Dim f As formBasePkt = MainForm()
                  f.cbProtocol.SelectedIndex = 5
                  Line.Handler(f, "btnSchema_Click", f.btnSchema3, EventArgs.Empty)
                  Dim schema As formSchema = Line.Field(f, "evSchema")
                  Assert.Equal(3, formSchema.ixPan)
                  Assert.StartsWith("Schema 3", schema.lblSchema.Text)
                  schema.Close()
                  f.rbNoteBasse.Checked = True
                  ' Pane 5 is "Note basse" in formSchema's list. The window must come back usable
                  ' after the earlier Close.
                  Line.Handler(f, "btnSchema_Click", f.btnSchema5, EventArgs.Empty)
                  schema = Line.Field(f, "evSchema")
                  Assert.False(schema.IsDisposed)
                  Assert.StartsWith("Schema 5", schema.lblSchema.Text)
                  f.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TheLastLedPatternBlinksWhiteAndFuchsia()
        RunUi(Sub()
                  Dim box As AboutBox2 = GalreTor.My.MyProject.Forms.AboutBox2
                  box.Show()
                  box.rb7.Checked = True
                  Dim colours As New List(Of String)
                  For i As Integer = 1 To 3
                      Line.Handler(box, "TimerColor_Tick", box.TimerColor, EventArgs.Empty)
                      colours.Add(Line.Field(box, "ired") & "," & Line.Field(box, "igreen") & "," & Line.Field(box, "iblue"))
                  Next
                  Assert.Equal({"255,255,255", "0,0,0", "249,132,229"}, colours)
                  box.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub AFirmwareFileMadeAsTheReadmeSaysDecryptsOnlyWithItsKey()
        Dim hex As String = ":10000000000102030405060708090A0B0C0D0E0F78" & vbCrLf & ":00000001FF" & vbCrLf
        IO.File.WriteAllText("/tmp/galretor-fw.hex", hex)
        Dim psi As New ProcessStartInfo("bash", "-c ""K=prova; openssl enc -aes-256-cbc -K $(printf %s $K | sha256sum | cut -c1-64) -iv $(printf %s $K | md5sum | cut -c1-32) -base64 -A -in /tmp/galretor-fw.hex""") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim p As Process = Process.Start(psi)
        Dim file As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Dim cr As New CryptDecrypt
        ' Decrypt must return the original text with the right passphrase, and an empty string
        ' with a wrong one or with input that was never encrypted.
        Assert.Equal(hex, cr.Decrypt(file, "prova"))
        Assert.Equal("", cr.Decrypt(file, "altra"))
        Assert.Equal("", cr.Decrypt(hex, "prova"))
    End Sub

End Class
