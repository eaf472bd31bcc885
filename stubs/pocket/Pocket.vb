Imports System.IO.Ports

''' <summary>
''' Stand-in for the radio pocket (a device, not rebuilt): a console program on the far end of a
''' serial line that answers GalreTor's protocol as the program's own code reads it. It keeps the
''' pocket's memory while it runs: the 986-byte parameter block and the 112-byte EEPROM block, both
''' erased (&amp;HFF) at start. Frames start with E9 9E (parameters, EEPROM) or 40 23 (firmware) and
''' carry their length; anything else is a text line ending in LF.
''' Usage: mono Pocket.exe PORT
''' </summary>
Module Pocket

    Const PARBLOCK As Integer = 986
    Const EEPBLOCK As Integer = 112
    Const FIRMA As String = "FIRMAPKTAe-MVHF     v02.00 HW: 01  "

    Private port As SerialPort
    Private parameters(PARBLOCK - 1) As Byte
    Private eeprom(EEPBLOCK - 1) As Byte
    Private pending As New List(Of Byte)

    Sub Main(ByVal args() As String)
        For i As Integer = 0 To PARBLOCK - 1 : parameters(i) = &HFF : Next
        For i As Integer = 0 To EEPBLOCK - 1 : eeprom(i) = &HFF : Next
        port = New SerialPort(args(0), 115200)
        port.ReadTimeout = 200
        port.Open()
        Console.WriteLine("POCKET pronto su " & args(0))
        Dim buf(4095) As Byte
        Do
            Dim n As Integer = 0
            Try
                n = port.Read(buf, 0, buf.Length)
            Catch ex As TimeoutException
                ' A silent line ends a frame that is shorter than its length says.
                If pending.Count > 0 Then Handle(True)
                Continue Do
            End Try
            For i As Integer = 0 To n - 1 : pending.Add(buf(i)) : Next
            Handle(False)
        Loop
    End Sub

    ''' <summary>Takes every whole frame and line out of what has arrived.</summary>
    Private Sub Handle(ByVal silent As Boolean)
        Do While pending.Count > 0
            Dim need As Integer
            If pending(0) = &HE9 Then
                If pending.Count < 4 Then need = 4 Else need = pending(2) + 256 * pending(3) + 4
            ElseIf pending(0) = &H40 Then
                If pending.Count < 4 Then need = 4 Else need = If(pending(3) = 0, 10, 6 + 1536 + 4)
            Else
                Dim lf As Integer = pending.IndexOf(10)
                If lf < 0 Then Exit Sub
                TextLine(pending.GetRange(0, lf + 1).ToArray())
                pending.RemoveRange(0, lf + 1)
                Continue Do
            End If
            If pending.Count < need Then
                If Not silent Then Exit Sub
                need = pending.Count
                If pending(0) = &HE9 Then Reply(pending.ToArray(), False)
                If pending(0) = &H40 Then Send("@#N")
            ElseIf pending(0) = &HE9 Then
                Reply(pending.GetRange(0, need).ToArray(), True)
            Else
                FirmwareBlock(pending.GetRange(0, need).ToArray())
            End If
            pending.RemoveRange(0, need)
        Loop
    End Sub

    Private Sub Reply(ByVal frame() As Byte, ByVal whole As Boolean)
        Dim keyword As String = If(frame.Length >= 14, System.Text.Encoding.ASCII.GetString(frame, 10, 4), "")
        Console.WriteLine("POCKET <- " & ChrW(frame(9)) & " " & keyword & " (" & frame.Length & " byte)")
        If frame(9) = Asc("R") Then
            If keyword = "PARA" Then
                Dim answer(40 + PARBLOCK - 1) As Byte
                System.Text.Encoding.ASCII.GetBytes(FIRMA).CopyTo(answer, 4)
                parameters.CopyTo(answer, 40)
                Send(answer)
            ElseIf keyword = "EEPR" Then
                Dim answer(255) As Byte
                eeprom.CopyTo(answer, 14)
                Send(answer)
            End If
        ElseIf frame(9) = Asc("W") Then
            If whole And keyword = "PARA" Then Array.Copy(frame, 18, parameters, 0, PARBLOCK)
            If whole And keyword = "EEPR" Then Array.Copy(frame, 28, eeprom, 0, EEPBLOCK)
            Dim ack(13) As Byte
            ack(9) = If(whole, Asc("O"), Asc("N"))
            Send(ack)
        End If
    End Sub

    Private Sub FirmwareBlock(ByVal frame() As Byte)
        Dim sum As UInteger = 0
        For i As Integer = 0 To frame.Length - 5 : sum += frame(i) : Next
        Dim ok As Boolean = sum = BitConverter.ToUInt32(frame, frame.Length - 4)
        Console.WriteLine("POCKET <- blocco firmware " & frame(5) & If(ok, " ok", " somma errata"))
        If Not ok Then
            Send("@#N")
        ElseIf frame(3) <> 0 Then
            Send("@#A")
        Else
            Console.WriteLine("POCKET riavvio")
            Send("GALRETOR POCKET RIAVVIATO v02.00" & vbCrLf)
        End If
    End Sub

    Private Sub TextLine(ByVal line() As Byte)
        Dim text As New System.Text.StringBuilder
        For Each b As Byte In line
            If b >= 32 And b < 127 Then text.Append(ChrW(b)) Else If b <> 10 And b <> 13 Then text.Append("<" & b.ToString("X2") & ">")
        Next
        If text.Length = 0 Then Exit Sub
        Console.WriteLine("POCKET <- " & text.ToString())
        If text.ToString() = "BOOT" Then Send("Boot??" & vbCrLf)
    End Sub

    Private Sub Send(ByVal text As String)
        Send(System.Text.Encoding.ASCII.GetBytes(text))
    End Sub

    ''' <summary>Frames get the E9 9E preamble and their length, as the program's packets do.</summary>
    Private Sub Send(ByVal answer() As Byte)
        If answer.Length >= 14 And answer(0) = 0 Then
            answer(0) = &HE9 : answer(1) = &H9E
            answer(2) = CByte((answer.Length - 4) Mod 256) : answer(3) = CByte((answer.Length - 4) \ 256)
        End If
        port.Write(answer, 0, answer.Length)
    End Sub

End Module
