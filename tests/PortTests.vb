Imports System.Diagnostics

Public Class PortTests

    <Fact>
    Public Sub TheChosenPortOpensAndCloses()
        RunUi(Sub()
                  Using line As New Line(False)
                      ' As on a new install: no saved settings.
                      GalreTor.My.MySettings.Default.Reset()
                      Dim f As formBasePkt = MainForm()
                      Line.OpenFromDialog(f, Line.PortName)
                      Dim port As clsComPort = Line.Field(f, "SerialPortLocal")
                      Assert.True(port.SelectedPort.IsOpen)
                      Assert.Contains(Line.PortName, CType(port.myComList, IEnumerable(Of String)))
                      Dim dialog As formPortSetting = Line.Field(f, "evMyComSetting")
                      ' DisplayComPorts fills the dialog from the port. The close button then
                      ' leaves the port closed.
                      dialog.DisplayComPorts(port, False, formBasePkt.typeSerial.locale)
                      Line.Handler(dialog, "btnClose_Click", dialog.btnClose, EventArgs.Empty)
                      Assert.False(port.SelectedPort.IsOpen)
                      dialog.DisplayComPorts(port, False, formBasePkt.typeSerial.locale)
                      ' After the reset, the redisplayed dialog offers 115200 as its bit rate.
                      Assert.Equal(115200, dialog.cmbBitRate.SelectedItem)

                      ' The chosen handshake is kept for the next start.
                      dialog.cmbPort.SelectedItem = Line.PortName
                      dialog.cmbHandshaking.SelectedItem = IO.Ports.Handshake.XOnXOff
                      Line.Handler(dialog, "btnOK_Click", dialog.btnOK, EventArgs.Empty)
                      f.Close()
                      ' The saved handshake is checked only after the main form has closed.
                      Assert.Equal(IO.Ports.Handshake.XOnXOff, GalreTor.My.MySettings.Default.LocalHandShake)
                      GalreTor.My.MySettings.Default.Reset()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub APortThatCannotOpenIsReported()
        RunUi(Sub()
                  ' A listed name that leads to no device.
                  Process.Start("ln", "-sf /nonexistent /dev/ttyUSB9").WaitForExit()
                  Try
                      Dim f As formBasePkt = MainForm()
                      Line.OpenFromDialog(f, "/dev/ttyUSB9")
                      Dim port As clsComPort = Line.Field(f, "SerialPortLocal")
                      Assert.False(port.SelectedPort.IsOpen)
                      ' The failure is reported through the warning label, which shows the
                      ' exception text.
                      Assert.Contains("Exception", f.lbl_Warning.Text)
                      f.Close()
                  Finally
                      IO.File.Delete("/dev/ttyUSB9")
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub OneReplyIsHandedOnWhole()
        RunUi(Sub()
                  Using line As New Line(False)
                      Dim f As formBasePkt = MainForm()
                      ' A fresh clsComPort is used instead of the form's own. The handler records
                      ' each buffer and clears LockReceive, so the port accepts a next reply.
                      Dim port As New clsComPort
                      Dim replies As New List(Of Byte())
                      AddHandler port.DataForMonitor, Sub(a, buf, fc, at, rcv)
                                                          replies.Add(buf)
                                                          port.LockReceive = False
                                                      End Sub
                      port.SelectedPort.PortName = Line.PortName
                      port.OpenComPort()
                      Pump(300)
                      Using far As New IO.FileStream("/tmp/galretor-test-line", IO.FileMode.Open)
                          Dim part(599) As Byte
                          ' 600 bytes, a 20 ms pause, then 500 more. A single 1100-byte buffer,
                          ' with no second one after 200 ms of pumping, shows the two writes
                          ' arrived as one reply.
                          far.Write(part, 0, 600) : far.Flush()
                          Pump(20)
                          far.Write(part, 0, 500) : far.Flush()
                          Assert.True(WaitFor(Function() replies.Count > 0), "no reply")
                      End Using
                      Pump(200)
                      Assert.Equal(1, replies.Count)
                      Assert.Equal(1100, replies(0).Length)
                      port.CloseComPort(port.SelectedPort)
                      f.Close()
                  End Using
              End Sub)
    End Sub

End Class
