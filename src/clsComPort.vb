Imports System.IO.Ports

''' <summary>
''' Serial port of the program: the port chosen in "Scelta COM", what was saved for it, and the
''' replies of the pocket. The port is read by polling (DataReceived does not fire under Mono): the
''' bytes are gathered until the line stays silent for one gap, then one DataForMonitor carries the
''' whole reply. While LockReceive is set the bytes keep being gathered and are handed on later.
''' </summary>
Public Class clsComPort

    Public SelectedPort As New SerialPort
    Public PreviousPort As SerialPort
    Public SavedPortName As String = ""
    Public SavedBitRate As Integer
    Public SavedHandshake As Handshake = Handshake.None
    Public ParameterChanged As Boolean
    Public PortChanged As Boolean
    Public LockReceive As Boolean

    Public myComList As String() = {}
    Public comExist As Boolean

    Public Event DataForMonitor(ByVal action As myGlobal.ActionCOM, ByVal buf() As Byte, ByVal firstchar As Boolean, ByVal addtime As Boolean, ByVal msgrcv As Boolean)
    Public Event UserInterfaceData(ByVal action As String, ByVal formText As String, ByVal textColor As Color)

    Private WithEvents pollTimer As New Timer With {.Interval = 10}
    Private replyGap As New clsMyTimer With {.Interval = 50}
    Private received As New List(Of Byte)

    Public Sub FindComPorts()
        myComList = SerialPort.GetPortNames()
        Array.Sort(myComList)
        comExist = myComList.Length > 0
    End Sub

    Public Sub OpenComPort()
        Try
            SelectedPort.Open()
            received.Clear()
            pollTimer.Enabled = True
        Catch ex As Exception
            RaiseEvent UserInterfaceData("Errore", ex.Message, Color.Red)
            Throw
        End Try
    End Sub

    Public Sub CloseComPort(ByVal port As SerialPort)
        If port IsNot Nothing AndAlso port.IsOpen Then port.Close()
        If port Is SelectedPort Then pollTimer.Enabled = False
    End Sub

    Public Sub WriteToComPort(ByVal buf() As Byte, ByVal n As Integer)
        Try
            SelectedPort.Write(buf, 0, n)
        Catch ex As Exception
            RaiseEvent UserInterfaceData("Errore", ex.Message, Color.Red)
        End Try
    End Sub

    Public Sub WriteLine(ByVal text As String)
        Try
            SelectedPort.WriteLine(text)
        Catch ex As Exception
            RaiseEvent UserInterfaceData("Errore", ex.Message, Color.Red)
        End Try
    End Sub

    ''' <summary>
    ''' New bytes restart the gap; once it runs out with nothing new, the reply is complete.
    ''' </summary>
    Private Sub pollTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles pollTimer.Tick
        Try
            If Not SelectedPort.IsOpen Then Exit Sub
            Dim n As Integer = SelectedPort.BytesToRead
            If n > 0 Then
                Dim chunk(n - 1) As Byte
                n = SelectedPort.Read(chunk, 0, n)
                received.AddRange(chunk.Take(n))
                replyGap.EnableTimer = False
                replyGap.TimeOut = False
                replyGap.EnableTimer = True
            ElseIf received.Count > 0 And replyGap.TimeOut And Not LockReceive Then
                replyGap.EnableTimer = False
                Dim reply As Byte() = received.ToArray()
                received.Clear()
                LockReceive = True
                RaiseEvent DataForMonitor(myGlobal.ActionCOM.Append, reply, False, True, True)
            End If
        Catch ex As Exception
            pollTimer.Enabled = False
            RaiseEvent UserInterfaceData("Errore", ex.Message, Color.Red)
        End Try
    End Sub

End Class
