Public Class formSerialMonitor
    Private Delegate Sub WriteOnrtbMonitor(ByVal action As Integer, ByVal msg As String, ByVal typeObj As Integer) 'delegate for coordinate thread in refresh data on gui
    ''' <summary>
    ''' The signature must match rtbWrite, because Invoke passes the five arguments in this order.
    ''' </summary>
    Public Delegate Sub rtbDelegate(ByVal action As GalreTor.myGlobal.ActionCOM, ByVal msgToDisplay() As Byte, ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean) 'delegate for coordinate thread in refresh data on rtb

    Private en As System.Text.Encoding

    Private WriteOnrtbMonitor_1 As formSerialMonitor.WriteOnrtbMonitor

    Private Sub WrMonitor(ByVal action As Integer, ByVal msg As String, ByVal typeObj As Integer)

    End Sub

    Private Sub WriteData(ByVal action As Integer, ByVal msg As String, ByVal typeObj As Integer)
        '<action 0=set text, 1= append text ><string of message><type object to refresh 0=>rtb msg; 1=>rtb Info Port; 2=>rtb Info Rid; 3=>rtb Info Peer; 4=>rtb Info Shared; 5=>LabelMemory (not used); 6=>PortDevices; 7=>rtb Flash Msg; 8=>rtb Radio info param > 

        WriteOnrtbMonitor_1 = New WriteOnrtbMonitor(AddressOf WrMonitor)
        Me.Invoke(WriteOnrtbMonitor_1, New Object() {action, msg, typeObj})
    End Sub

    Private Sub rtbWrite(ByVal action As myGlobal.ActionCOM, ByVal msgToDisplay() As Byte, ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
        ' Writes can come from another thread, so they are marshalled to the UI thread with
        ' Invoke. Invoke blocks the caller until the UI thread has appended the data.
        If Me.rtbMonitor.InvokeRequired Then ' InvokeRequired required compares the thread ID of the calling thread to the thread ID of the creating thread. If these threads are different, it returns true.
            Dim d As New rtbDelegate(AddressOf rtbWrite)
            Me.rtbMonitor.Invoke(d, New Object() {action, msgToDisplay, FirstChar, Addtime, mRecv})
        Else
            Dim str_tmp As String
            Dim StrTime As String
            Dim f As Boolean = False
            Dim app_testo As DateTime
            Select Case action
                Case myGlobal.ActionCOM.Append
                    ' A transmit always gets a Tx header. A receive gets an Rx header only when
                    ' Addtime is set, so consecutive chunks run on in one line.
                    If Addtime Or (Not mRecv) Or f Then
                        app_testo = DateTime.Now
                        ' The parts are not zero-padded, with day before month. 5 March
                        ' 09:07:04.012 shows as "5/3 9:7:4.12".
                        StrTime = app_testo.Day.ToString & "/" & app_testo.Month.ToString & " " & app_testo.Hour.ToString & ":" & app_testo.Minute.ToString & ":" & app_testo.Second.ToString & "." & app_testo.Millisecond.ToString
                        Dim str_dr As String = "Tx: "
                        If mRecv Then str_dr = "Rx: "

                        rtbMonitor.AppendText(vbNewLine + str_dr + StrTime + " ")
                    End If

                    ' With Lock checked the header above is still appended, but the payload is
                    ' dropped.
                    If chkLock.Checked = False Then

                        If chkHex.Checked = True Then
                            ' BitConverter gives dash-separated pairs, e.g. bytes 65,13 become
                            ' "41-0D".
                            str_tmp = BitConverter.ToString(msgToDisplay)
                            rtbMonitor.AppendText(str_tmp)
                        Else
                            Dim strlen As Integer
                            Dim StatusBytes_1 As Byte()
                            Dim retChars() As Char

                            strlen = msgToDisplay.Length
                            ReDim retChars(strlen)

                            ' CONVERT BYTES to CHARACTERS
                            StatusBytes_1 = msgToDisplay

                            en.GetChars(msgToDisplay, 0, strlen, retChars, 0)

                            ' convert ZERO TO DOTS
                            Dim CC As Integer
                            ' StatusBytes_1 refers to the same array as msgToDisplay, so zero
                            ' bytes become 46 in the caller's buffer as well. Each 0 is shown as
                            ' the "." character instead of reaching the rich text box as a NUL.
                            For CC = 0 To msgToDisplay.Length - 1
                                If StatusBytes_1(CC) = 0 Then
                                    StatusBytes_1(CC) = 46
                                End If
                            Next

                            ' CONVERT BYTES to String!
                            str_tmp = New String(en.GetChars(StatusBytes_1))
                            rtbMonitor.AppendText(str_tmp)
                        End If

                    End If

                    If Not chkLock.Checked Then
                        rtbMonitor.ScrollToCaret()
                    End If

                    If rtbMonitor.TextLength > maximumTextBoxLength Then
                        TrimTextBoxContents()
                    End If
                Case myGlobal.ActionCOM.Setting

                    StatusStrip1.Update()
                Case myGlobal.ActionCOM.Status


            End Select

        End If


    End Sub
    ''' <summary>
    ''' This handles formBasePkt.WriteRequest, so its signature must stay equal to that event's.
    ''' </summary>
    Private Sub DataFromFormBase(ByVal action As myGlobal.ActionCOM, ByVal msgToDisplay() As Byte, ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
        rtbWrite(action, msgToDisplay, FirstChar, Addtime, mRecv)
    End Sub

    ' user input is sent to the parent form for transmission out the serial port
    Public Event SendToBase(ByRef msg As String)

    Public Shared PortExist As Boolean

    Private colorReceive As Color = Color.Green
    Private colorTimeReceive As Color = Color.Blue
    Private colorTransmit As Color = Color.Red
    Private colorTimeTransmit As Color = Color.Black

    ' rich text box contents are trimmed whenever it exceeds this length
    Private maximumTextBoxLength As Integer
    Const MaxCharRichTextBox As Integer = 2000000

    Private receiveBuffer As String
    Private savedStartupLocal As Boolean
    Private userInputIndex As Integer

    Private Sub ProcessTextboxInput(ByVal userinput As String)
        ' this sub captures the user's input from the serial monitor textbox, then writes
        ' it to the rtfMonitor depending on execution conditions.  if enabled, the scroll
        ' lock is disabled to allow the textbox to refresh itself
        Dim strTimer As String
        PortExist = True
        If PortExist Then
            ' This uses the time of day, formatted by TimeSpan. 09:07:04.012 shows as
            ' "09:07:04.0120000", unlike the received-data format.
            Dim ts As New TimeSpan(0, Now.Hour, Now.Minute, Now.Second, Now.Millisecond)
            strTimer = ts.ToString
            If Not chkLock.Checked Then
                rtbMonitor.SelectionColor = colorTimeTransmit ' first write the date so that the message can have different color than the date
                If chkBold.Checked Then
                    ' Font replaces the font of the whole box, not only the new text. CInt rounds
                    ' the size, e.g. 10.2 becomes 10.
                    rtbMonitor.Font = New Font(rtbMonitor.Font.FontFamily, CInt(rtbMonitor.Font.Size), FontStyle.Bold, rtbMonitor.Font.Unit)
                Else
                    rtbMonitor.Font = New Font(rtbMonitor.Font.FontFamily, CInt(rtbMonitor.Font.Size), FontStyle.Regular, rtbMonitor.Font.Unit)
                End If
                rtbMonitor.AppendText(vbNewLine + "Tx: " + strTimer + " ")
                rtbMonitor.SelectionColor = colorTransmit
                Dim userdata() As Byte

                ' Hex view of sent text always uses UTF-8, not the selected code page, e.g. "é"
                ' shows as "C3A9".
                userdata = System.Text.Encoding.UTF8.GetBytes(userinput)
                If chkHex.Checked Then

                    Dim str_tmp As String
                    str_tmp = userinput ''From textbox ask msg
                    str_tmp = BitConverter.ToString(userdata)
                    str_tmp = Replace(str_tmp, "-", "")
                    rtbMonitor.AppendText(str_tmp)

                Else
                    rtbMonitor.AppendText(userinput)
                End If
            End If
            ' The message goes to the main form even when Lock hides it from the monitor. ByRef
            ' lets a handler change userinput.
            RaiseEvent SendToBase(userinput)
        End If

        If Not chkLock.Checked Then rtbMonitor.ScrollToCaret()
        If rtbMonitor.TextLength > maximumTextBoxLength Then TrimTextBoxContents()
        userInputIndex = rtbMonitor.Text.Length
    End Sub

    Private Sub TrimTextBoxContents()
        ' this sub reduces the size of the rich text box (itself) to a preset level.

        Dim tempTextBox As New RichTextBox
        Dim removalSize As Integer = maximumTextBoxLength \ 2

        ' The newest removalSize characters (half of maximumTextBoxLength) are copied through a
        ' temporary RichTextBox as RTF, so the Rx/Tx colours survive the trim. With 2000000 as the
        ' limit, about 1000000 characters are kept.
        rtbMonitor.Select(rtbMonitor.TextLength - removalSize, removalSize)
        tempTextBox.Rtf = rtbMonitor.SelectedRtf
        rtbMonitor.Clear()
        rtbMonitor.Rtf = tempTextBox.Rtf
        tempTextBox.Dispose()
        tempTextBox = Nothing
        ' Moving the caret to the end makes the next AppendText and ScrollToCaret continue at the
        ' bottom.
        rtbMonitor.SelectionStart = rtbMonitor.TextLength
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        rtbMonitor.Clear()
    End Sub

    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click
        ' RichTextBox accepts ZoomFactor only between 1/64 and 64.
        If rtbMonitor.ZoomFactor + 0.2F >= 64 Then Exit Sub
        rtbMonitor.ZoomFactor += 0.2F
    End Sub

    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click
        ' Above 1 the step is 0.2, below it 0.0625, e.g. 1.0 goes to 0.9375. Shrinking stops once
        ' 0.125 is reached.
        If rtbMonitor.ZoomFactor > 1 Then
            rtbMonitor.ZoomFactor -= 0.2F
        ElseIf rtbMonitor.ZoomFactor > 0.125F Then
            rtbMonitor.ZoomFactor -= 0.0625F
        End If
    End Sub

    Private Sub btnRestoreFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreFont.Click
        rtbMonitor.ZoomFactor = 1
    End Sub

#Region "Boring form related code - not that important"

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' The CrLf is part of both the displayed and the sent text, so hex view ends with "0D0A".
        If chkCrLf.Checked Then
            ProcessTextboxInput(txtMsgSnd.Text + vbCrLf)
        Else
            ProcessTextboxInput(txtMsgSnd.Text)
        End If
    End Sub

    Private Sub mnuCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCut.Click
        rtbMonitor.Cut()
    End Sub

    Private Sub mnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopy.Click
        rtbMonitor.Copy()
    End Sub

    Private Sub mnuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPaste.Click
        rtbMonitor.Paste()
    End Sub

#End Region

    Private Sub formSerialMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        maximumTextBoxLength = MaxCharRichTextBox 'variable that limit max size data on screen to do not consume too memory
        ' This matches the initial "437" in txtValEncoding, so the box shows the code page in use
        ' until Set is pressed.
        en = System.Text.Encoding.GetEncoding(437) ' to translate in ascii
        AddHandler formBasePkt.WriteRequest, AddressOf DataFromFormBase
    End Sub

    Private Sub formSerialMonitor_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler formBasePkt.WriteRequest, AddressOf DataFromFormBase
    End Sub

    Private Sub btnSetEncode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetEncode.Click
        Dim encoding As Integer
        If txtValEncoding.Text <> "" Then
            ' Val takes the leading number, so "1252x" gives 1252 and text with no number gives 0.
            ' A value beyond Integer range is caught like an unknown code page.
            Try
                encoding = CInt(Val(txtValEncoding.Text))
                ' An unknown code page is caught, and en keeps its previous encoding.
                en = System.Text.Encoding.GetEncoding(encoding)
            Catch ex As Exception
                MsgBox("CODIFICA NON DISPONIBILE!", MsgBoxStyle.Exclamation, "Attenzione")
            End Try
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            rtbMonitor.ReadOnly = True
        Else
            rtbMonitor.ReadOnly = False
        End If
    End Sub

End Class
