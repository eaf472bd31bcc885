Imports System.Diagnostics
Imports System.Reflection

''' <summary>
''' A serial line to the pocket stand-in (stubs/pocket) for the tests: socat links /dev/ttyUSB8,
''' which the program lists, to the stand-in's end. tests/run.sh builds the stand-in and preloads
''' stubs/modemlines.
''' </summary>
Friend Class Line
    Implements IDisposable

    Public Const PortName As String = "/dev/ttyUSB8"
    Private ReadOnly socat As Process
    Private ReadOnly pocket As Process
    Public ReadOnly Output As New Text.StringBuilder

    Public Sub New(Optional ByVal withPocket As Boolean = True)
        IO.File.Delete(PortName)
        IO.File.Delete("/tmp/galretor-test-line")
        socat = Process.Start("socat", "pty,link=" & PortName & ",raw,echo=0 pty,link=/tmp/galretor-test-line,raw,echo=0")
        Threading.Thread.Sleep(500)
        If withPocket Then
            Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/pocket/bin/Debug/net48/Pocket.exe")
            Dim psi As New ProcessStartInfo("mono", """" & exe & """ /tmp/galretor-test-line") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            pocket = Process.Start(psi)
            AddHandler pocket.OutputDataReceived, Sub(s, e)
                                                      SyncLock Output
                                                          Output.AppendLine(e.Data)
                                                      End SyncLock
                                                  End Sub
            pocket.BeginOutputReadLine()
            WaitFor(Function() Output.ToString().Contains("pronto"), 10000)
        End If
    End Sub

    Public Function Said(ByVal text As String) As Boolean
        SyncLock Output
            Return Output.ToString().Contains(text)
        End SyncLock
    End Function

    Public Sub StopPocket()
        If pocket IsNot Nothing AndAlso Not pocket.HasExited Then pocket.Kill() : pocket.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopPocket()
        If Not socat.HasExited Then socat.Kill() : socat.WaitForExit()
        IO.File.Delete(PortName)
        IO.File.Delete("/tmp/galretor-test-line")
    End Sub

    ''' <summary>A private member of a form (a WithEvents one is kept as _name).</summary>
    Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim info As FieldInfo = If(target.GetType().GetField(name, flags), target.GetType().GetField("_" & name, flags))
        Return info.GetValue(target)
    End Function

    Shared Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    ''' <summary>A private handler of a form, called as its event calls it.</summary>
    Shared Sub Handler(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>The main form with its port opened on the line to the stand-in.</summary>
    Shared Function Connected() As formBasePkt
        Dim f As formBasePkt = MainForm()
        OpenFromDialog(f, PortName)
        Return f
    End Function

    ''' <summary>"Scelta COM" as the user uses it: the port chosen in the list, then Apri.</summary>
    Shared Sub OpenFromDialog(ByVal f As formBasePkt, ByVal port As String)
        Dim dialog As formPortSetting = Field(f, "evMyComSetting")
        dialog.DisplayComPorts(Field(f, "SerialPortLocal"), False, formBasePkt.typeSerial.locale)
        dialog.cmbPort.SelectedItem = port
        Handler(dialog, "btnOK_Click", dialog.btnOK, EventArgs.Empty)
        Pump(50)
    End Sub

End Class
