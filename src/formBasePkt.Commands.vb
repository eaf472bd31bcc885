' Event handlers and helpers of the pocket-programming form. At startup they load settings and
' open the local and modem serial ports. They then turn the tab controls into parameter and EEPROM
' frames for the pocket, and send one-line test commands. Each request follows one pattern:
' ReadWriteData builds a frame in TxBuf and nDataTx, caseStatusIO records which reply is awaited,
' SerialPortLocal sends the frame, and a two-second System.Timers timer is armed whose Elapsed
' handler is attached per request and removes itself. DataFromLocal, wired in at load, processes
' replies and flags them through readDone, writeDone and caseStatusIO; the timers act only when
' nothing was flagged. StopRecursive is a shared guard: code that changes controls sets it so that
' the change handlers, which exit while it is set, ignore programmatic changes.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Globalization

Partial Public Class formBasePkt

    ''' <summary>
    ''' Copies the attributes of a chosen area onto the form, but only if the area's band is in the
    ''' same band family as the band the form shows. Indexes 0–1, 2–4 and 5 are the families.
    ''' Example: form on 1, area on 0 gives a partition warning, then the form moves to 0. Form on
    ''' 3, area on 5 shows a message and changes nothing. With no band selected (index -1), the
    ''' area's band is simply taken. The name, band name and note arguments are not shown.
    ''' </summary>
    Public Sub GetArea_Event(ByVal areaName As String, ByVal areaCode As UInt32, ByVal areaPassword As String, ByVal bandName As String, ByVal bandIndex As Integer, ByVal txFrequency As String, ByVal channelStep As String, ByVal txSpeed As UInt32, ByVal useGeneric As Boolean, ByVal useSafe As Boolean, ByVal useSos As Boolean, areaNote As String) Handles evDB.evAreaAvailable
        Dim sameBand As Boolean = True
        Dim otherPartition As Boolean = False

        ' Held for the whole method so the band, spacing and check-box handlers do not react to
        ' the values written here. It is cleared on both exit paths.
        StopRecursive = True
        Select Case cbBanda.SelectedIndex
            Case 0, 1 : If (bandIndex <> 0) And (bandIndex <> 1) Then sameBand = False
                If cbBanda.SelectedIndex <> bandIndex Then otherPartition = True

            Case 2, 3, 4 : If (bandIndex <> 2) And (bandIndex <> 3) And (bandIndex <> 4) Then sameBand = False
                If cbBanda.SelectedIndex <> bandIndex Then otherPartition = True

            Case 5 : If bandIndex <> 5 Then sameBand = False

            ' Any index outside 0..5, such as -1 with nothing selected, adopts the area's band.
            ' sameBand then stays True and no warning follows.
            Case Else : cbBanda.SelectedIndex = bandIndex
        End Select

        ' A band from another family cannot be adopted. The exit happens before any field is
        ' touched, so the form keeps its previous values.
        If Not sameBand Then
            MsgBox("La banda radio del pocket è diversa dalla banda" & vbCrLf & _
                  "memorizzata negli attributi dell'area appena selezionata." & vbCrLf & _
                  "Per proseguire occorre cambiare le impostazioni!", MsgBoxStyle.OkOnly, "Attenzione")
            StopRecursive = False
            Exit Sub
        End If

        ' Same family but a different index is only a warning. The area's values are still copied
        ' and cbBanda moves to the area's index below.
        If otherPartition Then
            MsgBox("Pocket ed area selezionata hanno la stessa banda" & vbCrLf & _
                   "radio ma utilizzano partizioni diverse." & vbCrLf & _
                   "Controllare che le impostazioni corrispondano" & vbCrLf & _
                   "alle esigenze di programmazione!", MsgBoxStyle.OkOnly, "Attenzione")
        End If
        txtAreaCode.Text = areaCode.ToString
        txtPassword.Text = areaPassword
        txtFTX1.Text = txFrequency
        ' The spacing radio is chosen by matching its caption to channelStep. If no caption
        ' matches, the previous choice stays.
        If rb625.Text = channelStep Then rb625.Checked = True
        If rb125.Text = channelStep Then rb125.Checked = True
        If rb25.Text = channelStep Then rb25.Checked = True
        If rb50.Text = channelStep Then rb50.Checked = True

        cbBanda.SelectedIndex = bandIndex
        txtSpeed.Text = txSpeed.ToString
        ' All three are cleared first, so a flag that is False in the area also clears a box left
        ' ticked from earlier.
        chkForGeneric.Checked = False : chkForSafe.Checked = False : chkForSos.Checked = False
        If useGeneric Then chkForGeneric.Checked = True
        If useSafe Then chkForSafe.Checked = True
        If useSos Then chkForSos.Checked = True

        ' cbUserBand gets the position of the band inside its family: 0,1 give 0,1; 2,3,4 give
        ' 0,1,2; 5 gives 0.
        Select Case cbBanda.SelectedIndex
            Case 0 : cbUserBand.SelectedIndex = 0
            Case 1 : cbUserBand.SelectedIndex = 1
            Case 2 : cbUserBand.SelectedIndex = 0
            Case 3 : cbUserBand.SelectedIndex = 1
            Case 4 : cbUserBand.SelectedIndex = 2
            Case 5 : cbUserBand.SelectedIndex = 0
        End Select

        ' InitChan runs while StopRecursive is still set, so controls it changes do not start
        ' their handlers.
        InitChan(cbBanda, True)
        StopRecursive = False
    End Sub

    ''' <summary>
    ''' One handler for every test button. Each button picks a text command in buf1 and a time for
    ''' TimerTOPanel. The test panel is disabled until that timer's handler enables it again, which
    ''' stops a second test while the pocket is still carrying out the first.
    ''' </summary>
    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnBuzzer.Click, btnVibraTest.Click, btnChkBuzzDown.Click, btnChkBuzzUp.Click, btnChkLed.Click, btnTxTest.Click, btnVibra.Click, btnFeedbON.Click, btnFeedbOFF.Click
        Dim nota As Integer
        Dim dat As Byte() = New Byte(10) {}
        Dim buf As Byte()
        Dim buf1 As String = ""
        Dim buf2 As String = ""
        Dim volOk As Boolean = False

        ' Nothing is sent and the panel stays enabled when no pocket is connected.
        If Not connected Then
            Exit Sub
        End If
        ' One second is the default wait. The branches below lengthen it for tests that last
        ' longer on the pocket.
        TimerTOPanel.Interval = oneSecond
        pnlTEST.Enabled = False
        Try

            If sender Is btnBuzzer Then
                Try
                    ' Integer division turns the frequency in Hz into a 400 Hz step. Text that is
                    ' not a number falls back to step 1.
                    nota = CInt(txtFreqNota.Text) \ 400
                Catch ex As Exception
                    nota = 1
                End Try

                ' Caps the step at 10, so at most 4000 Hz is shown and N9 is sent, and keeps it at
                ' least 1 (400 Hz, N0).
                If nota > 10 Then nota = 10
                If nota < 1 Then nota = 1

                ' Example: 1000 typed gives 1000 \ 400 = 2, so the box is rewritten to 800 and
                ' "N1" is sent after the decrement below.
                txtFreqNota.Text = (nota * 400).ToString
                ' The command counts the step from zero.
                nota = nota - 1
                volOk = True
                buf1 = "N" & nota.ToString() & vbCrLf
                ' The volume goes out as a second line, after the note; volOk makes that happen
                ' only for the buzzer.
                buf2 = "C" & txtVolume.Text & vbCrLf
                TimerTOPanel.Interval = 4 * oneSecond
            End If

            If sender Is btnTxTest Then
                Dim tmo As Integer = 9
                ' Val reads the leading number of the text. Example: "3" sends "t3" and waits 3 s.
                ' Anything from 10 up sends "t9" and waits 9 s, the tmo default.
                If Val(txtPreTimeTest.Text) < 10 Then
                    tmo = Val(txtPreTimeTest.Text)
                    buf1 = "t" & txtPreTimeTest.Text & vbCrLf
                Else
                    buf1 = "t" & "9" & vbCrLf
                End If
                TimerTOPanel.Interval = oneSecond * tmo
            End If

            If sender Is btnFeedbON Then
                buf1 = "XD" & vbCrLf
            End If
            If sender Is btnFeedbOFF Then
                buf1 = "SD" & vbCrLf
            End If

            If sender Is btnVibra Or sender Is btnVibraTest Then

                ' Vibration uses a four-byte binary frame: command byte 118, one data byte, then
                ' CR LF.
                ReDim buf(3)

                buf(0) = 118
                ' Example: 500 ms typed gives 500 \ 100 = 5 as the data byte, and a wait of 500 *
                ' 2 + 2000 = 3000 ms. Only the low byte of the Int32 from GetBytes is sent. The
                ' check button uses the fixed data byte 30 and an 8 s wait.
                If sender Is btnVibra Then dat = BitConverter.GetBytes((CInt(txtTimeVibra.Text) \ 100)) : TimerTOPanel.Interval = Val(txtTimeVibra.Text) * 2 + 2000 _
                Else dat(0) = 30 : TimerTOPanel.Interval = 8 * oneSecond

                buf(1) = dat(0) : buf(2) = 13 : buf(3) = 10
                ' The monitor window gets a copy of the traffic only while it exists. The same
                ' pattern is used again for the text command below.
                If Not evMonitor.IsDisposed Then
                    RaiseEvent WriteRequest(ActionCOM.Append, buf, False, True, False)
                End If

                SerialPortLocal.WriteToComPort(buf, 4)

                ' After the binary frame, a "V" line carries the intensity: the typed value for
                ' btnVibra, 4 for the check button.
                If sender Is btnVibra Then buf1 = "V" & txtIntensita.Text() & vbCrLf Else buf1 = "V" & "4" & vbCrLf

            End If

            If sender Is btnChkLed Then
                buf1 = "L" & "1" & vbCrLf
                TimerTOPanel.Interval = 10 * oneSecond
            End If

            If sender Is btnChkBuzzUp Then buf1 = "Xu" & vbCrLf : TimerTOPanel.Interval = 7 * oneSecond
            If sender Is btnChkBuzzDown Then buf1 = "Xd" & vbCrLf : TimerTOPanel.Interval = 7 * oneSecond


            ' buf is resized to the command length so the monitor copy holds exactly the bytes of
            ' buf1.
            ReDim buf(buf1.Length - 1)
            Mix.DefaultStringToByte(buf1, buf)

            If Not evMonitor.IsDisposed Then
                RaiseEvent WriteRequest(ActionCOM.Append, buf, False, True, False)
            End If
            SerialPortLocal.WriteLine(buf1)
            If volOk Then SerialPortLocal.WriteLine(buf2)
            TimerTOPanel.Enabled = True
            ' The handler is attached on each click and detaches itself in TimerTOPanel_Elapsed,
            ' so exactly one handler runs per test.
            AddHandler TimerTOPanel.Elapsed, AddressOf TimerTOPanel_Elapsed
            WrText(lblFeedback, "...WAIT...")
        Catch ex As Exception
            pnlTEST.Enabled = True
        End Try


    End Sub
    ''' <summary>
    ''' Runs on a timer thread at the end of a test. It goes through setTest and WrText because they
    ''' marshal to the UI thread.
    ''' </summary>
    Private Sub TimerTOPanel_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        Dim retval As Boolean
        RemoveHandler Me.TimerTOPanel.Elapsed, AddressOf TimerTOPanel_Elapsed

        ' setTest with pnlTEST always enables it, whatever the flag passed.
        retval = setTest(pnlTEST, True)
        WrText(lblFeedback, "")
    End Sub
    ''' <summary>
    ''' With "no LED" ticked, the three LED behaviour boxes cannot be changed. btnWrite_Click also
    ''' forces their bits off in that case.
    ''' </summary>
    Private Sub chkNoLed_CheckedChanged(sender As Object, e As EventArgs) Handles chkNoLed.CheckedChanged
        If StopRecursive Then Exit Sub

        StopRecursive = True

        If chkNoLed.Checked = False Then
            chkFlickFlick.Enabled = True
            chkLampOn.Enabled = True
            chkFlickNormal.Enabled = True
        Else
            chkFlickFlick.Enabled = False
            chkLampOn.Enabled = False
            chkFlickNormal.Enabled = False
        End If

        StopRecursive = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        AboutBox1.ShowDialog()
    End Sub
    ''' <summary>
    ''' The order matters: preferences before the ports, ports before their events are wired, and
    ''' InitTabPage last, when combos, the crystal table and the decimal separator are ready.
    ''' </summary>
    Private Sub formBasePkt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim retvalid As Boolean

        ' The tab removed is found by position 5, so changing the tab order changes which page is
        ' hidden outside debug mode.
        If Not myDEBUG Then
            TabControl1.TabPages.Remove(TabControl1.TabPages.Item(5))
            tsmnu_openMonitor.Visible = False
        End If
        GetPreferences()

        ' The local port lists the available ports before its saved name, rate and handshake are
        ' applied. InitComPort opens it only if the saved start-up option asks for it.
        SerialPortLocal = New clsComPort()
        SerialPortLocal.FindComPorts()
        SerialPortLocal.SavedPortName = My.MySettings.Default.LocalComPort
        SerialPortLocal.SavedBitRate = My.MySettings.Default.LocalBitRate
        SerialPortLocal.SavedHandshake = My.MySettings.Default.LocalHandShake
        savedStartupLocal = My.MySettings.Default.LocalOpenComOnStartUp

        lbl_Warning.Text = ""

        InitComPort(SerialPortLocal, savedStartupLocal, formBasePkt.typeSerial.locale)

        ' The modem port gets the same settings treatment, but without FindComPorts.
        SerialPortGsm = New clsComPort()
        SerialPortGsm.SavedPortName = My.MySettings.Default.ModemComPort
        SerialPortGsm.SavedBitRate = My.MySettings.Default.ModemBitRate
        SerialPortGsm.SavedHandshake = My.MySettings.Default.ModemHandshake
        savedStartupGsm = My.MySettings.Default.ModemOpenComOnStartup

        InitComPort(SerialPortGsm, savedStartupGsm, formBasePkt.typeSerial.modem)

        ' Local traffic feeds DataFromLocal, which handles the pocket's replies. CommInfo and
        ' DataFromGsm receive interface data from the two ports. DataFromMonitor receives what the
        ' monitor window sends.
        AddHandler SerialPortLocal.DataForMonitor, AddressOf DataFromLocal
        AddHandler SerialPortLocal.UserInterfaceData, AddressOf CommInfo
        AddHandler SerialPortGsm.UserInterfaceData, AddressOf DataFromGsm
        AddHandler evMonitor.SendToBase, AddressOf DataFromMonitor

        AddHandler GoUp, AddressOf GoUpload
        NoHandleUpload = False
        AddHandler GoFirst, AddressOf SendFirstBlock

        InitComboSparse()
        retvalid = DisplayDefaultEeprom()

        myF.CreaTabQuarzi()
        StopRecursive = True
        ' The separator follows the culture's currency decimal separator, a comma or a point,
        ' stored as its character code.
        Dim nfi As NumberFormatInfo = System.Globalization.CultureInfo.CurrentCulture.NumberFormat
        If nfi.CurrencyDecimalSeparator = "," Then
            separator = 44 ' virgola
        Else
            separator = 46 ' punto
        End If
        StopRecursive = False
        MemoLimit()
        InitTabPage(defaultPar)
        ' KeyPreview makes the form see key presses before the focused control does.
        Me.KeyPreview = True

    End Sub

    Private Sub btnInfoMove_Click(sender As Object, e As EventArgs) Handles btnInfoMove.Click
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the 300 rate enables the mode group, and checking it selects protocol 0. SetSpeed runs
    ''' for both checking and unchecking.
    ''' </summary>
    Private Sub rb300_CheckedChanged(sender As Object, e As EventArgs) Handles rb300.CheckedChanged
        If StopRecursive Then Exit Sub
        StopRecursive = True

        If rb300.Checked Then
            gbModo.Enabled = True
        Else
            gbModo.Enabled = False
        End If

        If rb300.Checked Then cbProtocol.SelectedIndex = 0
        SetSpeed()
        StopRecursive = False

    End Sub
    ''' <summary>
    ''' Shared by the 1200 and 2400 radios. Either one disables the mode group and selects protocol
    ''' 3 for 1200, otherwise 4.
    ''' </summary>
    Private Sub rb1200_CheckedChanged(sender As Object, e As EventArgs) Handles rb1200.CheckedChanged, rb2400.CheckedChanged

        If StopRecursive Then Exit Sub
        StopRecursive = True
        gbModo.Enabled = False
        If rb1200.Checked Then cbProtocol.SelectedIndex = 3 Else cbProtocol.SelectedIndex = 4
        SetSpeed()
        StopRecursive = False

    End Sub
    ''' <summary>
    ''' The pre-alarm mode excludes movement re-arm and life re-arm. Their boxes are cleared and
    ''' locked so btnWrite_Click writes those bits as 0.
    ''' </summary>
    Private Sub rbPreAll_CheckedChanged(sender As Object, e As EventArgs) Handles rbPreAll.CheckedChanged

        If StopRecursive Then Exit Sub
        StopRecursive = True

        If rbPreAll.Checked Then
            chkMove.Checked = False : chkRiarmaVita.Checked = False
            chkMove.Enabled = False : chkRiarmaVita.Enabled = False
            txtPreAlarm.Enabled = True : txtAllerta.Enabled = True
        End If
        StopRecursive = False

    End Sub
    ''' <summary>
    ''' Only the checked event acts, here and in rbIndipendente. An unchecked radio leaves the boxes
    ''' as the newly checked one set them.
    ''' </summary>
    Private Sub rbVivo_CheckedChanged(sender As Object, e As EventArgs) Handles rbVivo.CheckedChanged

        If StopRecursive Then Exit Sub
        StopRecursive = True

        If rbVivo.Checked Then
            chkMove.Enabled = True : chkRiarmaVita.Enabled = True
            txtPreAlarm.Enabled = True : txtAllerta.Enabled = True
        End If
        StopRecursive = False
    End Sub
    ''' <summary>
    ''' Independent mode re-enables the re-arm boxes but locks the pre-alarm and alert times.
    ''' </summary>
    Private Sub rbIndipendente_CheckedChanged(sender As Object, e As EventArgs) Handles rbIndipendente.CheckedChanged

        If StopRecursive Then Exit Sub
        StopRecursive = True

        If rbIndipendente.Checked Then
            chkMove.Enabled = True : chkRiarmaVita.Enabled = True
            txtPreAlarm.Enabled = False : txtAllerta.Enabled = False
        End If
        StopRecursive = False
    End Sub

    ''' <summary>
    ''' Rebuilds the four 869 frequency boxes from the checked list items, in list order. The boxes
    ''' are cleared first, so unchecking an item empties the last box. At most four are used; the
    ''' fifth checked item ends the loop.
    ''' </summary>
    Private Sub clbChannels_SelectedValueChanged(sender As Object, e As EventArgs) Handles clbChannels.SelectedValueChanged, _
                clbChannels.SelectedIndexChanged, clbChannels.DoubleClick
        Dim k, stepp, lenn As Integer
        Dim stringa As String
        Dim Checked As Boolean

        k = 0
        txt869_1.Text = "" : txt869_2.Text = "" : txt869_3.Text = "" : txt869_4.Text = ""
        Checked = False
        For i = 0 To clbChannels.Items.Count - 1
            ' Indeterminate counts as checked.
            Checked = (clbChannels.GetItemCheckState(i) <> CheckState.Unchecked)
            If Checked Then
                stringa = clbChannels.Items(i)
                ' stepp is the 1-based position just after ": ", and the last four characters are
                ' dropped. Example: length 20 with ": " at position 5 gives stepp 7, start index
                ' 6, length 20 - 4 - 6 = 10. Without ": ", InStr gives 0 and the copy starts at
                ' index 1.
                stepp = InStr(stringa, ": ") + 2
                lenn = stringa.Length - 4 - (stepp - 1)
                Select Case k
                    Case 0 : txt869_1.Text = stringa.Substring(stepp - 1, lenn) : k = k + 1
                    Case 1 : txt869_2.Text = stringa.Substring(stepp - 1, lenn) : k = k + 1
                    Case 2 : txt869_3.Text = stringa.Substring(stepp - 1, lenn) : k = k + 1
                    Case 3 : txt869_4.Text = stringa.Substring(stepp - 1, lenn) : k = k + 1
                    Case Else : Exit For
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reads the EEPROM calibration block. When no pocket is connected yet, btnSync_Click first
    ''' reads the parameters and waits for them.
    ''' </summary>
    Private Sub btnReadEeprom_Click(sender As Object, e As EventArgs) Handles btnReadEeprom.Click
        Dim retval As Boolean

        retval = CommCheck()
        If Not retval Then
            DisableUpload()
            Exit Sub
        End If

        ' btnSync_Click blocks in its own wait loop, so the EEPROM request goes out only after the
        ' parameter read has ended.
        If Not connected Then btnSync_Click(sender, e)
        ReadOK = False
        readDone = False
        Dim rwp As ReadWriteData = New ReadWriteData
        nDataTx = 0
        retval = rwp.ReadParameters(downloadedPar, TxBuf, nDataTx, "EEPR")

        If nDataTx > 0 Then
            lbl_Warning.Text = "Richiesta di lettura parametri di collaudo"
            ' caseStatusIO waitEeprom is set only when a request was actually built and sent. The 2 s
            ' timer is started either way.
            caseStatusIO = StatusIO.waitEeprom
            SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
        End If
        ' The handler is attached here and removed by TimerTORead_Elapsed, so each request adds
        ' exactly one handler.
        TimerTORead.Interval = oneSecond * 2
        TimerTORead.Enabled = True
        AddHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed

    End Sub
    ''' <summary>
    ''' Switches a control's background between OrangeRed and SteelBlue; any other colour becomes
    ''' OrangeRed. From another thread it calls itself again through pnlTEST.Invoke. Errors are
    ''' swallowed, and no path sets the result, so callers always get False.
    ''' </summary>
    Private Function ChangeColor(ByVal myObj As Object) As Boolean
        Try
            If pnlTEST.InvokeRequired Then
                Dim d As New WrDelBkColor(AddressOf ChangeColor)
                Me.pnlTEST.Invoke(d, New Object() {myObj})
            Else
                If CType(myObj.BackColor, System.Drawing.Color) = Color.OrangeRed Then myObj.BackColor = Color.SteelBlue _
                Else myObj.BackColor = Color.OrangeRed
            End If

        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Sets the Text of any control through late binding, so it can be called from serial and timer
    ''' threads. pnlTEST only tells whether marshalling is needed. Errors are swallowed and the
    ''' result is always False.
    ''' </summary>
    Private Function WrText(ByVal myObj As Object, ByVal msg As String) As Boolean

        Try
            If pnlTEST.InvokeRequired Then
                Dim d As New WrMyTxt(AddressOf WrText)
                Me.pnlTEST.Invoke(d, New Object() {myObj, msg})
            Else
                myObj.text = msg
            End If

        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Only two targets act: chkStocK takes the flag as its Checked value, and pnlTEST is enabled
    ''' whatever the flag. Other objects are ignored. The result is always False.
    ''' </summary>
    Private Function setTest(ByVal myobj As Object, ByVal ck As Boolean) As Boolean

        Try
            If pnlTEST.InvokeRequired Then
                Dim d As New setMyChk(AddressOf setTest)
                Me.pnlTEST.Invoke(d, New Object() {myobj, ck})
            Else
                If myobj Is chkStocK Then myobj.checked = ck
                If myobj Is pnlTEST Then myobj.enabled = True
            End If

        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Shows or hides a control from any thread. Hiding ProgressBar1 also sets its value to 0, so
    ''' it starts empty the next time it is shown.
    ''' </summary>
    Private Function View(ByVal myObj As Object, ByVal YesOrNot As Boolean) As Boolean

        Try
            If ProgressBar1.InvokeRequired Then
                Dim d As New NotView(AddressOf View)
                Me.ProgressBar1.Invoke(d, New Object() {myObj, YesOrNot})
            Else
                myObj.visible = YesOrNot
                If (Not YesOrNot) And (myObj Is ProgressBar1) Then
                    myObj.value = 0
                End If

            End If

        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Advances the bar by its own Step setting through PerformStep, marshalled through
    ''' ProgressBar1.
    ''' </summary>
    Private Function RefrProgBar(ByVal myObj As Object, ByVal val As Integer) As Boolean

        Try
            If ProgressBar1.InvokeRequired Then
                Dim d As New IncrPgb(AddressOf RefrProgBar)
                Me.ProgressBar1.Invoke(d, New Object() {myObj, val})
            Else
                myObj.performstep()
            End If

        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Decodes the EEPROM block starting at ixsource and shows it. The block is eleven 16-bit
    ''' values in BitConverter's machine byte order (22 bytes), a 26-byte gap, then 64 bytes copied
    ''' into Dummy: 112 bytes in all. Example: ixsource 18 gives CalibraFRC at 18–19, SyncSec at
    ''' 38–39 and Dummy at 66–129. ixsource is ByVal, so the caller's offset does not move.
    ''' </summary>
    Private Function CopyEepromToMyObject(ByRef buf As Byte(), ByRef clsPar As clsEEPROM, ByVal ixsource As Integer) As Boolean
        Dim i As Integer = 0
        Dim buf16 As Byte()
        Dim ris As Boolean

        With clsPar
            Try
                ' Each field is copied into the first two bytes of this scratch array before
                ' conversion; the other bytes are not read.
                ReDim buf16(4)

                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .CalibraFRC = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .AdjustTEMP = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .AdjustVBATT = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .OneStepVBATT = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .LowBATT = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .AlertBATT = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .DeadBATT = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .RestoreBATT = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .Prescaler = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                .Stocked = BitConverter.ToUInt16(buf16, 0)
                Array.Copy(buf, ixsource, buf16, 0, 2)
                ixsource += 2
                ' SyncSec is the only signed field; the others are read as UInt16.
                .SyncSec = BitConverter.ToInt16(buf16, 0)
                ' Skips the 26 bytes between SyncSec and the Dummy area. They are not stored.
                ixsource += 26
                i = 0
                ' Dummy is kept so btnWriteEeprom_Click can write the 64 bytes back unchanged.
                Do
                    .Dummy(i) = buf(ixsource)
                    ixsource += 1
                    i += 1
                Loop While i <= 63

                ' WrText is used because this runs from reception code, which may not be on the UI
                ' thread.
                WrText(lblEeprom, "Parametri eeprom")
                WrText(txtp1, .CalibraFRC.ToString())
                WrText(txtp2, .AdjustTEMP.ToString())
                WrText(txtp3, .AdjustVBATT.ToString())
                WrText(txtp4, .OneStepVBATT.ToString())
                WrText(txtp5, .LowBATT.ToString())
                WrText(txtp6, .AlertBATT.ToString())
                WrText(txtp7, .DeadBATT.ToString())
                WrText(txtp8, .RestoreBATT.ToString())
                WrText(txtp9, .Prescaler.ToString())
                WrText(txtp10, .Stocked.ToString())
                WrText(txtP11, .SyncSec.ToString())

                ris = False
                ' A Stocked value of 36 ticks chkStocK; any other value clears it.
                If .Stocked = 36 Then ris = True
                ris = setTest(chkStocK, ris)

                Return True
            Catch ex As Exception
                Return False
            End Try
        End With
    End Function

    ''' <summary>
    ''' Turns the EEPROM boxes into changedEEPROM and sends it. A value that is not a number or lies
    ''' outside 0..65535 clears retval and stops the write before anything is sent.
    ''' </summary>
    Private Sub btnWriteEeprom_Click(sender As Object, e As EventArgs) Handles btnWriteEeprom.Click
        Dim retval As Boolean
        Dim rwd As ReadWriteData

        retval = CommCheck()
        If Not retval Then
            DisableUpload()
            Exit Sub
        End If
        With changedEEPROM
            Try
                .CalibraFRC = CUShort(txtp1.Text)
                .AdjustTEMP = CUShort(txtp2.Text)
                .AdjustVBATT = CUShort(txtp3.Text)
                .OneStepVBATT = CUShort(txtp4.Text)
                .LowBATT = CUShort(txtp5.Text)
                .AlertBATT = CUShort(txtp6.Text)
                .DeadBATT = CUShort(txtp7.Text)
                .RestoreBATT = CUShort(txtp8.Text)
                .Prescaler = CUShort(txtp9.Text)
                ' The box is rewritten from the check box before it is parsed, so the value sent
                ' and the one shown are both 36 or 0.
                If chkStocK.Checked Then txtp10.Text = 36 Else txtp10.Text = 0
                .Stocked = CUShort(txtp10.Text)
                .SyncSec = CInt(txtP11.Text)
                ' The 64 Dummy bytes come from the last EEPROM read, not from the screen, so they
                ' go back as they were read.
                Dim i As Integer = 0
                Do
                    .Dummy(i) = downloadedEEPROM.Dummy(i)
                    i += 1
                Loop While i <= 63
            Catch ex As Exception
                retval = False
            End Try
        End With

        If Not retval Then
            lbl_Warning.Text = "Scrittura EEPROM non consentita." & vbCrLf & _
                    "Ricontrollare i valori programmati!"
            Exit Sub
        End If

        lbl_Warning.Text = "Scrittura nuovi parametri di collaudo in corso." & vbCrLf & _
         "...attendere..."
        rwd = New ReadWriteData
        nDataTx = 0
        ' The EEPROM write frame is built in the shared TxBuf; nDataTx gets its length.
        retval = rwd.WriteEEPROM(changedEEPROM, TxBuf, nDataTx)
        If nDataTx > 0 Then
            SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
            ' caseStatusIO waitAckWriteEeprom is set only when a write frame was built and sent. The
            ' 2 s timer below starts either way.
            caseStatusIO = StatusIO.waitAckWriteEeprom
        End If
        WriteOK = False : writeDone = False

        ' Impostazione dei timeeout per trasmissione blocco 
        TimerWrParam.Interval = 2 * oneSecond
        TimerWrParam.Enabled = True
        AddHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
    End Sub

    ''' <summary>
    ''' "Leggi Parametri": asks the pocket for its parameters and waits until DataFromLocal (case
    ''' 2) or the read timer ends the request, so a caller such as btnReadEeprom_Click finds the
    ''' pocket connected when it returns.
    ''' </summary>
    Private Sub btnSync_Click(sender As Object, e As EventArgs) Handles btnSync.Click, btnRead.Click
        Dim retval As Boolean

        retval = CommCheck()
        If Not retval Then
            DisableUpload()
            Exit Sub
        End If

        ReadOK = False
        readDone = False
        Dim rwp As ReadWriteData = New ReadWriteData
        nDataTx = 0
        retval = rwp.ReadParameters(downloadedPar, TxBuf, nDataTx, "PARA")
        lbl_Warning.Text = "Richiesta di lettura parametri"
        caseStatusIO = StatusIO.waitparam
        SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
        TimerTORead.Interval = oneSecond * 2
        TimerTORead.Enabled = True
        AddHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed
        ' Waits for caseStatusIO to leave waitparam, which happens when a reply is processed or
        ' TimerTORead_Elapsed gives up. DoEvents keeps the form painting and lets other handlers
        ' run during the wait.
        Do While caseStatusIO = StatusIO.waitparam
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs on a System.Timers thread when a read got no reply in time (a reply that DataFromLocal
    ''' is still handling holds LockReceive).
    ''' </summary>
    Private Sub TimerTORead_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        ' Detaching first means the next request, which attaches again, does not run this handler
        ' twice.
        RemoveHandler TimerTORead.Elapsed, AddressOf TimerTORead_Elapsed
        TimerTORead.Enabled = False
        ' The give-up path runs only when no reply was flagged and nothing is being received.
        ' Setting caseStatusIO to null also releases btnSync_Click's wait loop.
        If Not readDone And Not SerialPortLocal.LockReceive Then
            WrWarn("NESSUNA RISPOSTA DAL POCKET!" & vbCrLf & "Controllare il collegamento e riprovare.")
            caseStatusIO = StatusIO.null
        End If
    End Sub

    ''' <summary>
    ''' Runs on a System.Timers thread when a write got no acknowledgement in time.
    ''' </summary>
    Private Sub TimerWrParam_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
        TimerWrParam.Enabled = False
        ' Same rule as the read timeout: a completed or arriving acknowledgement suppresses the
        ' warning.
        If Not writeDone And Not SerialPortLocal.LockReceive Then
            WrWarn("NESSUNA CONFERMA DAL POCKET!" & vbCrLf & "Scrittura non eseguita, riprovare.")
            caseStatusIO = StatusIO.null
        End If
    End Sub

    ''' <summary>
    ''' The write buttons stay off until a pocket has answered.
    ''' </summary>
    Private Sub EnableUpload()
        If Me.InvokeRequired Then
            Me.Invoke(New Enab(AddressOf EnableUpload))
        Else
            btnWrite.Enabled = True
            btnWriteEeprom.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors EnableUpload and is called whenever CommCheck fails.
    ''' </summary>
    Private Sub DisableUpload()
        If Me.InvokeRequired Then
            Me.Invoke(New Enab(AddressOf DisableUpload))
        Else
            btnWrite.Enabled = False
            btnWriteEeprom.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' "Scrivi Parametri": the values on the tabs go into changedPar with InitTabPage's conversions
    ''' reversed; what the screen does not show stays as it was read into downloadedPar.
    ''' </summary>
    Private Sub btnWrite_Click(sender As Object, e As EventArgs) Handles btnWrite.Click
        Dim rwd As New ReadWriteData
        Dim v As UInteger
        Dim i As Integer

        If Not CommCheck() Then
            DisableUpload()
            Exit Sub
        End If
        If CancelTab Then
            lbl_Warning.Text = "SCRITTURA NON ESEGUITA." & vbCrLf & "Correggere i valori in errore!"
            Exit Sub
        End If

        ' changedPar is filled by turning downloadedPar into a frame and parsing it back from
        ' offset 18. It starts as a field-by-field copy of what was read, and the screen values
        ' below overwrite it.
        nDataTx = 0
        rwd.WriteParameters(downloadedPar, TxBuf, nDataTx)
        changedPar = New Parametri
        If Not CopyInMyClass(TxBuf, changedPar, 18) Then
            ' An erased pocket has nothing worth keeping: the defaults fill what is not shown.
            rwd.WriteParameters(defaultPar, TxBuf, nDataTx)
            CopyInMyClass(TxBuf, changedPar, 18)
        End If
        Try
            With changedPar
                ' The model name is the first 10 characters of the combo text without hyphens,
                ' parsed as a myGlobal.Model member. Shorter text or an unknown name throws and
                ' cancels the write.
                .MODEL = [Enum].Parse(GetType(myGlobal.Model), cbModel.Text.Substring(0, 10).Replace("-", ""))
                .NUMEROPULSANTI = CUShort(txtInputNumber.Text)
                .NUMSERIE = CUInt(txtSerialProduct.Text)
                .CODICE = CUInt(txtCode.Text)
                .DATAPROD = txtDataProduct.Text
                ' The identifier is typed in hex: "1A2B" becomes 6699.
                .IDENT = Convert.ToUInt32(txtIdProduct.Text, 16)
                ' CreateInteger converts the frequency text. When it fails, the frequency copied
                ' from the pocket stays.
                If CreateInteger(txtFTX1.Text, v) Then .FREQUENZATX_CH1 = v
                If CreateInteger(txtFTX2.Text, v) Then .FREQUENZATX_CH2 = v
                ' Screen times are in ms and are stored in device ticks by integer division, so
                ' any remainder is lost. The other \ .TICK and \ .TICK100 lines work the same way.
                ' Where the box holds seconds, it is first multiplied by 1000.
                .TEMPOALZO_1 = CUShort(txtPreTime1.Text) \ .TICK
                .NUMERORETRY = CUShort(txtRetryMsg.Text)
                .TEMPOTRARETRY = CUShort(CInt(txtWaitRepeate.Text) * 1000 \ .TICK)
                .CODICEREP = CUShort(txtCodeRep.Text)
                .PROTOCOLLO = cbProtocol.SelectedIndex
                ' With the Eosx area protocols, the network code is the area code that
                ' GetArea_Event put on screen; otherwise it is the network code box.
                If (.PROTOCOLLO = myGlobal.Proto.EosxArea) Or (.PROTOCOLLO = myGlobal.Proto.EosxPP) Then
                    .CODICERETE = CUInt(txtAreaCode.Text)
                Else
                    .CODICERETE = CUInt(txtCodeRete.Text)
                End If

                ' PULSANDMODE is a base tone mode, NOTEALTE unless another tone radio is checked.
                ' The two-button or life re-arm value is then added on top.
                .PULSANDMODE = myGlobal.ModePulse.NOTEALTE
                If rbNoteBasse.Checked Then .PULSANDMODE = myGlobal.ModePulse.NOTEBASSE
                If rbBasseAlte.Checked Then .PULSANDMODE = myGlobal.ModePulse.NOTEALTERNE
                If rbIndipendente.Checked Then .PULSANDMODE += myGlobal.ModePulse.DUEPULSANTI
                If rbVivo.Checked Then .PULSANDMODE += myGlobal.ModePulse.RIARMOVITA

                ' The band index and the channel spacing share one field. 6.25 kHz adds nothing,
                ' and the other spacings add their myGlobal.Banda offset.
                .BANDA_DELTA1 = cbBanda.SelectedIndex
                If rb125.Checked Then .BANDA_DELTA1 += myGlobal.Banda.D125KHz
                If rb25.Checked Then .BANDA_DELTA1 += myGlobal.Banda.D25KHz
                If rb50.Checked Then .BANDA_DELTA1 += myGlobal.Banda.D50KHz
                .DEVIAZIONE = CUShort(txtDevia.Text)
                .VELOCITA = CUShort(txtSpeed.Text)
                ' Power index 0, 1, 2 becomes 10, 50, 100. Example: index 1 stores 50. No
                ' selection (-1) throws and cancels the write.
                .POTENZATX_CH1 = {10, 50, 100}(cbPower.SelectedIndex)
                .TONO_CANALE1 = cbTone.SelectedIndex
                .TEMPOPREALLARME = CUInt(txtPreAlarm.Text)

                ' The bits with a box on the screen are taken from it; the others stay as read.
                Dim flags() As Object = {rbManGround, myGlobal.mkBitMapFlag1.mkUomoATerra, rbManLock, myGlobal.mkBitMapFlag1.mkUomoImmobile, _
                    chkTapTap, myGlobal.mkBitMapFlag1.mktapTap, chkEnabDisab, myGlobal.mkBitMapFlag1.mkEnabDisab, _
                    chkVibraCall, myGlobal.mkBitMapFlag1.mkVibraCall, chkWithBeep, myGlobal.mkBitMapFlag1.mkBeepFeed, _
                    chkRiserva, myGlobal.mkBitMapFlag1.mkRiserva, chkToggle23, myGlobal.mkBitMapFlag1.mkToggleP2P3, _
                    chkFeedToggle, myGlobal.mkBitMapFlag1.mkBeepFeedToggle, chkToutBuzzer, myGlobal.mkBitMapFlag1.mkBeepTimeOut, _
                    chkToutVibra, myGlobal.mkBitMapFlag1.mkVibraTimeOut, chkMove, myGlobal.mkBitMapFlag1.mkRicaricaForMove, _
                    chkRiarmaVita, myGlobal.mkBitMapFlag1.mkRicaricaForAllPulse, chkVibraTapTap, myGlobal.mkBitMapFlag1.mkVibraAfterTapTAp, _
                    chkStopControl, myGlobal.mkBitMapFlag1.mkDisabUatIfCable, chkPositionBeep, myGlobal.mkBitMapFlag1.mkBeepForTimeOutAngle, _
                    chkFlickNormal, myGlobal.mkBitMapFlag1.mkLedOnNormalita, chkLampOn, myGlobal.mkBitMapFlag1.mkLedOnPreallarme}
                ' flags holds control and mask pairs. Each mask is cleared before it may be set
                ' again, so unticking a box clears its bit.
                For i = 0 To flags.Length - 1 Step 2
                    .BITMAPFLAG = .BITMAPFLAG And Not CUInt(flags(i + 1))
                    ' With "no LED" ticked, the two LED bits stay off even if their boxes are
                    ' still ticked.
                    If flags(i).Checked And Not (chkNoLed.Checked And (flags(i) Is chkFlickNormal Or flags(i) Is chkLampOn)) Then
                        .BITMAPFLAG = .BITMAPFLAG Or CUInt(flags(i + 1))
                    End If
                Next
                ' FLICK is forced to 0 without LED, whatever the box holds.
                .FLICK = CUShort(txtFliccker.Text) \ .TICK100
                If chkNoLed.Checked Then .FLICK = 0

                .ALLERTA = CUShort(txtAllerta.Text)
                .INTENSITA = CUShort(txtIntensita.Text)
                .VOLUME = CUShort(txtVolume.Text)
                .TEMPOVIBRACALL = CUShort(txtTimeVibra.Text) \ .TICK100
                .TEMPOCODA = CUShort(txtCoda.Text) \ .TICK
                .FREQBEEP = CUShort(txtFreqNota.Text)
                ' The rest position is 0 by default, 1 for horizontal, 2 for down.
                .PKTARIPOSO = 0
                If rbHor.Checked Then .PKTARIPOSO = 1
                If rbDown.Checked Then .PKTARIPOSO = 2
                .ANGOLO = CUShort(txtAngle.Text)
                .TEMPOINCLINATO = CUShort(txtTimeInclination.Text)
                .TEMPOIMMOBILE = CUShort(txtTimeLock.Text)
                .WINDOWTIPTAP = CUShort(CInt(txtWindowTapTap.Text) * 1000 \ .TICK100)
                .NUMEROTIPTAP = CUShort(txtNumberTapTap.Text)
                .MAXTIPTAP = CUShort(txtMaxColpi.Text)
                .PAUSATIPTAP = CUShort(CInt(txtPausaTap.Text) * 1000 \ .TICK100)
                .NUMBEEPFEED = CUShort(txtNumberBeep.Text)
                .WINDOWBEEP = CUShort(txtBeepOn.Text) \ .TICK

                ' Position 6 has no mapping combo, so INDICEMAPPA(6) keeps the value copied from
                ' the pocket.
                Dim mappa() As ComboBox = {cbInputSwitch1, cbInputSwitch2, cbInputSwitch3, cbInputSwitch4, cbInputManGround, cbInputManLock, Nothing, cbInputLowBatt, cbInputTest}
                Dim stati() As ComboBox = {cbInp1, cbInp2, cbInp3, cbInp4, cbInp5, cbInp6, cbInp7, cbInp8, cbInp9}
                Dim statiOn() As ComboBox = {cbStOn1, cbStOn2, cbStOn3, cbStOn4, cbStOn5, cbStOn6, cbStOn7, cbStOn8, cbStOn9}
                Dim ton() As TextBox = {txtTon1, txtTon2, txtTon3, txtTon4, txtTon5, txtTon6, txtTon7, txtTon8, txtTon9}
                Dim toff() As TextBox = {txtToff1, txtToff2, txtToff3, txtToff4, txtToff5, txtToff6, txtToff7, txtToff8, txtToff9}
                Dim ids() As TextBox = {txtId1, txtId2, txtId3, txtId4, txtId5, txtId6, txtId7, txtId8, txtId9}
                For i = 0 To 8
                    ' Inputs 1 to 4 are shown in steps of 20.
                    Dim scala As Integer = If(i < 4, 20, 1)
                    If mappa(i) IsNot Nothing Then .INDICEMAPPA(i) = mappa(i).SelectedIndex
                    ' The state index is added to the on-state index times StatiDelta.StatoAperto.
                    .TXSTATI(i) = stati(i).SelectedIndex + statiOn(i).SelectedIndex * myGlobal.StatiDelta.StatoAperto
                    ' Example: 100 ms on input 1 stores 100 \ 20 = 5; on input 5 it stores 100.
                    .TEMPOFILTRAON(i) = CUInt(ton(i).Text) \ scala
                    .TEMPOFILTRAOFF(i) = CUInt(toff(i).Text) \ scala
                    .CODECONTACTID(i) = CUShort(ids(i).Text)
                Next
                ' The box value is multiplied by 60, so 5 is stored as 300.
                .TEMPOSOPRAVVIVENZA = CUInt(txtSurvival.Text) * 60
                .NOTEINSTALLAZIONE = txtNote.Text

                .BATTERIASCARICA = CUShort(txtLowBatt.Text)
                .BATTERIAMORTA = CUShort(txtDeadBatt.Text)
                .BATTERIAALLERTA = CUShort(txtAllertaBatteria.Text)
                .BATTERIARICARICA = CUShort(txtRicarica.Text)
                .REDPULSEONPREALARM = CUShort(txtRedOnPreAll.Text) \ .TICK100
                .REDPULSEOFFPREALARM = CUShort(txtRedOffPreAll.Text) \ .TICK100
                .GREENONSERVICE = CUShort(txtGreenToggleP1P4.Text) \ .TICK100
                .GREENPULSEONSERVICE = CUShort(txtGreenONservice.Text) \ .TICK100
                .GREENPULSEOFFSERVICE = CUShort(txtGreenOffservice.Text) \ .TICK100
                .DUTYCYCLE = CUInt(txtCheckDuty869.Text)
                .CYCLEBUSY = CUInt(txtMaxBusy869.Text)
                .FILTROBREVE = CUShort(txtFilterSmall.Text) \ .TICK
                .WINDOWDOUBLE = CUShort(txtDoubleClickTime.Text) \ .TICK
                .VALOREOSCTUNE = CUShort(txtCalibraFRC.Text)
                .TEMPOREBOOT = CUShort(txtTimeReboot.Text)
                .GREEN_PL2PL3 = CUShort(txtGreenToggleP2P3.Text) \ .TICK100
                .GREENPULSEON_PL2PL3 = CUShort(txtGreenOnToggleP2P3.Text) \ .TICK100
                .GREENPULSEOFF_PL2PL3 = CUShort(txtGreenOffToggleP2P3.Text) \ .TICK100
                .TEMPOENABLE_PLS2PLS3 = CUShort(txtToggleP2P3.Text) \ .TICK
                .TEMPORIPRISTINO = CUInt(txtRipristino.Text) \ .TICK
                .TEMPOCLICKONSERVICE = CUInt(txtInService.Text) \ .TICK
                .TEMPOENABLEMANGROUND = CUShort(txtInManGround.Text) \ .TICK

                ' The 869 boxes hold the raw value as read, or "MMM,ffffff" once a channel is picked.
                If UInteger.TryParse(txt869_1.Text, v) OrElse CreateInteger(txt869_1.Text, v) Then .FTXRX_1 = v
                If UInteger.TryParse(txt869_2.Text, v) OrElse CreateInteger(txt869_2.Text, v) Then .FTXRX_2 = v
                If UInteger.TryParse(txt869_3.Text, v) OrElse CreateInteger(txt869_3.Text, v) Then .FTXRX_3 = v
                If UInteger.TryParse(txt869_4.Text, v) OrElse CreateInteger(txt869_4.Text, v) Then .FTXRX_4 = v
                .INTERVALLOFLICK = CUShort(CInt(txtIntervallo.Text) * 1000 \ .TICK100)
            End With
        Catch ex As Exception
            lbl_Warning.Text = "SCRITTURA NON ESEGUITA." & vbCrLf & "Ricontrollare i valori programmati!"
            Exit Sub
        End Try

        lbl_Warning.Text = "Scrittura parametri in corso." & vbCrLf & "...attendere..."
        nDataTx = 0
        ' The frame is rebuilt from changedPar in the shared TxBuf. The flags are reset and the
        ' state is set before the send, so the acknowledgement is matched to this write.
        rwd.WriteParameters(changedPar, TxBuf, nDataTx)
        WriteOK = False : writeDone = False
        caseStatusIO = StatusIO.waitackWritePar
        SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
        TimerWrParam.Interval = 2 * oneSecond
        TimerWrParam.Enabled = True
        AddHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
    End Sub

    ''' <summary>
    ''' "Annulla": back to the values last read from the pocket, or to the defaults.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If MsgBox("Tutte le nuove impostazioni saranno annullate" & vbCrLf & vbCrLf & _
                  "Confermi?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.No Then Exit Sub
        InitTabPage(shownPar)
    End Sub

    ''' <summary>
    ''' Restores the EEPROM boxes only, from the last EEPROM read if there was one, otherwise from
    ''' the defaults. Parameter tabs are untouched.
    ''' </summary>
    Private Sub btnOriginal_Click(sender As Object, e As EventArgs) Handles btnOriginal.Click
        Dim reply As Integer
        reply = MsgBox("Tutte le nuove impostazioni saranno annullate" & vbCrLf & vbCrLf & _
                    "Confermi?", MsgBoxStyle.YesNo, "Attenzione")
        If reply = MsgBoxResult.No Then Exit Sub

        If eepromReaded Then
            With downloadedEEPROM
                lblEeprom.Text = "Parametri per eeprom"
                txtp1.Text = .CalibraFRC.ToString()
                txtp2.Text = .AdjustTEMP.ToString()
                txtp3.Text = .AdjustVBATT.ToString()
                txtp4.Text = .OneStepVBATT.ToString()
                txtp5.Text = .LowBATT.ToString()
                txtp6.Text = .AlertBATT.ToString()
                txtp7.Text = .DeadBATT.ToString()
                txtp8.Text = .RestoreBATT.ToString()
                txtp9.Text = .Prescaler.ToString()
                ' The check box follows the same 36 rule as CopyEepromToMyObject.
                If .Stocked = 36 Then chkStocK.Checked = True _
                Else chkStocK.Checked = False
                txtp10.Text = .Stocked.ToString()
                txtP11.Text = .SyncSec.ToString()
            End With
        Else
            reply = DisplayDefaultEeprom()
        End If

    End Sub


End Class
