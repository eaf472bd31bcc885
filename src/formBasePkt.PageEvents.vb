' Event handlers for a radio-parameter form: keystroke filters, range checks on text boxes, band
' and channel selection, protocol-mode buttons, child windows, and loading a parameter record from
' the database window. Frequencies are shown as "MMM,ffffff" and held as integer hertz;
' CreateInteger turns the text into a number, and each handler rebuilds the text with a comma
' after the third digit. The validators set the shared CancelTab flag, and TabControl1_Selecting
' reads it, so a bad value also blocks switching tab pages. StopRecursive is set before any
' handler changes a combo box or radio button in code, so the matching guarded handler returns at
' once. clbChannelsProtect does the same for check-list events raised by SetItemCheckState.
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms


Partial Public Class formBasePkt

#Region "Page Command"

#Region "Compilator Created"

    ''' <summary>
    ''' Shared Validating handler for the integer boxes. The box's Tag is an index into ChkObjLimit,
    ''' which gives the allowed min and max. Out of range, the handler cancels the event so focus
    ''' stays in the box, turns the text red, shows lblValError and sets CancelTab. In range, it
    ''' undoes all of these. Example: limits 1..9999 and text "10000" give a rejection, while "42"
    ''' clears the error state.
    ''' </summary>
    Private Sub TxTNumberValidate(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
    txtTon2.Validating, txtTon1.Validating, txtTon8.Validating, txtTon7.Validating, txtTon6.Validating, txtTon5.Validating, _
    txtTon4.Validating, txtTon3.Validating, txtToff2.Validating, txtToff3.Validating, txtToff4.Validating, txtToff5.Validating, _
    txtToff6.Validating, txtToff1.Validating, txtToff7.Validating, txtToff8.Validating, txtId1.Validating, txtId2.Validating, _
    txtId3.Validating, txtId4.Validating, txtId5.Validating, txtId6.Validating, txtId7.Validating, txtId8.Validating, _
    txtNumberTapTap.Validating, txtWindowTapTap.Validating, txtTimeLock.Validating, _
    txtTimeInclination.Validating, txtWaitRepeate.Validating, txtRetryMsg.Validating, _
    txtTimeReboot.Validating, txtTimeVibra.Validating, txtSurvival.Validating, txtMaxBusy869.Validating, _
    txtToggleP2P3.Validating, txtFilterSmall.Validating, txtDoubleClickTime.Validating, txtGreenONservice.Validating, _
    txtGreenOffservice.Validating, txtGreenToggleP1P4.Validating, txtGreenToggleP2P3.Validating, _
    txtGreenOnToggleP2P3.Validating, txtGreenOffToggleP2P3.Validating, txtPreAlarm.Validating, _
    txtPreTime1.Validating, txtMaxColpi.Validating, txtPausaTap.Validating, txtAllertaBatteria.Validating, _
    txtDevia.Validating, txtCheckDuty869.Validating, txtRicarica.Validating, txtLowBatt.Validating, txtDeadBatt.Validating, _
    txtInManGround.Validating, txtInService.Validating, txtRipristino.Validating, txtSerialProduct.Validating, txtFliccker.Validating, _
    txtAngle.Validating, txtRedOnPreAll.Validating, txtRedOffPreAll.Validating, txtCalibraFRC.Validating
        Try
            Dim vmax, vmin As Integer
            Dim t As Integer
            Dim txt As TextBox = DirectCast(sender, TextBox)
            ' A Tag that is Nothing converts to 0 here. A Tag that is not numeric makes CInt
            ' throw, and the catch handles it.
            t = CInt(txt.Tag)

            ' A Tag of 0 means the box has no limits, so it is accepted unchecked.
            If t = 0 Or t = 0 Then
                Exit Sub
            End If

            ' Limits are stored as other types in ChkObjLimit and narrowed to Integer, so the
            ' comparison below is a whole-number comparison.
            vmin = CInt(ChkObjLimit(t).min)
            vmax = CInt(ChkObjLimit(t).max)
            ' An empty box passes. Non-numeric text makes CInt throw, and the catch shows a
            ' message and keeps the focus in the box.
            If (txt.Text <> "") Then
                If (CInt(txt.Text) < vmin) Or _
                   (CInt(txt.Text) > vmax) Then
                    MsgBox("Valore fuori limite", MsgBoxStyle.Exclamation, "Attenzione")
                    ' Setting CancelTab makes TabControl1_Selecting refuse a page change until the
                    ' value is fixed.
                    CancelTab = True
                    e.Cancel = True
                    Me.lblValError.Visible = True
                    txt.ForeColor = Me.defaultTextErrorColor
                Else
                    txt.ForeColor = Me.defaultTextColor
                    Me.lblValError.Visible = False
                    CancelTab = False
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' The catch cancels validation so focus stays, but CancelTab, the label and the text
            ' colour keep whatever state they had.
            MsgBox("Ci sono problemi nei valori impostati." + Chr(13) + Chr(10) + ex.Message, MsgBoxStyle.Critical, "Attenzione")
            e.Cancel = True
        End Try
    End Sub

#End Region


    Private Sub txtIdProduct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdProduct.KeyPress
        ' Setting Handled to True discards the keystroke, so Mix.chkHex returning True is what
        ' rejects a character.
        e.Handled = Mix.chkHex(e.KeyChar)
    End Sub

    Private Sub TxtNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    txtAllertaBatteria.KeyPress, txtAngle.KeyPress, txtCalibraFRC.KeyPress, txtCheckDuty869.KeyPress, txtDeadBatt.KeyPress, _
    txtDevia.KeyPress, txtDoubleClickTime.KeyPress, txtFilterSmall.KeyPress, txtFliccker.KeyPress, txtGreenONservice.KeyPress, _
    txtGreenOffToggleP2P3.KeyPress, txtGreenOffservice.KeyPress, txtGreenOnToggleP2P3.KeyPress, txtGreenToggleP1P4.KeyPress, _
    txtGreenToggleP2P3.KeyPress, txtId1.KeyPress, txtId2.KeyPress, txtId3.KeyPress, txtId4.KeyPress, txtId5.KeyPress, _
    txtId6.KeyPress, txtId7.KeyPress, txtId8.KeyPress, txtInManGround.KeyPress, txtInService.KeyPress, txtLowBatt.KeyPress, _
    txtMaxBusy869.KeyPress, txtMaxColpi.KeyPress, txtNumberTapTap.KeyPress, txtPausaTap.KeyPress, txtPreAlarm.KeyPress, _
    txtPreTime1.KeyPress, txtRedOffPreAll.KeyPress, txtRedOnPreAll.KeyPress, txtRetryMsg.KeyPress, txtRicarica.KeyPress, _
    txtRipristino.KeyPress, txtSerialProduct.KeyPress, txtSurvival.KeyPress, txtTimeInclination.KeyPress, txtTimeLock.KeyPress, _
    txtTimeReboot.KeyPress, txtTimeVibra.KeyPress, txtToff1.KeyPress, txtToff2.KeyPress, txtToff3.KeyPress, txtToff4.KeyPress, _
    txtToff5.KeyPress, txtToff6.KeyPress, txtToff7.KeyPress, txtToff8.KeyPress, txtToggleP2P3.KeyPress, txtTon1.KeyPress, _
    txtTon2.KeyPress, txtTon3.KeyPress, txtTon4.KeyPress, txtTon5.KeyPress, txtTon6.KeyPress, txtTon7.KeyPress, _
    txtTon8.KeyPress, txtWaitRepeate.KeyPress, txtWindowTapTap.KeyPress
        ' Same filter pattern as txtIdProduct: a True result from Mix.chkNumber discards the key
        ' before it reaches the box.
        e.Handled = Mix.chkNumber(e.KeyChar)
    End Sub

    ''' <summary>
    ''' The frequency also takes the culture's decimal separator (set in formBasePkt_Load).
    ''' </summary>
    Private Sub txtFTX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFTX1.KeyPress
        ' The separator passed in is the form-level decimal separator, so the comma or point the
        ' culture expects is let through.
        e.Handled = Mix.chkSingle(e.KeyChar, separator)
    End Sub

    ''' <summary>
    ''' Validates the second-channel frequency: parses "MMM,ffffff" into hertz, rounds down to a
    ''' 6250 Hz step, rewrites the text, then checks band limits based on cbBanda. Unlike txtFTX1,
    ''' it rounds without asking the user.
    ''' </summary>
    Private Sub txtFTX2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFTX2.Validating
        Dim v As UInteger = 0
        Dim t As Boolean
        Dim nr As Integer

        Try
            ' Both tests must pass: IsNumeric on the raw text and a successful CreateInteger
            ' parse.
            Dim okInt As Boolean = IsNumeric(txtFTX2.Text)

            t = CreateInteger(txtFTX2.Text, v)

            If t And okInt Then
                ' Integer division drops the remainder. Example: 169406000 \ 6250 = 27104, and
                ' 27104 * 6250 = 169400000, so 6000 Hz are dropped.
                v = CUInt(v \ 6250) * 6250
                Dim valStr As String = CStr(v)
                ' Puts the comma back after three digits: 169400000 becomes "169,400000". A value
                ' with fewer than three digits makes Substring throw, and the catch handles it.
                Dim valStr2 As String = valStr.Substring(0, 3) + ","
                txtFTX2.Text = valStr2 + valStr.Substring(3)
            End If

            If Not (okInt And t) Then
                MsgBox("Valore di frequenza errato!", MsgBoxStyle.Exclamation, "Attenzione")
                txtFTX2.ForeColor = Me.defaultTextErrorColor
                CancelTab = True
                e.Cancel = True
                Me.lblValError.Visible = True
                ' The rejected box is recorded in listTextError in addition to being marked red.
                listTextError.Add(txtFTX2)
                Exit Sub
            Else
                txtFTX2.ForeColor = Me.defaultTextColor
                Me.lblValError.Visible = False
                CancelTab = False
            End If

            ' Only band indexes 0 and 2 have range checks here. Indexes 1, 3, 4 and any other
            ' value accept the frequency without a limit test.
            Select Case Me.cbBanda.SelectedIndex
                Case 0
                    If v < Range.VHFMIN Or v > Range.VHFMAX Then
                        MsgBox("Valori di frequenza fuori limite!", MsgBoxStyle.Exclamation, "Attenzione")
                        e.Cancel = True
                        CancelTab = True
                        Me.lblValError.Visible = True
                        txtFTX2.ForeColor = Me.defaultTextErrorColor
                        Exit Sub
                    Else
                        CancelTab = False
                        Me.lblValError.Visible = False
                        txtFTX2.ForeColor = Me.defaultTextColor
                    End If

                    ' A frequency inside the BVHF169 sub-range passes the limits but still
                    ' prompts, because it lies in the free band.
                    If (v >= Range.BVHF169_min) And (v <= Range.BVHF169_max) Then
                        nr = MsgBox("E' stata impostata una frequenza" + _
                                            Chr(13) + Chr(10) + "appartenente ad una banda libera" + Chr(13) + Chr(10) + _
                                            "non in concessione. Verificare!", MsgBoxStyle.OkCancel, "Attenzione!")
                        ' OK keeps the focus in the box for correction; Cancel accepts the
                        ' free-band frequency.
                        If nr = MsgBoxResult.Ok Then
                            e.Cancel = True
                        End If
                    End If


                Case 2
                    If v < Range.UHFMIN Or v > Range.UHFMAX Then
                        MsgBox("Valori di frequenza fuori limite!", MsgBoxStyle.Exclamation, "Attenzione")
                        e.Cancel = True
                        CancelTab = True
                        Me.lblValError.Visible = True
                        txtFTX2.ForeColor = Me.defaultTextErrorColor
                        Exit Sub
                    Else
                        CancelTab = False
                        Me.lblValError.Visible = False
                        txtFTX2.ForeColor = Me.defaultTextColor
                    End If


                    ' And binds tighter than Or in VB, so this tests whether v falls in any one of
                    ' the three free sub-ranges.
                    If (v >= Range.BUHF433_min) And (v <= Range.BUHF433_max) Or _
                       (v >= Range.BUHF436_min) And (v <= Range.BUHF436_max) Or _
                       (v >= Range.BUHF446_min) And (v <= Range.BUHF446_max) Then
                        nr = MsgBox("E' stata impostata una frequenza" + _
                                            Chr(13) + Chr(10) + "appartenente ad una banda libera" + Chr(13) + Chr(10) + _
                                            "non in concessione. Verificare!", MsgBoxStyle.OkCancel, "Attenzione!")
                        ' Same choice as in the VHF branch: OK sends the user back to the box.
                        If nr = MsgBoxResult.Ok Then
                            e.Cancel = True
                        End If
                    End If
                Case 1, 3, 4

                Case Else
            End Select
        Catch ex As Exception
            ' The catch does not set e.Cancel, so focus may leave the box. CancelTab still stops
            ' the tab page from changing.
            MsgBox("Valori di frequenza scorretti!", MsgBoxStyle.Exclamation, "Attenzione")
            CancelTab = True
            Me.lblValError.Visible = True
            txtFTX2.ForeColor = Me.defaultTextErrorColor
        End Try

    End Sub
    ''' <summary>
    ''' Validates the first-channel frequency like txtFTX2_Validating, except that a value off the
    ''' 6250 Hz grid is not rounded silently. The user chooses Yes to keep the exact value or No to
    ''' round down. The rewritten text then goes through the same band limit and free-band checks.
    ''' </summary>
    Private Sub txtFTX1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFTX1.Validating
        Dim v, v2 As UInteger
        Dim t As Boolean
        Dim nr, resto As Integer
        Dim res_msg As MsgBoxResult
        v = 0
        v2 = 0

        Try
            Dim okInt As Boolean = IsNumeric(txtFTX1.Text)

            t = CreateInteger(txtFTX1.Text, v)

            If t And okInt Then
                ' v2 keeps the exact parsed frequency, because v is reused for the quotient.
                v2 = v

                v = CUInt(v \ 6250)
                ' Example: 169406000 Mod 6250 = 6000. That is not zero, so the user is asked
                ' whether to keep the value.
                resto = v2 Mod 6250
                If resto > 0 Then
                    res_msg = MsgBox("La frequenza impostata non è un multiplo di 6,25 KHz." + Chr(13) + Chr(10) + Chr(13) + Chr(10) _
                                     + "Confermi comunque il valore impostato?", MsgBoxStyle.YesNo, "Attenzione")
                Else
                    ' An exact multiple skips the prompt and is treated as a Yes, so v2 is
                    ' restored unchanged below.
                    res_msg = MsgBoxResult.Yes
                End If

                If (res_msg <> MsgBoxResult.Yes) Then
                    ' No rebuilds the rounded value from the quotient: 27104 * 6250 = 169400000.
                    v = v * 6250
                Else
                    v = v2
                End If

                Dim valStr As String = CStr(v)
                Dim valStr2 As String = valStr.Substring(0, 3) + ","
                ' Same reformatting as in txtFTX2: a comma goes after the first three digits.
                txtFTX1.Text = valStr2 + valStr.Substring(3)
            End If

            If Not (okInt And t) Then
                MsgBox("Valore di frequenza errato!", MsgBoxStyle.Exclamation, "Attenzione")
                txtFTX1.ForeColor = Me.defaultTextErrorColor
                CancelTab = True
                e.Cancel = True
                Me.lblValError.Visible = True
                listTextError.Add(txtFTX1)
                Exit Sub
            Else
                txtFTX1.ForeColor = Me.defaultTextColor
                Me.lblValError.Visible = False
                CancelTab = False
            End If

            ' Band checks are identical to txtFTX2_Validating: limits for indexes 0 and 2, and OK
            ' or Cancel prompts for free sub-ranges.
            Select Case Me.cbBanda.SelectedIndex
                Case 0
                    If v < Range.VHFMIN Or v > Range.VHFMAX Then
                        MsgBox("Valori di frequenza fuori limite!", MsgBoxStyle.Exclamation, "Attenzione")
                        e.Cancel = True
                        CancelTab = True
                        Me.lblValError.Visible = True
                        txtFTX1.ForeColor = Me.defaultTextErrorColor
                        Exit Sub
                    Else
                        CancelTab = False
                        Me.lblValError.Visible = False
                        txtFTX1.ForeColor = Me.defaultTextColor
                    End If

                    If (v >= Range.BVHF169_min) And (v <= Range.BVHF169_max) Then
                        nr = MsgBox("E' stata impostata una frequenza" + _
                                            Chr(13) + Chr(10) + "appartenente ad una banda libera" + Chr(13) + Chr(10) + _
                                            "non in concessione. Verificare!", MsgBoxStyle.OkCancel, "Attenzione!")
                        If nr = MsgBoxResult.Ok Then
                            e.Cancel = True
                        End If
                    End If


                Case 2
                    If v < Range.UHFMIN Or v > Range.UHFMAX Then
                        MsgBox("Valori di frequenza fuori limite!", MsgBoxStyle.Exclamation, "Attenzione")
                        e.Cancel = True
                        CancelTab = True
                        Me.lblValError.Visible = True
                        txtFTX1.ForeColor = Me.defaultTextErrorColor
                        Exit Sub
                    Else
                        CancelTab = False
                        Me.lblValError.Visible = False
                        txtFTX1.ForeColor = Me.defaultTextColor
                    End If

                    If (v >= Range.BUHF433_min) And (v <= Range.BUHF433_max) Or _
                       (v >= Range.BUHF436_min) And (v <= Range.BUHF436_max) Or _
                       (v >= Range.BUHF446_min) And (v <= Range.BUHF446_max) Then
                        nr = MsgBox("E' stata impostata una frequenza" + _
                                            Chr(13) + Chr(10) + "appartenente ad una banda libera" + Chr(13) + Chr(10) + _
                                            "non in concessione. Verificare!", MsgBoxStyle.OkCancel, "Attenzione!")
                        If nr = MsgBoxResult.Ok Then
                            e.Cancel = True
                        End If
                    End If
                Case 1, 3, 4

                Case Else
            End Select
        Catch ex As Exception
            ' As with txtFTX2, an exception leaves e.Cancel unset but sets CancelTab.
            MsgBox("Valori di frequenza scorretti!", MsgBoxStyle.Exclamation, "Attenzione")
            CancelTab = True
            Me.lblValError.Visible = True
            txtFTX1.ForeColor = Me.defaultTextErrorColor
        End Try

    End Sub

    ''' <summary>
    ''' Validates the communication speed. The upper limit depends on the selected channel-spacing
    ''' radio: rb625 gives 2400, rb125 gives 4800, rb25 gives 9600 and rb50 gives 19200. If none is
    ''' checked, the limit stays at 300. For protocols 3 and 4 only 1200 and 2400 are accepted
    ''' exactly. Example: rb125 checked and text "9600" is rejected; with protocol 3, "1800" is
    ''' rejected even though it lies between the two allowed values.
    ''' </summary>
    Private Sub txtSpeed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSpeed.Validating
        Dim max As Integer = 300
        Dim min As Integer = 300

        If rb625.Checked Then
            max = 2400
        ElseIf rb125.Checked Then
            max = 4800
        ElseIf rb25.Checked Then
            max = 9600
        ElseIf rb50.Checked Then
            max = 19200
        End If

        Try
            ' Protocol indexes 3 and 4 use the fixed-value rule in the Else branch. Every other
            ' index uses the 300..max range.
            If Not (cbProtocol.SelectedIndex = 3) And Not (cbProtocol.SelectedIndex = 4) Then

                ' The lower bound is the literal 300, not min. min is only changed in the Else
                ' branch.
                If (CInt(txtSpeed.Text) < 300) Or _
                   (CInt(txtSpeed.Text) > max) Then
                    MsgBox("Valore fuori limite", MsgBoxStyle.Exclamation, "Attenzione")
                    CancelTab = True
                    e.Cancel = True
                    Me.lblValError.Visible = True
                    txtSpeed.ForeColor = Me.defaultTextErrorColor
                Else
                    txtSpeed.ForeColor = Me.defaultTextColor
                    Me.lblValError.Visible = False
                    CancelTab = False
                    Exit Sub
                End If
            Else
                min = 1200
                max = 2400

                ' The box passes only if it equals one of the two values, 1200 or 2400.
                If (CInt(txtSpeed.Text) <> min) And (CInt(txtSpeed.Text) <> max) Then
                    MsgBox("Valore fuori limite", MsgBoxStyle.Exclamation, "Attenzione")
                    CancelTab = True
                    e.Cancel = True
                    Me.lblValError.Visible = True
                    txtSpeed.ForeColor = Me.defaultTextErrorColor
                Else
                    txtSpeed.ForeColor = Me.defaultTextColor
                    Me.lblValError.Visible = False
                    CancelTab = False
                    Exit Sub
                End If

            End If


        Catch ex As Exception
            ' Empty or non-numeric text makes CInt throw. This path marks the error but does not
            ' cancel validation.
            MsgBox("Valore fuori limite", MsgBoxStyle.Exclamation, "Attenzione")
            CancelTab = True
            Me.lblValError.Visible = True
            txtSpeed.ForeColor = Me.defaultTextErrorColor
        End Try

    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
        ' Any tab change is refused while a validator has left CancelTab set.
        e.Cancel = CancelTab
    End Sub

    ''' <summary>
    ''' Handles the channel check list in two modes. With chkMulti checked, several channels may be
    ''' selected. ItemCheck is raised before the new state is applied, so the loop counts items as
    ''' they were. When a fourth checked item is found while another is being checked, that fourth
    ''' item is unchecked, so at most four remain. Without chkMulti, the list acts as a single
    ''' selection, and the chosen item's text supplies the txtFTX1 frequency.
    ''' </summary>
    Private Sub clbChannels_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbChannels.ItemCheck
        Dim i As Integer
        Dim indexLoop, count869 As Integer
        Dim str As String

        'MULTI CHANNEL CONFIGURATION
        If Me.chkMulti.Checked Then
            txtFTX1.Text = "Vedi Tabella Canali"
            Me.gbCh869.Visible = True

            indexLoop = 0
            count869 = 0
            Dim isChecked As Boolean = False
            For indexLoop = 0 To clbChannels.Items.Count - 1
                ' GetItemCheckState returns a CheckState. Converted to Boolean, Unchecked is
                ' False, and both Checked and Indeterminate are True.
                isChecked = CBool(clbChannels.GetItemCheckState(indexLoop))

                If isChecked Then
                    count869 = count869 + 1
                    If count869 > 3 Then
                        If e.NewValue = CheckState.Checked Then
                            ' The item unchecked is the fourth checked one in list order, not
                            ' necessarily e.Index. The item being checked still becomes checked
                            ' afterwards.
                            clbChannels.SetItemCheckState(indexLoop, CheckState.Unchecked)
                            Exit Sub
                        End If
                    End If
                End If

            Next


            Exit Sub
        Else
            ' Calls to SetItemCheckState below raise ItemCheck again. The flag makes those nested
            ' calls return here, before the 869 boxes are cleared again.
            If clbChannelsProtect Then Exit Sub

            Me.txt869_1.Text = ""
            Me.txt869_2.Text = ""
            Me.txt869_3.Text = ""
            Me.txt869_4.Text = ""
            Me.gbCh869.Visible = False

        End If

        Try
            ' The flag is set before any SetItemCheckState call so that the nested events stop at
            ' the guard.
            clbChannelsProtect = True

            i = e.Index
            If (e.NewValue = CheckState.Checked) Then
                ' To keep a single selection, every item is cleared first and then only e.Index is
                ' checked again.
                For indexLoop = 0 To clbChannels.Items.Count - 1
                    clbChannels.SetItemCheckState(indexLoop, CheckState.Unchecked)
                Next
                clbChannels.SetItemCheckState(i, CheckState.Checked)
                ' The text comes from SelectedItem, not from the item at e.Index.
                str = CStr(clbChannels.SelectedItem)
                ' The frequency is the text after the first ": ", minus its last four characters.
                ' Example: a 20-character item with ": " at position 5 gives t = 7 and len = 20 -
                ' 4 - 6 = 10, so Substring(6, 10) is used.
                Dim t As Integer = InStr(str, ": ") + 2
                Dim len As Integer = str.Length - 4 - (t - 1)

                Me.txtFTX1.Text = CStr(str.Substring(t - 1, len))
            ElseIf (e.NewValue = CheckState.Unchecked) Then
                clbChannels.SetItemCheckState(i, CheckState.Unchecked)
            End If
        Catch ex As Exception
        End Try
        ' The flag is cleared outside the Try, so a swallowed exception does not leave the list
        ' locked.
        clbChannelsProtect = False
    End Sub

#Region "Window Event Gestion"

    'Groupbox1  Parametri Radio
    '----------------------
    '1)Selezione banda
    '2)Selezione frequenza/canale 1
    '3)Selezione frequenza/canale 2
    '4)selezione potenza tx
    '5)Calibr (RSSI sensi min)
    '6)Configurazione canali 868
    '7)Velocita comunicazione
    Private Sub cbUserBand_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbUserBand.SelectedIndexChanged
        ' Maps the user-facing band choice onto a cbBanda index in the current band family.
        ' Current index 0 or 1 becomes 0 or 1. Index 2, 3 or 4 becomes 2, 3 or 4, and choice 1
        ' also locks cbPower to its first entry. Index 5 stays 5. StopRecursive is held, so
        ' cbBanda_SelectedIndexChanged returns at once; this handler writes txtFTX1 itself, and
        ' only for indexes 0 and 2.
        Dim ret As Boolean
        Try
            ' A nested call returns here and leaves the flag for the outer caller to clear.
            If Me.StopRecursive Then
                Return
            Else
                Me.StopRecursive = True
            End If

            Me.cbPower.Enabled = True

            Select Case Me.cbBanda.SelectedIndex
                Case 0, 1
                    If Me.cbUserBand.SelectedIndex = 0 Then
                        Me.cbBanda.SelectedIndex = 0
                        Me.lblWarnFreq.Text = Me.WarnVhfUhf
                        Dim str As String

                        ' The band base frequency is written in "MMM,ffffff" form, the same format
                        ' CreateInteger parses.
                        str = CStr(Range.BVHF_base)
                        Me.txtFTX1.Text = str.Substring(0, 3) + ","
                        str = str.Substring(3)
                        Me.txtFTX1.Text += str
                    Else
                        Me.cbBanda.SelectedIndex = 1
                        Me.lblWarnFreq.Text = Me.Warn169
                    End If
                Case 2, 3, 4
                    If Me.cbUserBand.SelectedIndex = 0 Then
                        Me.cbBanda.SelectedIndex = 2
                        Me.lblWarnFreq.Text = Me.WarnVhfUhf
                        Dim str As String

                        str = CStr(Range.BUHF_base)
                        Me.txtFTX1.Text = str.Substring(0, 3) + ","
                        str = str.Substring(3)
                        Me.txtFTX1.Text += str
                    ElseIf Me.cbUserBand.SelectedIndex = 1 Then
                        Me.cbBanda.SelectedIndex = 3
                        Me.lblWarnFreq.Text = Me.Warn433
                        Me.cbPower.Enabled = False
                        Me.cbPower.SelectedIndex = 0
                    Else
                        Me.cbBanda.SelectedIndex = 4
                        Me.lblWarnFreq.Text = Me.Warn436
                    End If
                Case 5
                    Me.cbBanda.SelectedIndex = 5
                    Me.lblWarnFreq.Text = Me.Warn869
                Case Else
            End Select

            ' The protocol combo is enabled for every band except index 5. It is never disabled
            ' here.
            If Me.cbBanda.SelectedIndex <> 5 Then
                Me.cbProtocol.Enabled = True
            End If
        Catch ex As Exception
        End Try

        ' InitChan runs outside the Try, so the channel list is rebuilt even if the mapping
        ' failed. It runs while StopRecursive is still True.
        ret = InitChan(Me.cbBanda, False)

        Me.StopRecursive = False
    End Sub

    ''' <summary>
    ''' Resets the form when the raw band index changes. It clears the four 869 boxes, then sets
    ''' band code, CH1 and CH2 base frequencies, channel-spacing radio and sometimes protocol on
    ''' localPar, which comes from defaultPar. It shows both frequencies, then calls InitTabPage
    ''' with defaultPar. Holding StopRecursive keeps the rb CheckedChanged handler from calling
    ''' InitChan while the radios are set here.
    ''' </summary>
    Private Sub cbBanda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBanda.SelectedIndexChanged
        If Me.StopRecursive Then
            Return
        Else
            Me.StopRecursive = True
        End If

        Me.txt869_1.Text = ""
        Me.txt869_2.Text = ""
        Me.txt869_3.Text = ""
        Me.txt869_4.Text = ""

        Dim fTX As String
        Dim localPar As Parametri = defaultPar

        Select Case Me.cbBanda.SelectedIndex
            ' Only indexes 0 and 2 hide chkMulti and gbCh869; the other indexes leave their
            ' visibility as it was.
            Case 2
                localPar.FREQUENZATX_CH1 = Range.BUHF_base
                ' The low byte of BANDA_DELTA1 is the band index, e.g. 258 And &HFF = 2.
                ' GetArea_Event groups records by that byte.
                localPar.BANDA_DELTA1 = 258
                Me.rb125.Checked = True
                Me.chkMulti.Visible = False
                Me.gbCh869.Visible = False
                localPar.FREQUENZATX_CH2 = Range.BUHF_base
            Case 3
                localPar.FREQUENZATX_CH1 = Range.BUHF433_base
                localPar.BANDA_DELTA1 = 259
                Me.rb25.Checked = True
                localPar.FREQUENZATX_CH2 = Range.BUHF_base
            ' Index 4 does not assign FREQUENZATX_CH2, so txtFTX2 shows whatever value localPar
            ' already held.
            Case 4
                localPar.FREQUENZATX_CH1 = Range.BUHF436_base
                localPar.BANDA_DELTA1 = 260
                rb125.Checked = True
            Case 5
                localPar.FREQUENZATX_CH1 = Range.BUHF869_base
                localPar.BANDA_DELTA1 = 261
                rb125.Checked = True
                ' Index 5 is the only case that forces a protocol, EosxPP.
                localPar.PROTOCOLLO = myGlobal.Proto.EosxPP
                localPar.FREQUENZATX_CH2 = Range.BUHF_base
            Case 0
                localPar.FREQUENZATX_CH1 = Range.BVHF_base
                localPar.BANDA_DELTA1 = 256
                Me.rb125.Checked = True
                Me.chkMulti.Visible = False
                Me.gbCh869.Visible = False
                localPar.FREQUENZATX_CH2 = Range.BVHF_base
            Case 1
                localPar.FREQUENZATX_CH1 = Range.BVHF169_base
                localPar.BANDA_DELTA1 = 257
                rb125.Checked = True
                localPar.FREQUENZATX_CH2 = Range.BVHF_base
        End Select

        ' Both frequencies are shown with the comma after the third digit, matching what the
        ' Validating handlers expect.
        fTX = localPar.FREQUENZATX_CH1.ToString()
        Me.txtFTX1.Text = fTX.Substring(0, 3) + ","
        fTX = fTX.Substring(3)
        Me.txtFTX1.Text += fTX

        fTX = localPar.FREQUENZATX_CH2.ToString()
        Me.txtFTX2.Text = fTX.Substring(0, 3) + ","
        fTX = fTX.Substring(3)
        Me.txtFTX2.Text += fTX

        localPar = Nothing
        InitTabPage(defaultPar)

        Me.StopRecursive = False

    End Sub
    ''' <summary>
    ''' Shared by the four channel-spacing radios. Changing the selection raises CheckedChanged on
    ''' both the old and the new button, so InitChan can run twice per click. When
    ''' cbBanda_SelectedIndexChanged sets a radio while holding StopRecursive, this handler does
    ''' nothing.
    ''' </summary>
    Private Sub rb625_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb625.CheckedChanged, rb125.CheckedChanged,
                                                                                                rb25.CheckedChanged, rb50.CheckedChanged
        If Me.StopRecursive Then
            Return
        Else
            Me.StopRecursive = True
        End If

        InitChan(Me.cbBanda, False)

        Me.StopRecursive = False
    End Sub

    ''' <summary>
    ''' Turns "MMM,ffffff" text into hertz. The first three characters are the integer MHz part. The
    ''' character at index 3 is skipped whatever it is. The fraction is right-padded with zeros to
    ''' six digits. Example: "169,4" gives "169" + "4" + "00000" = 169400000. Returns False when the
    ''' text is shorter than four characters or the joined digits do not convert to UInteger.
    ''' </summary>
    Private Function CreateInteger(ByVal s As String, ByRef val As UInteger) As Boolean
        Dim myStrCreate As String
        Dim mystrTemplate As String

        Try
            mystrTemplate = ""
            ' A fraction of six or more digits gets no padding. Longer fractions are appended as
            ' they are and give a larger number.
            Select Case s.Substring(4).Length
                Case 0
                    mystrTemplate = "000000"
                Case 1
                    mystrTemplate = "00000"
                Case 2
                    mystrTemplate = "0000"
                Case 3
                    mystrTemplate = "000"
                Case 4
                    mystrTemplate = "00"
                Case 5
                    mystrTemplate = "0"
            End Select

            myStrCreate = s.Substring(0, 3)
            myStrCreate += s.Substring(4) + mystrTemplate
            ' Non-digit characters, or a value above the UInteger range, make CUInt throw and the
            ' result False.
            val = CUInt(myStrCreate)
            CreateInteger = True
        Catch ex As Exception
            CreateInteger = False
        End Try

    End Function


#Region "Oggetto DB"




    ''' <summary>
    ''' Opens the schema window on a chosen panel. btnSchema5 picks panel 5, 6 or 7 from
    ''' rbNoteBasse, rbNoteAlte or neither. The other buttons pick 1 to 4 from the current protocol:
    ''' 0, 3 and 4 give 1; 1 and 2 give 2; 5 gives 3; 6 gives 4. Only for any other protocol index
    ''' does the button pressed decide. When evSchema has never been created, it is made and shown
    ''' without the panel being chosen here.
    ''' </summary>
    Private Sub btnSchema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                            Handles btnSchema5.Click, btnSchema4.Click, btnSchema3.Click, btnSchema2.Click, btnSchema1.Click

        Dim tab As Integer

        If IsNothing(evSchema) = False Then
            If sender Is Me.btnSchema5 Then
                If rbNoteBasse.Checked Then
                    tab = 5
                ElseIf rbNoteAlte.Checked Then
                    tab = 6
                Else
                    tab = 7
                End If
            Else
                Select Case Me.cbProtocol.SelectedIndex

                    Case 0, 3, 4
                        tab = 1
                        Exit Select
                    Case 1, 2
                        tab = 2
                        Exit Select
                    Case 5
                        tab = 3
                        Exit Select
                    Case 6
                        tab = 4
                        Exit Select
                    Case Else
                        If sender Is Me.btnSchema1 Then
                            tab = 1
                        End If

                        If sender Is Me.btnSchema2 Then
                            tab = 2
                        End If

                        If sender Is Me.btnSchema3 Then
                            tab = 3
                        End If

                        If sender Is Me.btnSchema4 Then
                            tab = 4
                        End If
                End Select
            End If

            ' ixPan is set on the formSchema type, not on the instance, so it is in place before a
            ' new window is built.
            formSchema.ixPan = tab

            ' A live window is restored and raised. A closed one is rebuilt and placed two pixels
            ' to the right of this form.
            If (evSchema.IsDisposed = False) Then
                evSchema.Show()
                evSchema.WindowState = FormWindowState.Normal
                evSchema.BringToFront()
            Else
                evSchema = New formSchema
                evSchema.WindowState = FormWindowState.Normal
                evSchema.Left = Me.Left + Me.Width + 2
                evSchema.Top = Me.Top
                evSchema.Show()
            End If
        Else
            evSchema = New formSchema
            evSchema.Show()
        End If
    End Sub


#End Region

    Private Sub DataFromMonitor(ByRef msg As String)
        ' WriteLine sends the text followed by the serial port's NewLine string.
        SerialPortLocal.WriteLine(msg)
    End Sub

    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Space
                ' Only the space key is marked as handled; every other key passes through
                ' unchanged.
                e.Handled = True

            Case Else
                Exit Sub
        End Select

    End Sub

#Region "HandlerAree"
    ''' <summary>
    ''' Returns False if Close throws, or if evDB is Nothing, because reading IsDisposed then
    ''' throws.
    ''' </summary>
    Private Function CloseFormDb() As Boolean
        Try
            If evDB.IsDisposed = False Then evDB.Close()
            CloseFormDb = True
        Catch ex As Exception
            CloseFormDb = False
        End Try
    End Function

    'imposta direttamente la schermata desiderata
    Private Sub FormDBActivate(ByVal nametab As String)

        ' An existing open window is only shown and raised; nametab is used only when a new
        ' formHandleDB is built, so a live window is not switched to that tab.
        If IsNothing(evDB) = False Then
            If (evDB.IsDisposed = False) Then
                evDB.Show()
                evDB.WindowState = FormWindowState.Normal
                evDB.BringToFront()
            Else
                evDB = New formHandleDB(nameDB, nametab)
                evDB.WindowState = FormWindowState.Normal
                ' A rebuilt window is docked two pixels past the right edge of this form. The
                ' first window ever created keeps its default position.
                evDB.Left = Me.Left + Me.Width + 2
                evDB.Top = Me.Top
                evDB.Show()
            End If
        Else
            evDB = New formHandleDB(nameDB, nametab)
            evDB.Show()
        End If

    End Sub

    'apro l'archivio
    Private Sub btnAree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAreeDB.Click
        FormDBActivate(NTABAREA)
    End Sub

    'apro editor aree
    Private Sub btnCreaAree_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreaAree.Click
        ' Same reuse, rebuild or create pattern as FormDBActivate, applied to the area editor.
        If IsNothing(evArea) = False Then
            If (evArea.IsDisposed = False) Then
                evArea.Show()
                evArea.WindowState = FormWindowState.Normal
                evArea.BringToFront()

            Else
                evArea = New formArea
                evArea.WindowState = FormWindowState.Normal
                evArea.Left = Me.Left + Me.Width + 2
                evArea.Top = Me.Top
                evArea.Show()
            End If
        Else
            evArea = New formArea
            evArea.Show()
        End If
    End Sub
#End Region

#Region "Modalita rete"

#Region "Oggetti modalita rete"
    Private Sub chkCripto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Encryption on selects protocol 2 and enables the network-code box. Off selects protocol
        ' 1 and disables it.
        If Me.chkCripto.Checked Then
            Me.cbProtocol.SelectedIndex = 2
            Me.txtCodeRete.Enabled = True
        Else
            Me.cbProtocol.SelectedIndex = 1
            Me.txtCodeRete.Enabled = False
        End If
    End Sub


#End Region

    Private Sub lblAlb8Rx_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The labels forward to the mode buttons with Me as sender, so both paths run the same
        ' code.
        btnALB8_Click(Me, EventArgs.Empty)
    End Sub
    Private Sub lblAlb8Mono_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnMONO_Click(Me, EventArgs.Empty)
    End Sub

    Private Sub lblRX8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        btnRX8_Click(Me, EventArgs.Empty)
    End Sub

    Private Sub lblArea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblArea.Click
        btnAREA_Click(Me, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Each mode button calls this first, then highlights itself and shows only its own schema
    ''' buttons.
    ''' </summary>
    Private Sub ClearEvidence()
        lblArea.BackColor = Me.defaultColor
        btnALB8.BackColor = Me.defaultColor
        btnMONO.BackColor = Me.defaultColor
        btnRX8.BackColor = Me.defaultColor
        btnAREA.BackColor = Me.defaultColor

        btnSchema1.Visible = False
        btnSchema2.Visible = False
        btnSchema3.Visible = False
        btnSchema4.Visible = False
        btnSchema5.Visible = False
    End Sub

    ''' <summary>
    ''' Selects the ALB8 mode. The caller's StopRecursive value is saved, then the flag is held
    ''' True. Protocol 0, 3 or 4, chosen from rb300, rb1200 or neither, and MaskObject apply only
    ''' when the flag was False on entry. A call made while another guarded handler is running only
    ''' updates the highlight, range text and schema buttons. The original flag is then restored
    ''' rather than cleared.
    ''' </summary>
    Private Sub btnALB8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnALB8.Click
        Me.txtRange.Text = "Range ammesso: 1 .. 9999"
        Me.ClearEvidence()

        Dim ret As Boolean
        Dim stopRec_Orig As Boolean = StopRecursive
        Me.StopRecursive = True

        If Not stopRec_Orig Then
            If rb300.Checked Then
                cbProtocol.SelectedIndex = 0
            ElseIf rb1200.Checked Then
                cbProtocol.SelectedIndex = 3
            Else
                cbProtocol.SelectedIndex = 4
            End If
        End If

        Me.btnALB8.BackColor = Me.evidenceColor
        btnSchema1.Visible = True
        btnSchema5.Visible = True

        If Not stopRec_Orig Then
            ret = MaskObject()
        End If

        'ripristino
        Me.StopRecursive = stopRec_Orig

    End Sub

    ''' <summary>
    ''' Selects MONO mode. With encryption, protocol 2 and a code range of 1..9999 are used. Without
    ''' it, protocol 1 and a range of 1..1023 are used.
    ''' </summary>
    Private Sub btnMONO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMONO.Click
        Me.txtRange.Text = "Range ammesso: 1 .. 1023"
        Me.ClearEvidence()

        Dim ret As Boolean
        Dim stopRec_Orig As Boolean = StopRecursive
        Me.StopRecursive = True

        If Not stopRec_Orig Then
            If Me.chkCripto.Checked Then
                Me.cbProtocol.SelectedIndex = 2
                Me.txtRange.Text = "Range ammesso: 1 .. 9999"
            Else
                Me.cbProtocol.SelectedIndex = 1
                ' Val reads the leading number, so "2000" resets the code to "1", while an empty
                ' box reads as 0 and is kept.
                If Val(txtCode.Text) > 1023 Then txtCode.Text = "1"
            End If
        End If

        Me.btnMONO.BackColor = Me.evidenceColor
        Me.btnSchema2.Visible = True
        If Not stopRec_Orig Then
            ret = MaskObject()
        End If

        'ripristino
        Me.StopRecursive = stopRec_Orig
    End Sub
    ''' <summary>
    ''' Selects RX8 mode: protocol 5 and schema button 3, using the same save and restore of
    ''' StopRecursive.
    ''' </summary>
    Private Sub btnRX8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRX8.Click
        Me.ClearEvidence()
        Dim ret As Boolean
        Dim stopRec_Orig As Boolean = StopRecursive
        Me.StopRecursive = True

        If Not stopRec_Orig Then
            Me.cbProtocol.SelectedIndex = 5
        End If
        Me.btnRX8.BackColor = Me.evidenceColor
        Me.btnSchema3.Visible = True
        If Not stopRec_Orig Then
            ret = MaskObject()
        End If

        'ripristino
        Me.StopRecursive = stopRec_Orig
    End Sub
    ''' <summary>
    ''' Selects AREA mode: protocol 6 and schema button 4. Unlike the other modes, it never calls
    ''' MaskObject.
    ''' </summary>
    Private Sub btnAREA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAREA.Click
        Me.ClearEvidence()
        Dim stopRec_Orig As Boolean = StopRecursive
        Me.StopRecursive = True

        If Not stopRec_Orig Then
            Me.cbProtocol.SelectedIndex = 6
        End If
        Me.btnAREA.BackColor = Me.evidenceColor
        Me.btnSchema4.Visible = True
        Me.StopRecursive = stopRec_Orig
    End Sub

#End Region

    Private Sub btnDB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDB.Click
        ' The parameter button and menu item both open the database window on the NTABPAR table.
        FormDBActivate(NTABPAR)
    End Sub
    Private Sub tstmcPar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstmcPar.Click
        FormDBActivate(NTABPAR)
    End Sub
    Private Sub tstmcAree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstmcAree.Click
        FormDBActivate(NTABAREA)
    End Sub

#End Region

#Region "GetMsgPar"

    ''' <summary>
    ''' Receives a parameter record string from the database window. A record no longer than
    ''' LngMsg.lPar is rejected with a warning. The rest is turned into TxBuf bytes with
    ''' Encoding.Default and copied by CopyInMyClass. When connected, the record goes into
    ''' changedPar. If its band family differs from the one selected in cbBanda, the band code and
    ''' CH1 frequency are taken from downloadedPar, so an import cannot move the device to another
    ''' band family. Offline, the record replaces defaultPar.
    ''' </summary>
    Public Sub GetPar_Event(ByRef mystr As String) Handles evDB.evParamAvailable
        If Len(mystr) > LngMsg.lPar Then
            TxBuf = System.Text.Encoding.Default.GetBytes(mystr)
        Else
            WrWarn("IMPORTAZIONE PARAMETRI NON RIUSCITA." + Chr(13) + Chr(10) + "Il formato del record non è valido!")
            Exit Sub
        End If
        Dim size_ As Integer = 18
        Dim t As Boolean = False
        If connected Then
            Dim id, code As String
            id = Me.txtIdProduct.Text
            code = Me.txtCode.Text
            Dim selected As Integer = Me.cbBanda.SelectedIndex()
            t = CopyInMyClass(TxBuf, changedPar, 18)

            If t = True Then
                ' Families follow the cbBanda grouping: 0 and 1, then 2 to 4, then everything
                ' else. Example: 259 And &HFF = 3 falls in the 2 to 4 family.
                Select Case changedPar.BANDA_DELTA1 And &HFF

                    Case 0, 1
                        If (selected <> 0) And (selected <> 1) Then
                            changedPar.BANDA_DELTA1 = downloadedPar.BANDA_DELTA1
                            changedPar.FREQUENZATX_CH1 = downloadedPar.FREQUENZATX_CH1
                        End If
                    Case 2, 3, 4
                        If (selected <> 2) And (selected <> 3) And (selected <> 4) Then
                            changedPar.BANDA_DELTA1 = downloadedPar.BANDA_DELTA1
                            changedPar.FREQUENZATX_CH1 = downloadedPar.FREQUENZATX_CH1
                        End If
                    ' This branch covers band 5 and any unexpected low byte. Either is kept only
                    ' when cbBanda is on index 5.
                    Case Else
                        If (selected <> 5) Then
                            changedPar.BANDA_DELTA1 = downloadedPar.BANDA_DELTA1
                            changedPar.FREQUENZATX_CH1 = downloadedPar.FREQUENZATX_CH1
                        End If
                End Select



                InitTabPage(changedPar)

            End If
        Else
            ' Offline there is no downloaded record to fall back on, so the imported band is kept
            ' as it is.
            t = CopyInMyClass(TxBuf, defaultPar, 18)
            If t = True Then
                InitTabPage(defaultPar)
            End If
        End If
    End Sub
#End Region

#End Region
End Class
