' Fills the form's combo boxes and switches parts of the radio packet configuration screen on or
' off according to the chosen protocol, channel mode and device data. InitComboSparse loads the
' fixed lists once, and their index order is what the other methods test. MaskObject enables
' controls for cbProtocol's index, then clears and refills the eight input/output mapping combos
' through InitcbSwitch. InitChan builds the channel list for a band, copies the chosen frequency
' into txtFTX1 and finishes by calling SetSpeed. InitVersion shows the model and firmware data
' read from a device and copies them into defaultPar, moving itself onto the UI thread first if
' needed.
Imports System.Math
Imports System.IO.Ports
Imports GalreTor.myGlobal
Imports System.Threading

Partial Public Class formBasePkt

    '************************************************************************************************************************
    '************************************************************************************************************************
    Private Sub InitComboSparse()

        ' Items are only appended, so this is meant to run once on empty combos; a second call
        ' would duplicate every entry.
        Dim i As Integer

        'INIT CBPROTOCOL
        cbProtocol.Items.Add("Pocket FSK")
        ' The order of these seven entries gives the indices 0 to 6 that SetSpeed and MaskObject
        ' switch on, so inserting or moving an entry shifts every one of those cases.
        cbProtocol.Items.Add("Mono FSK base")
        cbProtocol.Items.Add("Mono FSK Cripto")
        cbProtocol.Items.Add("Pocket FFSK-1200")
        cbProtocol.Items.Add("Pocket FFSK-2400")
        cbProtocol.Items.Add("Ricevitore EOSX-R4/R8")
        cbProtocol.Items.Add("Concentratore EOSX-PKT")

        'INIT CBBANDA
        cbBanda.Items.Add("VHF 150 .. 174 MHz")
        ' The positions 0 to 5 of these bands are the values stored in modelArray below.
        cbBanda.Items.Add("VHF 169,4 .. 169,475 MHz")
        cbBanda.Items.Add("UHF 430 .. 470 MHz")
        cbBanda.Items.Add("UHF 433,0625 .. 434,77875 MHz")
        cbBanda.Items.Add("UHF 436 .. 436,1 MHz")
        cbBanda.Items.Add("UHF 869,4 .. 869,650 MHz")

        'INIT CBMODELLO
        cbModel.Items.Add("PKTAe-MVHF  Pocket Radio Mono VHF")
        ' modelArray(n) pairs the model at cbModel index n with a cbBanda index, e.g. model 3
        ' (M433) maps to band 3, the 433 MHz range; model and array entries must be added in step.
        modelArray(0) = 0
        cbModel.Items.Add("PKTAe-MUHF  Pocket Radio Mono UHF")
        modelArray(1) = 2
        cbModel.Items.Add("PKTAe-M869  Pocket Radio Mono Free 869 MHz")
        modelArray(2) = 5
        cbModel.Items.Add("PKTAe-M433  Pocket Radio Mono Free 433 MHz")
        modelArray(3) = 3
        cbModel.Items.Add("FIXAe-MVHF  Micro Mono VHF")
        modelArray(4) = 0
        cbModel.Items.Add("FIXAe-MUHF  Micro Mono UHF")
        modelArray(5) = 2
        cbModel.Items.Add("FIXAe-M869  Micro Mono Free 869 MHz")
        modelArray(6) = 5

        cbModel.Items.Add("PKTAe-BVHF  Pocket Radio Bidi VHF")
        modelArray(7) = 0
        cbModel.Items.Add("PKTAe-BUHF  Pocket Radio Bidi UHF")
        modelArray(8) = 2
        cbModel.Items.Add("PKTAe-B869  Pocket Radio Bidi Free 869 MHz")
        modelArray(9) = 5
        cbModel.Items.Add("FIXAe-BVHF  Micro Bidi VHF")
        modelArray(10) = 0
        cbModel.Items.Add("FIXAe-BUHF  Micro Bidi UHF")
        modelArray(11) = 2
        cbModel.Items.Add("FIXAe-B869  Micro Bidi Free 869 MHz")
        modelArray(12) = 5

        cbModel.Items.Add("PKTAe-GPRS  Pocket Gprs")
        ' 255 lies outside the six cbBanda indices, so these three GPRS models point at no band
        ' entry.
        modelArray(13) = 255
        cbModel.Items.Add("PKTAe-GEOT  Pocket Gprs & Gps Track")
        modelArray(14) = 255
        cbModel.Items.Add("NFCAe-RFID  RFID Scanner Gprs & Gps Track")
        modelArray(15) = 255


        'INIT CB POTENZA
        cbPower.Items.Add("10 mWatt")
        ' Index 0 is 10 mW, 1 is 50 mW, 2 is 100 mW.
        cbPower.Items.Add("50 mWatt")
        cbPower.Items.Add("100 mWatt")

        'INIT CB TONES
        For i = 0 To ListaToni.Length - 1
            ' Each entry of ListaToni is added in array order, so the combo index equals the
            ' ListaToni index.
            cbTone.Items.Add(ListaToni(i))
        Next

        'INIT CB INPUT
        For i = 0 To 3
            ' Only ListaStati entries 0 to 3 are offered to the nine input combos, all in the same
            ' order.
            cbInp1.Items.Add((ListaStati(i)).ToString)
            cbInp2.Items.Add((ListaStati(i)).ToString)
            cbInp3.Items.Add((ListaStati(i)).ToString)
            cbInp4.Items.Add((ListaStati(i)).ToString)
            cbInp5.Items.Add((ListaStati(i)).ToString)
            cbInp6.Items.Add((ListaStati(i)).ToString)
            cbInp7.Items.Add((ListaStati(i)).ToString)
            cbInp8.Items.Add((ListaStati(i)).ToString)
            cbInp9.Items.Add((ListaStati(i)).ToString)
        Next i

        ' In each of the nine state combos index 0 is CHIUSO and index 1 is APERTO.
        cbStOn1.Items.Add("CHIUSO")
        cbStOn1.Items.Add("APERTO")

        cbStOn2.Items.Add("CHIUSO")
        cbStOn2.Items.Add("APERTO")

        cbStOn3.Items.Add("CHIUSO")
        cbStOn3.Items.Add("APERTO")

        cbStOn4.Items.Add("CHIUSO")
        cbStOn4.Items.Add("APERTO")

        cbStOn5.Items.Add("CHIUSO")
        cbStOn5.Items.Add("APERTO")

        cbStOn6.Items.Add("CHIUSO")
        cbStOn6.Items.Add("APERTO")

        cbStOn7.Items.Add("CHIUSO")
        cbStOn7.Items.Add("APERTO")

        cbStOn8.Items.Add("CHIUSO")
        cbStOn8.Items.Add("APERTO")

        cbStOn9.Items.Add("CHIUSO")
        cbStOn9.Items.Add("APERTO")

    End Sub


    '************************************************************************************************************************
    '************************************************************************************************************************
    Private Function SetSpeed() As Boolean

        ' Sets the speed label and default speed text from the protocol index; index 6, or no
        ' selection (-1), matches no case and leaves the speed controls unchanged.
        Select Case cbProtocol.SelectedIndex

            Case 0, 1, 2 'pkt-fsk Base          'pkt-fsk.Criptato        'pkt-fsk.Recovery

                ' Protocol indices 0, 1 and 2 all run at a fixed 300 b/s, so the box is locked.
                lblSpeed.Text = "[Fissa a 300 b/s]"
                txtSpeed.Text = "300"
                txtSpeed.Enabled = False

            Case 3 'pkt1200
                ' For the two FFSK protocols only the default differs (1200 or 2400); the box
                ' stays editable.
                lblSpeed.Text = "[1200 o 2400 b/s]"
                txtSpeed.Text = "1200"
                txtSpeed.Enabled = True

            Case 4 'pkt2400
                lblSpeed.Text = "[1200 o 2400 b/s]"
                txtSpeed.Text = "2400"
                txtSpeed.Enabled = True


            Case 5 'picblu
                ' For protocol 5 the upper limit follows the channel step radio button and the
                ' default is half of it; with no step button checked neither label nor text is
                ' set.
                txtSpeed.Enabled = True

                If rb625.Checked Then
                    lblSpeed.Text = "[Fra 300 e " & 2400 & " b/s]"
                    ' 2400 \ 2 is an integer division giving 1200; likewise 4800 gives 2400, 9600
                    ' gives 4800 and 19200 gives 9600, and the Long result is turned into text on
                    ' assignment.
                    txtSpeed.Text = CLng(CStr(2400)) \ 2
                ElseIf rb125.Checked Then
                    lblSpeed.Text = "[Fra 300 e " & 4800 & " b/s]"
                    txtSpeed.Text = CLng(CStr(4800)) \ 2
                ElseIf rb25.Checked Then
                    lblSpeed.Text = "[Fra 300 e " & 9600 & " b/s]"
                    txtSpeed.Text = CLng(CStr(9600)) \ 2
                ElseIf rb50.Checked Then
                    lblSpeed.Text = "[Fra 300 e " & 19200 & " b/s]"
                    txtSpeed.Text = CLng(CStr(19200)) \ 2
                End If


        End Select

        ' Always returns True, so InitChan's result depends only on its own Try block.
        Return True

    End Function

    '************************************************************************************************************************
    '************************************************************************************************************************
    Private Function InitChan(ByRef chklist As ComboBox, ByVal lockFtx As Boolean) As Boolean

        ' Rebuilds clbChannels for the mode selected in chklist and copies the chosen channel's
        ' frequency into txtFTX1; chklist is only read, though passed ByRef.
        Dim z As Integer = 0
        Dim ftx As UInt32
        Dim pass As UInt32
        Dim lv1 As UInt32 = 0
        Dim i As Integer
        Dim TmpString1 As String
        Dim TmpString2 As String
        Dim trovato As Integer

        Try

            clbChannels.Items.Clear()
            ' 255 means "no channel text matched txtFTX1"; any match overwrites it with that
            ' channel's index.
            trovato = 255

            ' Index 0 or 2 means free frequency entry, 1 the 169 MHz list, 3 the 433 MHz list, 4 a
            ' fixed 436 MHz list and 5 the 869 MHz list.
            Select Case chklist.SelectedIndex

                Case 0, 2 ' flock  'asolut
                    ' No channel list is built here: txtFTX1 becomes editable, the step group is
                    ' disabled and the step is forced to 12.5 kHz.
                    clbChannels.Enabled = False
                    txtFTX1.ReadOnly = False
                    txtFTX2.ReadOnly = False
                    rb125.Checked = True
                    txtDevia.Text = Devia.DV_125
                    lblInfoChan.Visible = True
                    lblScelta.ForeColor = Color.Gray
                    lblFreq.ForeColor = Color.MidnightBlue
                    txtFTX1.BackColor = Color.White
                    gbPasso.Enabled = False

                Case 1 ' freqtrasm

                    ' Each step pairs with a count covering the same 75 kHz: 12 × 6250, 6 × 12500,
                    ' 3 × 25000 and 1 × 50000; with no step checked z stays 0 and no channels are
                    ' listed.
                    If rb625.Checked Then
                        z = 12
                        pass = 6250
                        txtDevia.Text = Devia.DV_625
                    End If

                    If rb125.Checked Then
                        z = 6
                        pass = 12500
                        txtDevia.Text = Devia.DV_125
                    End If

                    If rb25.Checked Then
                        z = 3
                        pass = 25000
                        txtDevia.Text = Devia.DV_25
                    End If


                    If rb50.Checked Then
                        z = 1
                        pass = 50000
                        txtDevia.Text = Devia.DV_50
                    End If


                    lv1 = Range.BVHF169_min

                    For i = 0 To z - 1
                        ' Channel i+1 sits one step above the previous one, so the first channel
                        ' is the band minimum plus one step, never the minimum itself.
                        ftx = lv1 + (pass * (i + 1))

                        ' The Hz value is split after its third digit to read as MHz, e.g.
                        ' 436006250 becomes "436,006250 MHz"; this needs a value of at least four
                        ' digits and gives MHz only for nine-digit values.
                        TmpString1 = ftx.ToString
                        TmpString1 = TmpString1.Substring(0, 3)
                        TmpString2 = ftx.ToString
                        TmpString2 = TmpString2.Substring(3)
                        TmpString1 = TmpString1 & "," & TmpString2 & " MHz"

                        clbChannels.Items.Add((i + 1).ToString & ": " & TmpString1)
                        ' The current txtFTX1 text is compared in the same "ddd,dddddd MHz" form,
                        ' so the lock only finds a channel whose text matches exactly.
                        If (TmpString1 = txtFTX1.Text & " MHz") Then trovato = i
                    Next

                    ' Unlocked, the first channel is chosen; locked, the matching channel is
                    ' chosen and ticked, and if none matched, index 255 is outside the list, the
                    ' set throws and the Catch returns False.
                    If (lockFtx = False) Then
                        If z > 0 Then clbChannels.SelectedIndex = 0
                    Else
                        clbChannels.SelectedIndex = trovato
                        clbChannels.SetItemCheckState(trovato, CheckState.Checked)
                    End If

                    'leggo la stringa corrente e mi posiziono sull'inizio della frequenza centrale
                    TmpString1 = clbChannels.SelectedItem
                    ' Takes the frequency back out of the selected item, e.g. "1: 436,006250 MHz"
                    ' has ": " at position 2, so i = 4 and z = 17 - 4 - 3 = 10, and Substring(3,
                    ' 10) gives "436,006250".
                    i = InStr(TmpString1, ": ") + 2 '3 caratteri fissi: ": " e indice 1
                    z = TmpString1.Length - 4 - (i - 1) ' rimuovo alla stringa delle frequenza la lunghezza di " MHz"
                    txtFTX1.Text = TmpString1.Substring(i - 1, z)
                    clbChannels.Enabled = True
                    txtFTX1.ReadOnly = True
                    txtFTX2.ReadOnly = True
                    lblInfoChan.Visible = False
                    lblScelta.ForeColor = Color.MidnightBlue
                    lblFreq.ForeColor = Color.Gray
                    txtFTX1.BackColor = Color.Gainsboro
                    gbPasso.Enabled = True

                    '434050000
                Case 3 'picblu
                    ' The 433 MHz list always uses a 25 kHz step and fixed deviation text,
                    ' whatever step was chosen before; txtFTX2's ReadOnly state is left as it was.
                    rb25.Checked = True
                    txtDevia.Text = "55000"
                    z = 69
                    pass = 25000
                    lv1 = Range.BUHF433_min

                    For i = 0 To z - 1
                        ftx = lv1 + (pass * (i + 1))

                        TmpString1 = ftx.ToString
                        TmpString1 = TmpString1.Substring(0, 3)
                        TmpString2 = ftx.ToString
                        TmpString2 = TmpString2.Substring(3)
                        TmpString1 = TmpString1 & "," & TmpString2 & " MHz"

                        clbChannels.Items.Add((i + 1).ToString & ": " & TmpString1)
                        If (TmpString1 = txtFTX1.Text & " MHz") Then trovato = i
                    Next

                    ' Here lockFtx is not consulted: a matching channel is selected and ticked,
                    ' otherwise index 34, the 35th of the 69 channels.
                    If trovato = 255 Then
                        If z > 0 Then clbChannels.SelectedIndex = 34
                    Else
                        clbChannels.SelectedIndex = trovato
                        clbChannels.SetItemCheckState(trovato, CheckState.Checked)
                    End If

                    TmpString1 = clbChannels.SelectedItem
                    i = InStr(TmpString1, ": ") + 2 '3 caratteri fissi: ": " e indice 1
                    z = TmpString1.Length - 4 - (i - 1) ' rimuovo alla stringa delle frequenza la lunghezza di " MHz"
                    txtFTX1.Text = TmpString1.Substring(i - 1, z)
                    clbChannels.Enabled = True
                    txtFTX1.ReadOnly = True
                    lblInfoChan.Visible = False
                    lblScelta.ForeColor = Color.MidnightBlue
                    lblFreq.ForeColor = Color.Gray
                    txtFTX1.BackColor = Color.Gainsboro
                    gbPasso.Enabled = False

                Case 4 'pkt128
                    rb125.Checked = True
                    txtDevia.Text = Devia.DV_125
                    ' A fixed list of 8 channels at 12.5 kHz from 435993750, i.e. 436,006250 to
                    ' 436,093750 MHz.
                    z = 8
                    pass = 12500
                    lv1 = 435993750

                    For i = 0 To z - 1
                        ftx = lv1 + (pass * (i + 1))

                        TmpString1 = ftx.ToString
                        TmpString1 = TmpString1.Substring(0, 3)
                        TmpString2 = ftx.ToString
                        TmpString2 = TmpString2.Substring(3)
                        TmpString1 = TmpString1 & "," & TmpString2 & " MHz"

                        clbChannels.Items.Add((i + 1).ToString & ": " & TmpString1)
                        If (TmpString1 = txtFTX1.Text & " MHz") Then trovato = i
                    Next

                    If (lockFtx = False) Then
                        If z > 0 Then clbChannels.SelectedIndex = 0
                    Else
                        clbChannels.SelectedIndex = trovato
                        clbChannels.SetItemCheckState(trovato, CheckState.Checked)
                    End If


                    TmpString1 = clbChannels.SelectedItem
                    i = InStr(TmpString1, ": ") + 2 '3 caratteri fissi: ": " e indice 1
                    z = TmpString1.Length - 4 - (i - 1) ' rimuovo alla stringa delle frequenza la lunghezza di " MHz"
                    txtFTX1.Text = TmpString1.Substring(i - 1, z)
                    clbChannels.Enabled = True
                    txtFTX1.ReadOnly = True
                    lblInfoChan.Visible = False
                    lblScelta.ForeColor = Color.MidnightBlue
                    lblFreq.ForeColor = Color.Gray
                    txtFTX1.BackColor = Color.Gainsboro
                    gbPasso.Enabled = False

                Case 5 'picblu
                    ' Every step covers 250 kHz above 869400000: 40 × 6250, 20 × 12500, 10 × 25000
                    ' or 5 × 50000, so the top channel is always 869650000.
                    If rb625.Checked Then
                        z = 40
                        pass = 6250
                        txtDevia.Text = Devia.DV_625
                    End If

                    If rb125.Checked Then
                        z = 20
                        pass = 12500
                        txtDevia.Text = Devia.DV_125
                    End If

                    If rb25.Checked Then
                        z = 10
                        pass = 25000
                        txtDevia.Text = Devia.DV_25
                    End If

                    If rb50.Checked Then
                        z = 5
                        pass = 50000
                        txtDevia.Text = Devia.DV_50
                    End If

                    lv1 = 869400000

                    For i = 0 To z - 1
                        ftx = lv1 + (pass * (i + 1))

                        TmpString1 = ftx.ToString
                        TmpString1 = TmpString1.Substring(0, 3)
                        TmpString2 = ftx.ToString
                        TmpString2 = TmpString2.Substring(3)
                        TmpString1 = TmpString1 & "," & TmpString2 & " MHz"

                        clbChannels.Items.Add((i + 1).ToString & ": " & TmpString1)
                        If (TmpString1 = txtFTX1.Text & " MHz") Then trovato = i

                    Next

                    If (lockFtx = False) Then
                        ' Unlike cases 1 and 4 there is no z > 0 check, so with no step checked
                        ' the empty list rejects index 0, the set throws and the Catch returns
                        ' False.
                        clbChannels.SelectedIndex = 0
                    Else
                        clbChannels.SelectedIndex = trovato
                        clbChannels.SetItemCheckState(trovato, CheckState.Checked)
                    End If

                    TmpString1 = clbChannels.SelectedItem
                    i = InStr(TmpString1, ": ") + 2 '3 caratteri fissi: ": " e indice 1
                    z = TmpString1.Length - 4 - (i - 1) ' rimuovo alla stringa delle frequenza la lunghezza di " MHz"
                    txtFTX1.Text = TmpString1.Substring(i - 1, z)
                    clbChannels.Enabled = True
                    txtFTX1.ReadOnly = True
                    txtFTX2.ReadOnly = True
                    lblInfoChan.Visible = False
                    lblScelta.ForeColor = Color.MidnightBlue
                    lblFreq.ForeColor = Color.Gray
                    txtFTX1.BackColor = Color.Gainsboro
                    gbPasso.Enabled = True


            End Select


            ' The speed controls are refreshed after every channel rebuild, from cbProtocol rather
            ' than from chklist.
            Dim componenti As Boolean
            componenti = SetSpeed()
            Return componenti

        Catch ex As Exception
            ' Any failure above, including an out-of-range selection or a missing selected item,
            ' ends here with False and the controls partly updated.
            Return False
        End Try

    End Function


    '************************************************************************************************
    'Seleziona dalle liste la lista di oggetti da caricare negli input o output da configurare
    '*************************************************************************************************
    Private Function InitcbSwitch(ByVal Input As Boolean) As Boolean
        ' Appends the input list (Input True) or the output list (Input False) to the eight
        ' mapping combos without clearing them, so the caller must clear them first, as MaskObject
        ' does.
        Dim i As Integer
        Try

            If Input = True Then
                ' Nine input choices, ListaInput 0 to 8, go into each combo in the same order.
                For i = 0 To 8
                    cbInputSwitch1.Items.Add((ListaInput(i)).ToString)
                    cbInputSwitch2.Items.Add((ListaInput(i)).ToString)
                    cbInputSwitch3.Items.Add((ListaInput(i)).ToString)
                    cbInputSwitch4.Items.Add((ListaInput(i)).ToString)

                    cbInputManGround.Items.Add((ListaInput(i)).ToString)
                    cbInputManLock.Items.Add((ListaInput(i)).ToString)
                    cbInputLowBatt.Items.Add((ListaInput(i)).ToString)
                    cbInputTest.Items.Add((ListaInput(i)).ToString)

                Next
            Else
                ' Only five output choices, ListaOutput 0 to 4, are offered, so any stored mapping
                ' index above 4 cannot be selected.
                For i = 0 To 4
                    cbInputSwitch1.Items.Add((ListaOutput(i)).ToString)
                    cbInputSwitch2.Items.Add((ListaOutput(i)).ToString)
                    cbInputSwitch3.Items.Add((ListaOutput(i)).ToString)
                    cbInputSwitch4.Items.Add((ListaOutput(i)).ToString)

                    cbInputManGround.Items.Add((ListaOutput(i)).ToString)
                    cbInputManLock.Items.Add((ListaOutput(i)).ToString)
                    cbInputLowBatt.Items.Add((ListaOutput(i)).ToString)
                    cbInputTest.Items.Add((ListaOutput(i)).ToString)

                Next
            End If


            'Indico gli input da mappare
            With shownPar
                ' Each combo's selection comes from shownPar.INDICEMAPPA; an index beyond the list
                ' makes the set throw, the later combos keep no selection and False is returned.
                cbInputSwitch1.SelectedIndex = .INDICEMAPPA(0)
                cbInputSwitch2.SelectedIndex = .INDICEMAPPA(1)
                cbInputSwitch3.SelectedIndex = .INDICEMAPPA(2)
                cbInputSwitch4.SelectedIndex = .INDICEMAPPA(3)
                cbInputManGround.SelectedIndex = .INDICEMAPPA(4)
                cbInputManLock.SelectedIndex = .INDICEMAPPA(5)
                ' INDICEMAPPA(6) is skipped: LowBatt and Test take entries 7 and 8.
                cbInputLowBatt.SelectedIndex = .INDICEMAPPA(7)
                cbInputTest.SelectedIndex = .INDICEMAPPA(8)
            End With
            Return True

        Catch ex As Exception
            Return False

        End Try

    End Function


    ''' <summary>
    ''' Disables every protocol-specific group, re-enables those that fit cbProtocol's index, then
    ''' rebuilds the mapping combos for that protocol; it returns True whatever InitcbSwitch
    ''' returns.
    ''' </summary>
    Private Function MaskObject() As Boolean

        Dim i As Integer

        Try

            'Ingressi conferme

            gbTraditional.Enabled = False
            ' Everything starts disabled so that each If below only has to switch on what its
            ' protocol needs.
            btnSchema5.Visible = False

            gbMono.Enabled = False
            gbNew.Enabled = False
            gbModo.Enabled = False

            txtCodeRete.Enabled = False
            txtCodeRep.Enabled = False
            txtAreaCode.Enabled = False

            '2 Mono FSK base/cripto selezionato
            If cbProtocol.SelectedIndex = 1 Or cbProtocol.SelectedIndex = 2 Then
                ' Both Mono protocols (1 and 2) force the 300 b/s option and open the repeater
                ' code.
                gbMono.Enabled = True
                txtCodeRep.Enabled = True
                rb300.Checked = True
            End If

            ' Only the Cripto variant (index 2) also needs the network code.
            If cbProtocol.SelectedIndex = 2 Then txtCodeRete.Enabled = True

            '3 Mono FSK classico selezionato
            If cbProtocol.SelectedIndex = 0 Or _
               cbProtocol.SelectedIndex = 1 Or _
               cbProtocol.SelectedIndex = 2 Then
                ' The three FSK protocols share gbModo and the btnSchema5 button.
                gbModo.Enabled = True
                btnSchema5.Visible = True
            End If

            '4 Pocket classico selezionato
            If cbProtocol.SelectedIndex = 0 Then
                gbTraditional.Enabled = True
            End If

            '4 Pocket FFSK selezionato
            If cbProtocol.SelectedIndex = 3 Or cbProtocol.SelectedIndex = 4 Then
                ' Both FFSK protocols enable gbTraditional; the next two lines only repeat the off
                ' state set at the top.
                gbTraditional.Enabled = True
                btnSchema5.Visible = False
                gbModo.Enabled = False
            End If

            '5 Nuovo protocollo selezionato Ius Lan
            If cbProtocol.SelectedIndex = 5 Or cbProtocol.SelectedIndex = 6 Then
                ' Protocols 5 and 6 use the area code and gbNew instead of a tone, so the tone
                ' combo is locked; every other index, including -1, re-enables it.
                cbTone.Enabled = False
                txtAreaCode.Enabled = True
                gbNew.Enabled = True
            Else
                cbTone.Enabled = True
            End If


            '***** RESET ****
            For i = 0 To 8 'pulsanti (8) in ingresso fissi
                ' Emptying the combos here is what lets InitcbSwitch append without duplicates;
                ' repeating it in the loop changes nothing after the first pass.
                cbInputSwitch1.Items.Clear()
                cbInputSwitch2.Items.Clear()
                cbInputSwitch3.Items.Clear()
                cbInputSwitch4.Items.Clear()

                cbInputManGround.Items.Clear()
                cbInputManLock.Items.Clear()

                cbInputLowBatt.Items.Clear()
                cbInputTest.Items.Clear()
            Next

            ' The lists are refilled from the parameters on screen after clearing. Protocol 6 keeps the
            ' previous gbAssignInput caption.
            Select Case cbProtocol.SelectedIndex
                ' Indices 0 to 4 map inputs and 5 and 6 map outputs; with no protocol selected
                ' (-1) the combos stay empty.
                Case 0, 3, 4 ' tutti bidirezionali
                    gbAssignInput.Text = "Ingressi da attivare sul bidirezionale ricevente"
                    InitcbSwitch(True)

                Case 1, 2 ' monodirezionali collegati alla centrale operativa
                    gbAssignInput.Text = "Ingressi da trasmettere alla Centrale Operativa"
                    InitcbSwitch(True)

                Case 5 'Lan cliente solo output per attivare EOSX R4
                    gbAssignInput.Text = "Uscite da attivare sul modulo ricevente ALTEVEL-MICRO RX4"
                    InitcbSwitch(False)

                Case 6 'Concentratore solo output per attivare sullo smartphone
                    InitcbSwitch(False)

            End Select
            ' InitcbSwitch's result is not checked, so a bad mapping index still yields True here.
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    '************************************************************************************************************************
    '************************************************************************************************************************
    Private Sub InitVersion(ByVal myObj As Object)

        ' Shows the model and version fields of a late-bound device record and copies them into
        ' defaultPar; any exception is swallowed and leaves the remaining fields unchanged.
        Dim Indirizzo As Integer
        Dim modelName As String

        '#import Lo stato di riferimento letto durante la lettura dello story

        Try
            'necessario per la chiamata da altro thread
            If TabControl1.InvokeRequired Then
                ' Called from another thread, the method wraps itself in an IniV delegate and runs
                ' again on the UI thread through Invoke, where InvokeRequired is False.
                Dim delNewLan As New IniV(AddressOf InitVersion)

                ' Invoke waits until the UI-thread run has finished, then this call simply
                ' returns.
                TabControl1.Invoke(delNewLan, New Object() {myObj})
                Exit Sub
            End If

            With myObj

                'Display Modello
                modelName = [Enum].GetName(GetType(myGlobal.Model), .MODEL)
                ' The enum name gets a hyphen at position 5 to match the combo's text, e.g. a name
                ' PKTAeMVHF would become PKTAe-MVHF; a value not defined in Model gives Nothing
                ' here and Insert then throws.
                modelName = modelName.Insert(5, "-")
                ' FindString matches the first item starting with that text; with no match the
                ' index is -1 and reading Items(-1) below throws, leaving the version fields
                ' unset.
                cbModel.SelectedIndex = cbModel.FindString(modelName)
                Indirizzo = cbModel.SelectedIndex
                modelName = cbModel.Items(Indirizzo).ToString
                txtDevice.Text = modelName

                'Versione Firmware e Release
                txtInputNumber.Text = .NUMEROPULSANTI.ToString
                txtFwVersion.Text = .VERSIONEFIRMWARE.ToString
                txtRelease.Text = .RELEASEFIRMWARE.ToString
                txtHwVersion.Text = .VERSIONEHARDWARE.ToString
                ' For firmware version 2 and release 5 this shows "Pkt v.2.5".
                txtVersione.Text = "Pkt v." & txtFwVersion.Text & "." & txtRelease.Text
                txtVersionProduct.Text = txtVersione.Text

                'Gestione  canale Secondario
                If .VERSIONEFIRMWARE >= 2 Then
                    ' The reserve channel and second frequency are offered only from firmware
                    ' version 2 upward.
                    chkRiserva.Enabled = True
                    txtFTX2.Enabled = True
                Else
                    chkRiserva.Enabled = False
                    txtFTX2.Enabled = False
                End If

                ' The device's identity fields are copied into defaultPar so later code works with
                ' the model and firmware just read.
                defaultPar.MODEL = .MODEL
                defaultPar.NUMEROPULSANTI = .NUMEROPULSANTI
                defaultPar.VERSIONEFIRMWARE = .VERSIONEFIRMWARE
                defaultPar.RELEASEFIRMWARE = .RELEASEFIRMWARE
                defaultPar.VERSIONEHARDWARE = .VERSIONEHARDWARE

            End With

        Catch ex As Exception

        End Try

    End Sub


End Class
