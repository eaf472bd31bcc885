' Holds the form's numeric input limits and the handling of its two serial ports, local and modem.
' MemoLimit numbers each range-checked text box through its Tag and stores that box's min/max pair
' at the same index of ChkObjLimit. Boxes with Tag 0 get no range. The serial menu calls
' SetSerialParam, which shows the port settings dialog. That dialog's UserInterfacePortSettings
' event lands in SetPortParameters, which reconfigures and opens, or closes, the chosen port and
' copies the applied values into the save fields. GetPreferences and SavePreferences move those
' fields to and from My.Settings, the latter when the form closes. The small helpers at the end
' marshal label, button and picture updates onto the UI thread.
Imports System
Imports System.Math
Imports System.Threading
Imports System.IO.Ports


Partial Public Class formBasePkt


    ''' <summary>
    ''' Index 0 is the "none" entry and indexes 1 to 8 name outputs by number, so an index into this
    ''' array equals the output number it shows.
    ''' </summary>
    Public Shared ListaOutput As String() = {"Nessuna", "Uscita n° 1", "Uscita n° 2", "Uscita n° 3", "Uscita n° 4", "Uscita n° 5", "Uscita n° 6", "Uscita n° 7", "Uscita n° 8"}



    ''' <summary>
    ''' Each range-checked text box keeps its slot number in its Tag, and its limits sit at that
    ''' slot of ChkObjLimit. Numbering starts at 1, so slot 0 is never filled here, and a Tag of 0
    ''' marks a box with no range.
    ''' </summary>
    Private Sub MemoLimit()
        Dim i As Integer = 1
        ' ReDim without Preserve discards any earlier limits and gives 101 slots, indexes 0 to
        ' 100. The boxes below use slots 1 to 57, leaving room for more entries before the bound
        ' is reached.
        ReDim ChkObjLimit(100)

        ' Worked example: txtAngle takes Tag 1, and slot 1 holds 15 and 90. A lookup through its
        ' Tag therefore reads that 15..90 range. Every following box takes the next slot in the
        ' order written.
        txtAngle.Tag = i
        ChkObjLimit(i).min = 15
        ChkObjLimit(i).max = 90
        i += 1

        txtArea.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 999999
        i += 1

        txtAreaCode.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 999999
        i += 1

        txtCalibraFRC.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 500
        i += 1

        txtCheckDuty869.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 86400
        i += 1

        txtCode.Tag = i
        ChkObjLimit(i).min = 1
        ChkObjLimit(i).max = 9999
        i += 1

        txtCodeRep.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 65535
        i += 1

        txtCodeRete.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 65535
        i += 1

        txtDeadBatt.Tag = i
        ChkObjLimit(i).min = 2600
        ChkObjLimit(i).max = 4600
        i += 1

        txtDevia.Tag = i
        ChkObjLimit(i).min = 500
        ChkObjLimit(i).max = 55000
        i += 1

        txtDoubleClickTime.Tag = i
        ChkObjLimit(i).min = 120
        ChkObjLimit(i).max = 1000
        i += 1

        txtFilterSmall.Tag = i
        ChkObjLimit(i).min = 20
        ChkObjLimit(i).max = 160
        i += 1

        txtFliccker.Tag = i
        ChkObjLimit(i).min = 20
        ChkObjLimit(i).max = 100
        i += 1

        ' These two boxes get Tag 0 and consume no slot, so i is not advanced and the next box
        ' continues the numbering.
        txtFTX1.Tag = 0
        txtFTX2.Tag = 0

        txtGreenOffservice.Tag = i
        ' The four green on/off timings share the same 100..2000 range. Changing one of them does
        ' not change the others, since each has its own slot.
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 2000
        i += 1

        txtGreenOffToggleP2P3.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 2000
        i += 1

        txtGreenONservice.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 2000
        i += 1

        txtGreenOnToggleP2P3.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 2000
        i += 1

        txtGreenToggleP1P4.Tag = i
        ChkObjLimit(i).min = 1000
        ChkObjLimit(i).max = 6000
        i += 1

        txtGreenToggleP2P3.Tag = i
        ChkObjLimit(i).min = 1000
        ChkObjLimit(i).max = 6000
        i += 1


        ' The eight Id boxes take consecutive slots with one common 100..999 range, which means
        ' each of them accepts only three-digit values.
        txtId1.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId2.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId3.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId4.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId5.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId6.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId7.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        txtId8.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 999
        i += 1

        ' As with the other Tag 0 boxes, these carry no range and leave i unchanged.
        txtIdent.Tag = 0
        txtIdProduct.Tag = 0

        txtInManGround.Tag = i
        ChkObjLimit(i).min = 1000
        ChkObjLimit(i).max = 2800
        i += 1

        txtInService.Tag = i
        ChkObjLimit(i).min = 4000
        ChkObjLimit(i).max = 20000
        i += 1

        txtRicarica.Tag = i
        ChkObjLimit(i).min = 2600
        ChkObjLimit(i).max = 4600
        i += 1


        txtLowBatt.Tag = i
        ChkObjLimit(i).min = 2600
        ChkObjLimit(i).max = 4600
        i += 1


        txtAllertaBatteria.Tag = i
        ChkObjLimit(i).min = 2600
        ChkObjLimit(i).max = 4600
        i += 1

        txtMaxBusy869.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 86400
        i += 1

        txtMemoCode.Tag = i
        ChkObjLimit(i).min = 1
        ChkObjLimit(i).max = 999999
        i += 1

        txtName1.Tag = 0
        txtNote.Tag = 0

        txtNumberBeep.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 10
        i += 1

        txtNumberTapTap.Tag = i
        ChkObjLimit(i).min = 1
        ChkObjLimit(i).max = 10
        i += 1


        txtWindowTapTap.Tag = i
        ChkObjLimit(i).min = 2
        ChkObjLimit(i).max = 10
        i += 1

        txtMaxColpi.Tag = i
        ChkObjLimit(i).min = 1
        ChkObjLimit(i).max = 20
        i += 1

        txtPausaTap.Tag = i
        ChkObjLimit(i).min = 2
        ChkObjLimit(i).max = 10
        i += 1

        txtPreAlarm.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 86400
        i += 1


        txtPreTime1.Tag = i
        ChkObjLimit(i).min = 40
        ChkObjLimit(i).max = 3000
        i += 1

        txtRedOffPreAll.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 2000
        i += 1

        txtRedOnPreAll.Tag = i
        ChkObjLimit(i).min = 100
        ChkObjLimit(i).max = 2000
        i += 1

        txtRetryMsg.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 16
        i += 1

        txtRipristino.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 180000
        i += 1

        ' Three more unranged boxes. Reordering or inserting boxes above shifts the slot numbers
        ' of everything after them, and the min/max pairs move together with their boxes.
        txtSerialProduct.Tag = 0
        txtSerie.Tag = 0
        txtSpeed.Tag = 0

        txtSurvival.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 1440
        i += 1

        txtTimeInclination.Tag = i
        ChkObjLimit(i).min = 5
        ChkObjLimit(i).max = 3600
        i += 1

        txtTimeLock.Tag = i
        ChkObjLimit(i).min = 60
        ChkObjLimit(i).max = 3600
        i += 1

        txtTimeReboot.Tag = i
        ChkObjLimit(i).min = 20000
        ChkObjLimit(i).max = 40000
        i += 1

        txtTimeVibra.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 4000
        i += 1

        txtToggleP2P3.Tag = i
        ChkObjLimit(i).min = 1000
        ChkObjLimit(i).max = 2800
        i += 1

        txtWaitRepeate.Tag = i
        ChkObjLimit(i).min = 2
        ChkObjLimit(i).max = 10
        i += 1


        txtBeepOn.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 4000
        i += 1

        txtCoda.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 300
        i += 1

        txtAllerta.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 240
        i += 1

        txtIntensita.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 5
        i += 1

        txtVolume.Tag = i
        ChkObjLimit(i).min = 0
        ChkObjLimit(i).max = 5
        i += 1


    End Sub


    ''' <summary>
    ''' Prepares and shows the settings dialog for one port. The startup flag passed to the dialog
    ''' comes from savedStartupLocal, or from savedStartupGsm for the modem. Settings are not
    ''' applied here; they arrive through the dialog's event in SetPortParameters. Every path yields
    ''' False, since the paths that do not Return False end without a Return.
    ''' </summary>
    Private Function SetSerialParam(ByVal setcom As typeSerial, ByVal mycls As clsComPort) As Boolean

        Try
            ' Restores a minimized dialog and raises it before it is shown modally.
            evMyComSetting.WindowState = FormWindowState.Normal

            evMyComSetting.BringToFront()
            ' The local startup flag is the default. The modem branch overrides it, and any other
            ' port type returns before the dialog is touched.
            Dim bStart As Boolean = savedStartupLocal

            If setcom = typeSerial.locale Then
                evMyComSetting.Text = "COM (115200 b/s)"
            ElseIf setcom = typeSerial.modem Then
                evMyComSetting.Text = "COM per modem Gsm"
                bStart = savedStartupGsm
            Else
                Return False
            End If

            evMyComSetting.DisplayComPorts(mycls, bStart, setcom)
            ' ParameterChanged is cleared before showing, so only a change made in this dialog
            ' session can set it again, through SetPortParameters.
            mycls.ParameterChanged = False

            ' ShowDialog blocks until the dialog closes. Any settings event it raises has already
            ' been handled by then.
            evMyComSetting.ShowDialog()
            Select Case evMyComSetting.DialogResult
                Case DialogResult.Yes

                Case DialogResult.No

                Case DialogResult.Cancel

                Case DialogResult.Abort

                Case DialogResult.Retry

                Case DialogResult.Ignore


            End Select
        Catch e As IO.IOException
            ' Only an IOException is caught, and its full text goes to the warning label; other
            ' exceptions propagate to the caller.
            lbl_Warning.Text = e.ToString

        End Try

    End Function

    ''' <summary>
    ''' Handles the dialog's settings event; typeCom is compared against the typeSerial values to
    ''' pick the port. Opening always closes the current port first, because a SerialPort's PortName
    ''' cannot be changed while it is open. The new values are copied into the save fields before
    ''' OpenComPort is called. So if opening throws, those fields already hold the new settings
    ''' while the open flags keep their earlier values.
    ''' </summary>
    Public Sub SetPortParameters(ByVal userPort As String, ByVal userBitRate As Integer, ByVal userHandshake As Handshake, ByVal openStup As Boolean, ByVal changed As Boolean, ByVal openCom As Boolean, ByVal typeCom As Integer) Handles evMyComSetting.UserInterfacePortSettings
        Try
            If typeCom = typeSerial.locale Then
                lbl_Warning.Text = ""
                If openCom = True Then
                    'The user wants the serial port opened
                    If changed Then
                        SerialPortLocal.ParameterChanged = True

                    End If

                    ' A port name that differs from the saved one sets PortChanged. If the
                    ' previous port had a name and was open, that port is closed here as well.
                    If Not userPort = saveLocalPortName Then
                        SerialPortLocal.PortChanged = True
                        If Not saveLocalPortName = "" Then
                            If saveLocalPortOpen Then SerialPortLocal.CloseComPort(SerialPortLocal.SelectedPort)

                        End If

                    End If
                    SerialPortLocal.PreviousPort = SerialPortLocal.SelectedPort

                    'Close any currently open port
                    SerialPortLocal.CloseComPort(SerialPortLocal.SelectedPort)
                    'He's changed the setting for the port name.
                    'Close the current port and open the new one.
                    SerialPortLocal.SelectedPort.PortName = userPort
                    ' The local port is always configured as 8 data bits, no parity and one stop
                    ' bit, on top of the user's rate and handshake.
                    SerialPortLocal.SelectedPort.BaudRate = userBitRate
                    SerialPortLocal.SelectedPort.Handshake = userHandshake
                    SerialPortLocal.SelectedPort.StopBits = StopBits.One
                    SerialPortLocal.SelectedPort.DataBits = 8
                    SerialPortLocal.SelectedPort.Parity = Parity.None

                    saveLocalBitRate = SerialPortLocal.SelectedPort.BaudRate
                    saveLocalHandshake = SerialPortLocal.SelectedPort.Handshake
                    saveLocalPortName = SerialPortLocal.SelectedPort.PortName
                    ' The startup flag is stored only on the open path, so closing the port from
                    ' the dialog does not change it.
                    savedStartupLocal = openStup


                    SerialPortLocal.OpenComPort()
                    saveLocalPortOpen = True

                    ' The on and off pictures overlap. Whichever is brought to front shows the
                    ' local port state.
                    pictureOn_Local.BringToFront()

                    ' localComOpen is the flag CommCheck passes on, so it must follow the real
                    ' local port state. Only the local branches and InitComPort change it.
                    localComOpen = True

                    If myDEBUG Then
                        lbl_Warning.Text = lbl_Warning.Text + SerialPortLocal.SelectedPort.PortName + " APERTA"
                    End If
                Else
                    ' When closing, an unchanged dialog clears ParameterChanged, while a change
                    ' leaves the flag as it already was.
                    If Not changed Then
                        SerialPortLocal.ParameterChanged = False
                    End If

                    SerialPortLocal.CloseComPort(SerialPortLocal.SelectedPort)

                    localComOpen = False
                    saveLocalPortOpen = False
                    If myDEBUG Then
                        lbl_Warning.Text = SerialPortLocal.SelectedPort.PortName + " CHIUSA"
                    End If
                    pictureOff_Local.BringToFront()
                End If

            ElseIf typeCom = typeSerial.modem Then
                lbl_Warning.Text = ""
                If openCom = True Then
                    'The user wants the serial port opened
                    If changed Then
                        ' On the modem side, a parameter change is also reported in the label in
                        ' debug mode.
                        SerialPortGsm.ParameterChanged = True
                        If myDEBUG Then
                            lbl_Warning.Text = "Cambio parametri Porta modem. "

                        End If
                    End If


                    If Not userPort = saveModemPortName Then
                        SerialPortGsm.PortChanged = True
                        If Not saveModemPortName = "" Then
                            If saveModemPortOpen Then SerialPortGsm.CloseComPort(SerialPortGsm.SelectedPort)

                        End If

                    End If
                    SerialPortGsm.PreviousPort = SerialPortGsm.SelectedPort

                    'Close any currently open port
                    SerialPortGsm.CloseComPort(SerialPortGsm.SelectedPort)
                    'He's changed the setting for the port name.
                    'Close the current port and open the new one.
                    SerialPortGsm.SelectedPort.PortName = userPort
                    ' Only name, rate and handshake are set for the modem. Data bits, parity and
                    ' stop bits keep whatever the port already had.
                    SerialPortGsm.SelectedPort.BaudRate = userBitRate
                    SerialPortGsm.SelectedPort.Handshake = userHandshake

                    saveModemBitRate = SerialPortGsm.SelectedPort.BaudRate
                    saveModemHandshake = SerialPortGsm.SelectedPort.Handshake
                    saveModemPortName = SerialPortGsm.SelectedPort.PortName
                    savedStartupGsm = openStup

                    SerialPortGsm.OpenComPort()
                    ' No picture or localComOpen update here, so CommCheck is unaffected by the
                    ' modem port.
                    saveModemPortOpen = True
                    If myDEBUG Then
                        lbl_Warning.Text = lbl_Warning.Text + SerialPortGsm.SelectedPort.PortName + " APERTA"
                    End If
                Else
                    If Not changed Then
                        SerialPortGsm.ParameterChanged = False
                    End If

                    SerialPortGsm.CloseComPort(SerialPortGsm.SelectedPort)
                    saveModemPortOpen = False
                    If myDEBUG Then
                        lbl_Warning.Text = SerialPortGsm.SelectedPort.PortName + " CHIUSA"
                    End If

                End If


            End If

        Catch excauth As InvalidOperationException
            ' Errors from setting properties, closing or opening end up as full exception text in
            ' the warning label and are not rethrown.
            lbl_Warning.Text = excauth.ToString

        Catch exop As UnauthorizedAccessException
            lbl_Warning.Text = exop.ToString

        Catch ee As IO.IOException
            lbl_Warning.Text = ee.ToString


        End Try

    End Sub


    ''' <summary>
    ''' This menu entry reaches only the local port dialog.
    ''' </summary>
    Private Sub tsMnuSerialeLocale_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsMnuSerialeLocale.Click

        SetSerialParam(typeSerial.locale, SerialPortLocal)

    End Sub


    ''' <summary>
    ''' Writes the save fields, the startup flags and myLanguage to My.Settings. Save persists them,
    ''' so settings chosen in the dialog survive a restart.
    ''' </summary>
    Private Sub SavePreferences()

        My.Settings.LocalComPort = saveLocalPortName
        My.Settings.LocalBitRate = saveLocalBitRate
        My.Settings.LocalHandShake = saveLocalHandshake

        My.Settings.LocalOpenComOnStartUp = savedStartupLocal


        My.Settings.ModemComPort = saveModemPortName
        My.Settings.ModemBitRate = saveModemBitRate
        My.Settings.ModemHandshake = saveModemHandshake
        My.Settings.ModemOpenComOnStartup = savedStartupGsm


        My.Settings.Language = myLanguage
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Loads the saved port settings into the save fields; the language is not read back here.
    ''' </summary>
    Private Sub GetPreferences()

        saveLocalPortName = My.Settings.LocalComPort
        saveLocalBitRate = My.Settings.LocalBitRate
        saveLocalHandshake = My.Settings.LocalHandShake

        savedStartupLocal = My.Settings.LocalOpenComOnStartUp


        saveModemPortName = My.Settings.ModemComPort
        saveModemBitRate = My.Settings.ModemBitRate
        saveModemHandshake = My.Settings.ModemHandshake
        savedStartupGsm = My.Settings.ModemOpenComOnStartup

    End Sub

    ''' <summary>
    ''' Looks for the saved port name among the ports found by FindComPorts. When it is present and
    ''' stup is True, that port is opened with its saved rate and handshake. A name that is not
    ''' present sets ParameterChanged to True, and a found one clears it. Example: with
    ''' SavedPortName "COM3" in the list and stup True, COM3 is opened, and for the local port the
    ''' on picture comes forward.
    ''' </summary>
    Private Sub InitComPort(ByRef Serial As clsComPort, ByRef stup As Boolean, ByVal typeCom As typeSerial)

        Serial.FindComPorts()

        Dim bFind As Boolean = False
        Dim portName As String = ""
        If Serial.comExist Then

            For Each comPortStr As Object In Serial.myComList
                ' The match is an exact, case-sensitive string comparison of each listed port
                ' against the saved name, and the loop stops at the first match.
                If comPortStr.ToString = Serial.SavedPortName Then
                    portName = comPortStr.ToString
                    If typeCom = typeSerial.locale Then
                        lbl_Warning.Text += "Ultima porta utilizzata: " + comPortStr.ToString + " "

                    Else
                        lbl_Warning.Text += "Default Modem: " + comPortStr.ToString + " "
                    End If
                    If stup = True Then
                        Serial.SelectedPort.PortName = Serial.SavedPortName
                        ' PortChanged is set before opening, the same way SetPortParameters does
                        ' when the name differs.
                        Serial.PortChanged = True

                        Serial.SelectedPort.BaudRate = Serial.SavedBitRate
                        Serial.SelectedPort.Handshake = Serial.SavedHandshake
                        Serial.OpenComPort()
                        stup = True
                        If typeCom = typeSerial.locale Then
                            pictureOn_Local.BringToFront()
                            localComOpen = True
                        End If
                        If myDEBUG Then
                            lbl_Warning.Text += " APERTA "

                        End If

                    End If
                    bFind = True
                    Serial.ParameterChanged = False
                    Exit For
                End If

            Next
            If Not bFind Then

                If typeCom = typeSerial.locale Then

                Else

                End If
                Serial.ParameterChanged = True

            End If
        Else
            bFind = True
            ' With no ports at all, the label is replaced rather than appended to. localComOpen is
            ' cleared even when this runs for the modem.
            lbl_Warning.Text = "Nessuna COM disponibile. "
            localComOpen = False

        End If

    End Sub

    ''' <summary>
    ''' When called off the UI thread, this re-enters itself on the label's thread through a WrLoc
    ''' delegate. Invoke waits until the text has been written.
    ''' </summary>
    Private Sub WrWarn(ByVal msg As String)

        If Me.lbl_Warning.InvokeRequired Then
            Dim d As New WrLoc(AddressOf WrWarn)

            Me.lbl_Warning.Invoke(d, New Object() {msg})
        Else
            lbl_Warning.Text = msg
        End If

    End Sub

    ''' <summary>
    ''' Same marshalling pattern as WrWarn, enabling the button on the thread that owns it.
    ''' </summary>
    Private Sub EnableBtn(ByVal mybtn As Button)

        If mybtn.InvokeRequired Then
            Dim d As New EnBtn(AddressOf EnableBtn)

            mybtn.Invoke(d, New Object() {mybtn})
        Else
            mybtn.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' These readers access Text without marshalling, unlike the writers here, so they belong on
    ''' the UI thread.
    ''' </summary>
    Private Function ReadNote() As String

        Return txtNote.Text

    End Function

    Private Function ReadCodeArea() As String

        Return txtAreaCode.Text

    End Function

    Private Function ReadCode() As String

        Return txtCode.Text

    End Function

    Private Function ReadIdent() As String

        Return txtIdent.Text

    End Function

    ''' <summary>
    ''' Brings a picture to front on its owning thread. This is how off-thread code switches the
    ''' on/off indicator.
    ''' </summary>
    Private Sub ZordImg(ByVal myobj As PictureBox)


        If myobj.InvokeRequired Then
            Dim d As New InFront(AddressOf ZordImg)

            myobj.Invoke(d, New Object() {myobj})
        Else
            myobj.BringToFront()
        End If


    End Sub

    ''' <summary>
    ''' Every exchange with the pocket starts here: False, with a warning, when the local port is
    ''' not open and there is no remote connection.
    ''' </summary>
    Private Function CommCheck() As Boolean
        ' remote is checked together with localComOpen, which is why only the local port's state
        ' matters here.
        If Mix.CheckCommOpen(remote, localComOpen) Then Return True
        WrWarn("PORTA SERIALE NON APERTA!" & vbCrLf & "Aprire la porta da COM > Seriale Locale")
        Return False
    End Function

    Private Sub formBasePkt_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Preferences are written on every close, so the values last applied in the port dialog
        ' are kept.
        SavePreferences()
    End Sub

    Private Sub CommInfo(ByVal action As String, ByVal formText As String, ByVal textColor As System.Drawing.Color)

        Dim i As Integer = 0

        ' Only the action "Errore" has an effect: it switches the indicator to off and writes the
        ' error text. Any other action, including an empty one, leaves the form unchanged.
        If Not action = "" Then
            If action = "Errore" Then
                ZordImg(pictureOff_Local)
                WrText(lbl_Warning, "Errore sulla Porta Seriale")
            End If
        End If

    End Sub


End Class
