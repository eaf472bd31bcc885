' Handles each block of bytes received on the local serial port. It first scans the decoded text
' for boot handshake markers and for restart and reset banners, setting boot flags and then either
' raising GoUp or showing a warning. It then branches on caseStatusIO, the state left by the code
' that sent a command, to read an EEPROM or parameter write acknowledgement, or a reply carrying
' EEPROM or parameter data. Finished branches set the done flags, call EnableUpload and put
' caseStatusIO back to null. Afterwards the raw buffer goes out through WriteRequest while
' evMonitor is not disposed, and SerialPortLocal.LockReceive is cleared on both the normal and the
' exception path.
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Data.OleDb

Partial Public Class formBasePkt

#Region "evento Da ComPort"
    'routine chiamate sulla ricezione sulla SerialPortLocal
    Private Sub DataFromLocal(ByVal action As myGlobal.ActionCOM, ByVal buf() As Byte, ByVal firstchar As Boolean, ByVal addtime As Boolean, ByVal msgrcv As Boolean)
        Dim ricevuti As Boolean = False

        Dim stringa As String
        Dim HandleBoot As Boolean
        Dim strBuf As String

        ' Markers are searched with InStr and vbBinaryCompare, so matching is case-sensitive;
        ' InStr returns a 1-based position, or 0 when the marker is absent.
        strBuf = System.Text.Encoding.UTF8.GetString(buf)
        'se arriva @#A@#N flag true altrimenti false
        'BOOT CONDITION
        HandleBoot = False
        ' The four marker checks are independent, so one buffer holding several markers sets
        ' several flags at once. This method never clears these flags, so a flag from an earlier
        ' buffer stays set.
        If InStr(strBuf, "@#A", vbBinaryCompare) > 0 Then
            Me.RxAckBoot = True
            HandleBoot = True
            ricevuti = True
        End If

        If InStr(strBuf, "@#N", vbBinaryCompare) > 0 Then
            Me.RxNACKBoot = True
            HandleBoot = True
            ricevuti = True
        End If

        If InStr(strBuf, "Boot??", vbBinaryCompare) > 0 Then
            Me.RxBoot = True
            HandleBoot = True
            ricevuti = True
        End If

        If InStr(strBuf, "Boot!!", vbBinaryCompare) > 0 Then
            Me.RxNeedBoot = True
            HandleBoot = True
            ricevuti = True
        End If
        'give loecal handles in mainframe
        If HandleBoot And Not Me.NoHandleUpload Then
            RaiseEvent GoUp()
        Else
            If HandleBoot Then
                ' FirmwareAvailable with RxNeedBoot asks for an Upload click. FirmwareAvailable
                ' alone shows a wait message. Without firmware the user is told to run the update
                ' procedure.
                If Me.FirmwareAvailable And RxNeedBoot Then
                    WrWarn("POCKET IN ATTESA DI UPLOAD" & ChrW(13) & ChrW(10) & _
                           "Click su <Upload>")
                ElseIf Me.FirmwareAvailable Then
                    WrWarn("...WAIT...")
                Else
                    WrWarn("POCKET IN ATTESA DI UPLOAD" & ChrW(13) & ChrW(10) & _
                           "Eseguire la procedura di aggiornamento")
                End If
            End If
        End If

        Dim flagReset As Boolean = False
        Dim oenne As String
        Dim ienne As Integer
        ienne = InStr(strBuf, "RENLEVIO-GPRS", vbBinaryCompare)
        ' ienne is 1-based, so ienne - 1 is the 0-based start. Example: a marker found at 5 needs
        ' a length of at least 34 and yields characters 4 to 33.
        If ienne > 0 And strBuf.Length >= ienne - 1 + 30 Then
            oenne = strBuf.Substring(ienne - 1, 30)
            WrWarn("RIAVVIO POCKET " & oenne)
            ricevuti = True
        End If

        'aspetto eventuale reset
        Try
            ' Unlike the UTF8 text above, ASCII decoding is used here. If fewer than 31 characters
            ' follow the marker, Substring throws and the inner Catch shows the short warning
            ' instead.
            Dim Str As String = System.Text.Encoding.ASCII.GetString(buf)
            If Str.Contains("GALRETOR") Then
                Try
                    Dim i1 As Integer = InStr(Str, "GALRETOR", vbBinaryCompare)
                    Dim test As String = Str.Substring(i1 - 1, 31)
                    WrWarn("POCKET RESET  " & ChrW(13) & ChrW(10) & test)
                Catch ex As Exception
                    WrWarn("POCKET RESET")
                End Try
            End If

            Select Case Me.caseStatusIO
                Case StatusIO.null
                    If buf.Length > 0 Then
                        stringa = System.Text.Encoding.UTF8.GetString(buf)
                    End If
                    'writing 
                Case StatusIO.waitAckWriteEeprom
                    ' A reply shorter than lAck leaves caseStatusIO unchanged, so the next
                    ' received buffer is checked again in this same state.
                    If buf.Length >= LngMsg.lAck Then
                        ' Bytes 0 and 1 must be 233 and 158 for the buffer to count as the reply,
                        ' and byte 9 must equal 79 for success. A header mismatch still ends the
                        ' wait without any message.
                        If buf(0) = 233 And buf(1) = 158 Then
                            If buf(9) <> 79 Then
                                MsgBox("Scrittura eeprom fallita.  Riprovare.", vbOKOnly, "Attenzione")
                            Else
                                Me.WriteOK = True
                                WrWarn("Scrittura eeprom completata")
                                ' On success the written image becomes the downloaded one, and
                                ' changedEEPROM starts over as a new empty instance.
                                downloadedEEPROM = changedEEPROM
                                changedEEPROM = New clsEEPROM
                            End If
                        End If
                        writeDone = True
                        EnableUpload()
                        caseStatusIO = StatusIO.null
                    End If

                ' Uses the same reply layout as the EEPROM write. The TimerWrParam handler is
                ' detached on failure, on success and on a header mismatch, so that timer stops
                ' calling TimerWrParam_Elapsed after any complete reply.
                Case StatusIO.waitack, StatusIO.waitackWritePar
                    'attendere almeno 14 byte
                    If buf.Length >= LngMsg.lAck Then
                        'se primo byte e secondo vale 233,158 è la risposta
                        If buf(0) = 233 And buf(1) = 158 Then
                            If buf(9) <> 79 Then
                                MsgBox("SCRITTURA FALLITA.  Riprovare.", vbOKOnly, "Attenzione")
                                RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed
                            Else
                                Me.WriteOK = True

                                RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed

                                Dim rc As Integer = MsgBox("SCRITTURA ESEGUITA!" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & _
                                                           "Vuoi salvare i parametri nel database locale?", _
                                                           vbYesNo, "Info")
                                ' Any answer but Yes skips the database save.
                                If rc = MsgBoxResult.Yes Then
                                    downloadedPar = changedPar 'salvo come downloaded
                                    'in tx inserisco EEPROM aggiornata (ma inalterata)
                                    Dim a As New ReadWriteData
                                    ' changedPar is serialized into TxBuf, and that byte image is
                                    ' turned into the text stored in the database.
                                    Dim r As Boolean = a.WriteParameters(changedPar, TxBuf, nDataTx)
                                    Dim parstring As String = Mix.DefaultBytesToString(TxBuf)
                                    'salvo in database
                                    If CloseDB.Invoke Then
                                        If parstring IsNot Nothing Then
                                            Dim cnt2 As New clsOleDB
                                            Dim connstr As String = cnt2.CreateConnOledb(nameDB)
                                            nametab = NTABPAR
                                            Dim primarykey As UInteger = 0
                                            Dim Ident As String = myId.Invoke 'campo testuale
                                            ' The row is looked up by the Ident field. r then
                                            ' chooses between updating the found row by primarykey
                                            ' and inserting a new one.
                                            r = cnt2.CheckReadRecord(connstr, Ident, nametab, primarykey, "Ident")
                                            'imposto indice per modificare o salvare nel db
                                            Dim area As UInteger = 0 'numerico
                                            If myCodeArea.Invoke <> "" Then
                                                ' The code-area text is converted implicitly to
                                                ' UInteger.
                                                area = myCodeArea.Invoke
                                            End If
                                            Dim areaName As String = " "
                                            ' areaName is "-" when the area box is empty, otherwise a
                                            ' single space.
                                            If txtArea.Text = "" Then areaName = "-"

                                            ' Empty text keeps 0. Non-numeric text throws here, as
                                            ' does a non-numeric code area above. The outer Catch
                                            ' then resets caseStatusIO and skips writeDone and
                                            ' EnableUpload.
                                            Dim frequency As Single = 0
                                            If txtFTX1.Text <> "" Then frequency = CSng(txtFTX1.Text)
                                            Dim sernum As Integer = 0
                                            If txtSerialProduct.Text <> "" Then sernum = CInt(txtSerialProduct.Text)
                                            If r Then
                                                cnt2.UpdateRecordPar(connstr, primarykey, nametab, myId.Invoke, myCode.Invoke, areaName, area, frequency, parstring, myNote.Invoke, sernum)
                                            Else
                                                cnt2.InsertNewRecord(connstr, nametab, myId.Invoke, myCode.Invoke, areaName, area, frequency, parstring, myNote.Invoke, sernum)
                                            End If

                                        End If
                                    End If

                                End If

                                ' This message and WriteOK are set whether or not the user chose
                                ' to save.
                                WrWarn("SCRITTURA PARAMETRI TERMINATA." & ChrW(13) & ChrW(10) & _
                                       "...ATTENDERE IL RESET PER RIAVVIO DEL POCKET...")
                                Me.WriteOK = True
                            End If 'end write
                        Else
                            MsgBox("Comando non eseguito!  Riprovare.", vbOKOnly, "Attenzione")
                            RemoveHandler TimerWrParam.Elapsed, AddressOf TimerWrParam_Elapsed

                        End If
                        ' Any reply of at least lAck bytes ends the write wait here, whatever its
                        ' content.
                        writeDone = True
                        EnableUpload()
                        caseStatusIO = StatusIO.null

                    End If

                Case StatusIO.waitEeprom  'lettura eeprom TOOLBUTTON
                    ' Unlike the write states, a buffer shorter than lEep still ends the wait
                    ' below without copying anything or setting ReadOK. EEPROM data is copied from
                    ' offset 14.
                    If buf.Length >= LngMsg.lEep Then
                        ricevuti = CopyEepromToMyObject(buf, downloadedEEPROM, 14)
                        eepromReaded = True
                        WrWarn("Lettura eeprom completata!")
                        ReadOK = True
                    End If
                    readDone = True
                    EnableUpload()
                    caseStatusIO = StatusIO.null

                Case StatusIO.waitparam  'lettura parametri READ BUTTON
                    ' A short buffer also ends this wait, sets connected and skips all parsing.
                    If buf.Length >= LngMsg.lPar Then
                        Dim parCopied As Boolean = False
                        Dim Firm() As Byte
                        ' Firm has 51 elements but only 35 bytes (buf 4 to 38) are copied, so the
                        ' rest stay zero and show up as NUL characters in strFirma. Every fixed
                        ' offset used below, up to index 32, falls inside the copied part.
                        ReDim Firm(50)
                        Me.PocketNew = False
                        ' Only when byte 4 matches is the block searched for "FIRMA". A match here
                        ' without "FIRMA" leaves parCopied False, skips the parameter copy and
                        ' takes the incomplete-parameters path.
                        If buf(4) = 70 Then ' FIRMA PRESENTE
                            Array.Copy(buf, 4, Firm, 0, 35)
                            Dim strFirma As String = System.Text.Encoding.UTF8.GetString(Firm)

                            If InStr(strFirma, "FIRMA", vbBinaryCompare) > 0 Then
                                ' Substring(5) takes everything after the first five characters,
                                ' trailing NULs included. The fixed offsets assume the signature
                                ' layout starts at index 0.
                                WrLabel(lblFirma, "POCKET " & strFirma.Substring(5))
                                WrTextBox(txtVersione, strFirma.Substring(20, 6))

                                WrTextBox(txtVersionProduct, "POCKET " & strFirma.Substring(5))
                                EDisab(txtVersionProduct, False)
                                WrTextBox(txtFwVersion, strFirma.Substring(21, 2))
                                EDisab(txtFwVersion, False)

                                WrTextBox(txtRelease, strFirma.Substring(24, 2))
                                EDisab(txtRelease, False)

                                'aggiorno HWVERSION nello stesso modo
                                WrTextBox(txtHwVersion, strFirma.Substring(31, 2))
                                EDisab(txtHwVersion, False)

                                ' When the signature is present the parameters start at offset 40;
                                ' without it they start at offset 4.
                                parCopied = CopyInMyClass(buf, downloadedPar, 40)
                                PocketNew = True
                            End If
                        Else ' FIRMA ASSENTE
                            parCopied = CopyInMyClass(buf, downloadedPar, 4)
                        End If

                        ReadOK = True
                        ' CopyInMyClass decides the path taken: True fills the tab pages from
                        ' downloadedPar, False shows the incomplete-area warning and sets only the
                        ' version fields.
                        If parCopied Then
                            WrWarn("Lettura completata correttamente!" & ChrW(13) & ChrW(10) & _
                                   "E' POSSIBILE IMPOSTARE NUOVI PARAMETRI OPERATIVI")
                            InitTabPage(downloadedPar)

                        Else
                            WrWarn("Lettura completata!" & ChrW(13) & ChrW(10) & "I PARAMETRI SONO TUTTI DA INIZIALIZZARE!")
                            MsgBox("AREA PARAMETRI INCOMPLETA" & ChrW(13) & ChrW(10) & "IMPOSTARE I VALORI MANCANTI", MsgBoxStyle.Information, "Attenzione")

                            InitVersion(downloadedPar)
                        End If
                    End If
                    readDone = True
                    connected = True
                    EnableUpload()
                    caseStatusIO = StatusIO.null
            End Select
            ' Every buffer, whatever the state, is passed on unchanged with its original flags.
            If evMonitor.IsDisposed = False Then

                RaiseEvent WriteRequest(action, buf, firstchar, addtime, msgrcv)
            End If

            SerialPortLocal.LockReceive = False
        Catch ex As Exception
            SerialPortLocal.LockReceive = False
            ' Any exception in the marker checks or the state branches drops the pending state, so
            ' the operation that was waiting is abandoned.
            caseStatusIO = StatusIO.null
            ' The communication error warning is skipped when BloccoFlash is 255.
            If BloccoFlash <> 255 Then
                WrWarn("Errore di comunicazione")
            End If
        End Try

    End Sub
#End Region

End Class
