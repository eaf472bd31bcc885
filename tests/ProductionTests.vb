''' <summary>
''' The production tab and the serial monitor, which the service password shows; the tests begin
''' behind it, at the tab's own handlers.
''' </summary>
Public Class ProductionTests

    ''' <summary>
    ''' Calls the named handler, then waits up to 5000 ms for the label to contain done. It returns
    ''' whether the text appeared.
    ''' </summary>
    Private Shared Function Eeprom(ByVal f As formBasePkt, ByVal handler As String, ByVal sender As Object, ByVal done As String) As Boolean
        Line.Handler(f, handler, sender, EventArgs.Empty)
        Return WaitFor(Function() f.lbl_Warning.Text.Contains(done))
    End Function

    <Fact>
    Public Sub TestValuesAreReadWrittenCheckedAndPutBack()
        RunUi(Sub()
                  Using line As New Line(), answer As New Answer(DialogResult.Yes)
                      Dim f As formBasePkt = Line.Connected()
                      ' The eeprom is read first, so the text boxes hold device values before any
                      ' are changed.
                      Assert.True(Eeprom(f, "btnReadEeprom_Click", f.btnReadEeprom, "Lettura eeprom completata"), f.lbl_Warning.Text)
                      f.txtp2.Text = "123"
                      f.txtP11.Text = "7"
                      Assert.True(Eeprom(f, "btnWriteEeprom_Click", f.btnWriteEeprom, "Scrittura eeprom completata"), f.lbl_Warning.Text)
                      Assert.True(line.Said("W EEPR"), line.Output.ToString())

                      ' After a refused write "Annulla Modifiche" shows the values last written.
                      Dim frc As String = f.txtp1.Text
                      f.txtp1.Text = "999"
                      f.txtp3.Text = "abc"
                      ' "999" and "abc" make the form refuse the write, and the refusal is shown
                      ' in the label.
                      Line.Handler(f, "btnWriteEeprom_Click", f.btnWriteEeprom, EventArgs.Empty)
                      Assert.Contains("Scrittura EEPROM non consentita", f.lbl_Warning.Text)
                      ' The restore brings back the values last written, not the refused ones:
                      ' txtp1 as read, "65535" in txtp3 and the "123" written into txtp2.
                      Line.Handler(f, "btnOriginal_Click", f.btnOriginal, EventArgs.Empty)
                      Assert.Equal(frc, f.txtp1.Text)
                      Assert.Equal("65535", f.txtp3.Text)
                      Assert.Equal("123", f.txtp2.Text)

                      ' txtp2 is changed locally, so the "123" after the read can only have come
                      ' from the device.
                      f.txtp2.Text = "5"
                      Assert.True(Eeprom(f, "btnReadEeprom_Click", f.btnReadEeprom, "Lettura eeprom completata"), f.lbl_Warning.Text)
                      Assert.Equal("123", f.txtp2.Text)
                      Assert.Equal("7", f.txtP11.Text)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub EachTestButtonSendsItsCommandAndTheTimerGivesThePanelBack()
        RunUi(Sub()
                  Using line As New Line(), answer As New Answer(DialogResult.Yes)
                      Dim f As formBasePkt = Line.Connected()
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      f.txtVolume.Text = "3"
                      f.txtPreTimeTest.Text = "2"
                      ' All eight buttons share btnTest_Click, which tells them apart by sender.
                      Dim buttons() As Button = {f.btnBuzzer, f.btnVibraTest, f.btnChkLed, f.btnTxTest, f.btnChkBuzzUp, f.btnChkBuzzDown, f.btnFeedbON, f.btnFeedbOFF}
                      For Each b As Button In buttons
                          Line.Handler(f, "btnTest_Click", b, EventArgs.Empty)
                      Next
                      Assert.False(f.pnlTEST.Enabled)
                      ' Ten commands are expected from eight clicks. Each one is waited for on its
                      ' own, so the order in which they were sent is not checked.
                      For Each command As String In {"N", "C3", "v<1E>", "V4", "L1", "t2", "Xu", "Xd", "XD", "SD"}
                          Assert.True(WaitFor(Function() line.Said("POCKET <- " & command)), command & vbLf & line.Output.ToString())
                      Next
                      ' The panel is disabled right after the clicks and must be enabled again by
                      ' the timer within 3000 ms.
                      Assert.True(WaitFor(Function() f.pnlTEST.Enabled, 3000))
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub TheMonitorShowsTheLineAndSendsWhatIsTyped()
        RunUi(Sub()
                  Using line As New Line(), answer As New Answer(DialogResult.Yes)
                      Dim f As formBasePkt = Line.Connected()
                      Line.Handler(f, "tsmnu_openMonitor_Click", f.tsmnu_openMonitor, EventArgs.Empty)
                      Dim monitor As formSerialMonitor = Line.Field(f, "evMonitor")
                      monitor.Close()
                      ' The monitor is opened, closed and opened again. The field is read a second
                      ' time, so the checks below use the reopened form.
                      Line.Handler(f, "tsmnu_openMonitor_Click", f.tsmnu_openMonitor, EventArgs.Empty)
                      monitor = Line.Field(f, "evMonitor")
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      ' A parameter read must show received traffic in the monitor.
                      Assert.Contains("Rx", monitor.rtbMonitor.Text)
                      monitor.txtMsgSnd.Text = "BOOT"
                      Line.Handler(monitor, "btnSend_Click", monitor.btnSend, EventArgs.Empty)
                      ' The typed text must go out on the line, and the device's "Boot??" reply
                      ' must appear in the monitor.
                      Assert.True(WaitFor(Function() line.Said("POCKET <- BOOT")), line.Output.ToString())
                      Assert.True(WaitFor(Function() monitor.rtbMonitor.Text.Contains("Boot??")), monitor.rtbMonitor.Text)
                      f.Close()
                  End Using
              End Sub)
    End Sub

End Class
