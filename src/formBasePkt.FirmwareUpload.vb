Option Explicit On
Imports System.Text
Imports System.Media
Imports System.Threading
Imports System.Runtime.InteropServices

Partial Public Class formBasePkt

#Region "Routin Generiche"

    Private Structure ChkLimit
        Dim min As UInt32
        Dim max As UInt32
    End Structure

    Public Delegate Sub IniV(ByVal myObj As Object)
    Public Delegate Sub TbPg(ByVal myObj As Object)
    Public Delegate Function NotView(ByVal myObj As Object, ByVal YesOrNot As Boolean) As Boolean
    Public Delegate Function WrMyTxt(ByVal myObj As Object, ByVal msg As String) As String
    Public Delegate Sub WrLoc(ByVal msg As String)
    Public Delegate Function RdLoc() As String
    Public Delegate Sub WrLb(ByVal msg As String)
    Public Delegate Function IncrPgb(ByVal myobj As Object, ByVal val As Integer) As Boolean
    Public Delegate Sub InFront(ByVal myobj As Object)
    Public Delegate Function WrDelBkColor(ByVal myObj As Object) As Boolean
    Public Delegate Function CkBool() As Boolean
    Public Delegate Function setMyChk(ByVal myObj As Object, ByVal ck As Boolean) As Boolean
    Public Delegate Sub EnBtn(ByVal btn As Button)
    Public Delegate Sub EnObj(ByVal mobj As TextBox, ByVal E_D As Boolean)
    Public Delegate Sub WrTbAll(ByVal mobj As TextBox, ByVal msg As String)
    Public Delegate Sub WrLblAll(ByVal mobj As Label, ByVal msg As String)
    Public Delegate Sub Enab()
    Public Delegate Sub EnDisPnl(ByVal pnl As Panel, ByVal TrueFalse As Boolean, ByVal mycolor As System.Drawing.Color)
    Public Delegate Sub WriteRequestEventHandler(ByVal action As myGlobal.ActionCOM, ByVal buf() As Byte, ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
#End Region

#Region "Routine Locali sul Controllo della Radio"

#End Region

#Region "Cambio di Tab"

    Public Delegate Sub GoUpEventHandler()
    Public Delegate Sub GoFirstEventHandler()
#End Region

#Region "Gestione HMI"


    Public Enum typeSerial
        locale
        modem

    End Enum
#End Region


#Region "Eventi del Settings"


#End Region

#Region "Parametri EEPROM"

    Public Function DisplayDefaultEeprom() As Boolean
        ' Bret is never assigned, so the result is always False.
        Dim Bret As Boolean
        With defaultEEPROM
            txtp1.Text = .CalibraFRC.ToString
            txtp2.Text = .AdjustTEMP.ToString
            txtp3.Text = .AdjustVBATT.ToString
            txtp4.Text = .OneStepVBATT.ToString
            txtp5.Text = .LowBATT.ToString
            txtp6.Text = .AlertBATT.ToString
            txtp7.Text = .DeadBATT.ToString
            txtp8.Text = .RestoreBATT.ToString
            txtp9.Text = .Prescaler.ToString
            txtp10.Text = .Stocked.ToString
            chkStocK.Checked = True
            txtP11.Text = .SyncSec.ToString
        End With
        Return Bret
    End Function
#End Region

#Region "Eventi dialogo con Pocket"

    Private Sub btnGetApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetApp.Click
        Dim MyExit As Boolean = CommCheck()
        If (MyExit = False) Then Exit Sub
        Dim Bret As Boolean = False
        Dim pathName As String = OpenFile()
        Bret = False
        If pathName = "" Then
            MsgBox("Non è stato selezionato nessun file!")
            Exit Sub
        End If
        btnGetApp.Enabled = False
        btnStartUpLoad.Enabled = False
        txtApp.Text = pathName
        Dim MyStr As String
        Dim i As Integer
        Dim j As Integer
        MyStr = txtApp.Text
        ' This keeps only the text after the last backslash: "C:\fw\app.hex" becomes "app.hex".
        ' CreaBufFirmware refuses to run with txtApp empty, so the name must be set before it is
        ' called.
        i = InStr(MyStr, "\")
        j = i
        If j > 0 Then
            MyStr = MyStr.Substring(i)
            Do
                i = InStr(MyStr, "\")
                If i > 0 Then
                    j = i
                    MyStr = MyStr.Substring(i)
                Else
                    Exit Do
                End If
            Loop
        End If
        txtApp.Text = MyStr
        Bret = False
        Dim myAppDec As String = ""
        If System.IO.File.Exists(pathName) Then
            Dim objReader As New System.IO.StreamReader(pathName)
            myStrFw = ""
            myAppDec = objReader.ReadToEnd()
            objReader.Close()
            Bret = True
        End If
        myStrFw = myNewCr.Decrypt(myAppDec, myKey)
        ' An empty decrypt result is treated the same as a missing file.
        If myStrFw = "" Then Bret = False
        If Bret Then
            lbl_Warning.Text = "FILE APPLICATIVO CARICATO."
        Else
            lbl_Warning.Text = "FILE APPLICATIVO NON VALIDO."
            txtApp.Text = ""
            btnGetApp.Enabled = True
            Exit Sub
        End If
        CreaBufFirmware()
    End Sub

#Region "Firmware Upload"
    Private Sub btnStartUpLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartUpLoad.Click
        Dim MyExit As Boolean = CommCheck()
        If (MyExit = False) Then Exit Sub
        If FirmwareAvailable = False Then
            lbl_Warning.Text = "FIRMWARE NON DISPONIBILE."
            Exit Sub
        End If
        ' Removing the handler before adding it keeps exactly one GoUpload attached after repeated
        ' clicks. RemoveHandler on a handler that is not attached does nothing.
        RemoveHandler GoUp, AddressOf GoUpload
        AddHandler GoUp, AddressOf GoUpload
        NoHandleUpload = False
        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
        AddHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
        ' The watchdog is armed before BOOT is sent. If no reply re-arms it within 4 s,
        ' TimerWrFlash_Elapsed aborts the upload.
        TimerWrFlash.Interval = 4000
        TimerWrFlash.Enabled = True
        BloccoFlash = 0
        lblBlock.Text = ""
        lbl_Warning.Text = "ATTESA PER INIZIARE L'UPLOAD"
        SendSerialMsg("BOOT")
        RqSendBlk = True            ' come da vecchia gestione
        RqSendBootOn = True
        btnGetApp.Enabled = False
        btnStartUpLoad.Enabled = False
        View(ProgressBar1, True)
        View(lblBlock, True)
    End Sub
#Region "Firmware upload specialistico"
    Public Function OpenFile() As String
        Dim strFileName As String = ""
        Dim OFD As OpenFileDialog = New OpenFileDialog
        OFD.Filter = "File Base Applicativo (*.HEX)|*.HEX"
        OFD.FilterIndex = 1
        Dim NameDir As String = System.AppDomain.CurrentDomain.BaseDirectory
        OFD.InitialDirectory = NameDir
        If OFD.ShowDialog() = DialogResult.OK Then
            strFileName = OFD.FileName
        End If
        Return strFileName
    End Function

    Private Sub CreaBufFirmware()       'Controllo File Firmware
        Dim MyBret As Boolean = True
        Dim Num_row As Integer
        Dim Offset As Integer
        lbl_Warning.Text = ""
        FirmwareAvailable = False
        btnGetApp.Enabled = False
        btnStartUpLoad.Enabled = False
        If txtApp.Text = "" Then
            MsgBox("File Applicativo mancante! Eseguire la ricerca.")
            btnGetApp.Enabled = True
            Exit Sub
        End If
        Dim EndUpLoadReg As Integer
        Dim EndOfApp As Integer
        Dim EndSocFwReg As Integer
        Dim UpLoadSocReg As Integer

        Dim MyCnt As Integer = 0
        Offset = 0
        Dim NextSel As Integer  'puntatore di avanzamento all'interno della stringa firmware per il parsing delle righe del fw
        Dim My_Char As Char
        Dim MyStart As Integer  'ultimo offset per lo start
        Dim LenHeader As Integer    'lunghezza della linea di dati, letta da myStrFw
        Dim cntw As Integer    'conteggio su 4 delle scritture flash, iniziali 16 byte di ogni riga
        Dim MyWord As String        'Stringa di selezione della linea, da settare ogni volta in myStrFw
        Dim MyIndex As UInt32   'tipo di riga (fra 4 possibili), trasformato da string a int32
        Dim LastData As Integer
        Dim ReducLen As Integer
        Dim NextSelm1 As Integer
        Dim FirstOffset As Integer
        Dim myEnd As Boolean
        Try

            ' Text of 4096 characters or fewer is no firmware image and is refused.
            If myStrFw.Length > 4096 Then
                ' InStr returns 1-based positions and 0 when the text is not found. Each marker is
                ' searched from the previous one, so the markers must appear in this order. Below,
                ' they serve only as presence checks and to locate the start.
                MyStart = InStr(myStrFw, ":10000000")
                EndUpLoadReg = InStr(MyStart, myStrFw, ":10FFF000")
                FirstOffset = InStr(EndUpLoadReg, myStrFw, ":020000040001")
                FirstOffset = InStr(FirstOffset, myStrFw, ":10000000")
                EndSocFwReg = InStr(FirstOffset, myStrFw, ":10FFF000")
                If EndSocFwReg = 0 Then
                    EndOfApp = InStr(FirstOffset, myStrFw, ":00000001FF")
                Else
                    UpLoadSocReg = InStr(EndSocFwReg, myStrFw, ":020000040002")
                    UpLoadSocReg = InStr(UpLoadSocReg, myStrFw, ":10000000")
                    EndOfApp = InStr(UpLoadSocReg, myStrFw, ":10700000")
                    If EndOfApp = 0 Then EndOfApp = InStr(UpLoadSocReg, myStrFw, ":00000001FF")
                End If
                'After the Reg Upload is the FIrst Offset Setting
                If EndOfApp = 0 Or MyStart = 0 Or EndUpLoadReg = 0 Then
                    lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
                    myStrFw = ""
                    MyBret = False
                    btnGetApp.Enabled = True
                    Exit Sub
                End If
                ' This converts the positions to 0-based for Chars and Substring.
                MyStart = MyStart - 1   'offset dell'intestazione 
                FirstOffset = FirstOffset - 1
                UpLoadSocReg = UpLoadSocReg - 1
                EndUpLoadReg = EndUpLoadReg - 1
                EndSocFwReg = EndSocFwReg - 1
                EndOfApp = EndOfApp - 1

                ' Every byte starts as 0xFF. The padding after the file data stays 0xFF, and
                ' SendBlock treats a block that is all 0xFF as empty.
                For Num_row = 0 To BufFirmware.Length - 1   'preset del firmware target
                    BufFirmware(Num_row) = &HFF
                Next
                Num_row = 0
                NextSel = MyStart
                myEnd = False
                Do  'inserimento dati firmware dal file .hex all'interno della copia locale (non  Static) ovvero BufFirmware 
                    ' A record starts with ':' and holds 2 hex digits of byte count, which must be
                    ' 10 hex, then 4 of address and 2 of type, which must be 00. Any other count
                    ' or type rejects the whole file.
                    My_Char = myStrFw.Chars(NextSel)
                    If My_Char = ":" Then   'carattere iniziale della riga 
                        NextSel = NextSel + 1
                        MyWord = myStrFw.Substring(NextSel, 2)
                        MyIndex = Convert.ToInt32(MyWord, 16)
                        NextSel = NextSel + 2
                        If MyIndex = &H10 Then  'tipo di riga, nel caso il byte sia 10, processo la riga
                            MyWord = myStrFw.Substring(NextSel, 4)
                            LastData = Convert.ToInt32(MyWord, 16) \ 2
                            NextSel = NextSel + 4
                            MyWord = myStrFw.Substring(NextSel, 2)
                            LenHeader = Convert.ToInt32(MyWord, 16)
                            NextSel = NextSel + 2
                            If LenHeader = 0 Then
                                cntw = 0
                                ' Each of the 4 passes stores three bytes and steps over the
                                ' fourth, because the last step advances NextSel by 4 instead of
                                ' 2. A 16-byte record therefore puts 12 bytes into BufFirmware,
                                ' and MyCnt grows by 3 per pass to stay equal to Num_row.
                                Do  'dentro la do; inserimento dati firmware all'interno di BufFirmware, ciclo interno per salto di linea ogni 4 scritture (16 caratt)
                                    MyWord = myStrFw.Substring(NextSel, 2)
                                    BufFirmware(Num_row) = Convert.ToInt32(MyWord, 16)
                                    NextSel = NextSel + 2
                                    Num_row = Num_row + 1
                                    MyWord = myStrFw.Substring(NextSel, 2)
                                    BufFirmware(Num_row) = Convert.ToInt32(MyWord, 16)
                                    NextSel = NextSel + 2
                                    Num_row = Num_row + 1
                                    MyWord = myStrFw.Substring(NextSel, 2)
                                    BufFirmware(Num_row) = Convert.ToInt32(MyWord, 16)
                                    NextSel = NextSel + 4
                                    Num_row = Num_row + 1
                                    MyCnt = MyCnt + 3
                                    cntw = cntw + 1
                                Loop Until cntw > 3
                            Else
                                lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA."
                                myStrFw = ""
                                MyBret = False
                                btnGetApp.Enabled = True
                                Exit Sub
                            End If

                            ' InStr is 1-based and NextSel is 0-based, so the search starts one
                            ' character early and the - 1 below converts back. Records that do not
                            ' start with ":10" are stepped over by this jump. Parsing stops only
                            ' when no further ":10" is found.
                            NextSelm1 = InStr(NextSel, myStrFw, ":10")
                            If NextSelm1 = 0 Then
                                myEnd = True
                            End If
                            NextSelm1 = NextSelm1 - 1
                            NextSel = NextSelm1
                        Else

                            lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
                            myStrFw = ""
                            MyBret = False

                            btnGetApp.Enabled = True
                            Exit Sub
                        End If
                    End If
                Loop Until myEnd = True

            Else
                lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
                myStrFw = ""
                MyBret = False
                btnGetApp.Enabled = True
                Exit Sub
            End If
            ReducLen = Offset

            LastData = Num_row
            ' This pads the byte count up to whole 1536-byte blocks. With 4000 bytes: 4000 mod
            ' 1536 = 928, 1536 - 928 = 608, MyCnt = 4608, lastBlock = 3. A count that is already a
            ' multiple gets a full 1536 added: 3072 gives 4608.
            Offset = LastData Mod 1536  '1536= len(blocco uploadamenbto SoC)
            Offset = 1536 - Offset
            MyCnt = MyCnt + Offset
            lastBlock = MyCnt \ 1536
            ' The bar counts blocks from 0, so its maximum is lastBlock - 1.
            ProgressBar1.Maximum = (MyCnt \ 1536) - 1
            FirmwareAvailable = True
        Catch ex As Exception
            lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA"
            btnGetApp.Enabled = True
            Exit Sub
        End Try
        Dim R As Integer = MyCnt Mod 1536
        ' The block count must stay below nBFLASH.
        If (R <> 0) Or ((MyCnt \ 1536) >= nBFLASH) Then                     'Se il resto è 0 allora il numero di blocchi è compatibile con upload da seriale
            lbl_Warning.Text = "FORMATO FILE NON VALIDO. OPERAZIONE ANNULLATA."
            FirmwareAvailable = False
            btnGetApp.Enabled = True

        Else
            lbl_Warning.Text = "FILE PER UPLOAD PRONTO." & vbNewLine & "Click su <Upload> per attivare la procedura"
            FirmwareAvailable = True
            btnGetApp.Enabled = True
            btnStartUpLoad.Enabled = True
        End If
    End Sub

    Private Sub GoUpload()  'In ascolto dello stato di BOOT e stati successivi (ACK, NACK)
        ' The flags are checked in this priority order, and one GoUp event handles only the first
        ' flag found set.
        If RxAckBoot Then
            RxAckBoot = False
            If RqSendBlk Then
                WrWarn("UPLOAD IN CORSO" & vbNewLine & "...attendere...")
                ' The retry count is reset on every ACK, so only three NACKs in a row without an
                ' ACK between them abort the upload.
                retry = 3
                SendBlock()
            End If
        ElseIf RxNACKBoot Then
            RxNACKBoot = False
            If RqSendBlk Then
                WrWarn("NACK!  .. retry ..")
                ' A NACK resends the block last sent. With BloccoFlash at 0 or 1 there is neither
                ' a resend nor an abort, and the watchdog timer decides instead.
                If BloccoFlash > 1 Then
                    If (retry > 0) Then
                        retry = retry - 1
                        BloccoFlash = sentBlock
                        SendBlock()
                    Else
                        RqSendBlk = False
                        RqSendBootOn = False
                        RemoveHandler GoUp, AddressOf GoUpload          'Rimozione collegamento della procedura ad evento  
                        NoHandleUpload = True
                        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
                        WrWarn("PROBLEMI DURANTE L'UPLOAD. PROCEDURA INTERROTTA!")
                        myEnabButt.Invoke(btnGetApp)
                        myEnabButt.Invoke(btnStartUpLoad)
                        View(ProgressBar1, False)
                        View(lblBlock, False)
                    End If
                End If
            End If
        ElseIf RxBoot Then
            'Ricevuta check seriale che segnala RADIO in BOOT: da qui può partire l'upload
            RxBoot = False
            EnabDisabPanel(PanelUpLoad, True, System.Drawing.Color.WhiteSmoke)
            If RqSendBootOn Then 'Se la richiesta di BOOT non è nota, non si procede: messaggio pre-boot
                SendSerialMsg("BOOTON")
                RaiseEvent GoFirst()            'Evento per partire con l'attesa della risposta BOOT ON e lo start dell'upload
            End If
        ElseIf RxNeedBoot Then
            RxNeedBoot = False
            EnabDisabPanel(PanelUpLoad, True, System.Drawing.Color.WhiteSmoke)
            If FirmwareAvailable Then   'Se il firmware è disponibile
                If RqSendBootOn Then      'Se il boot è EXPLICIT richiesto, invio del comando a POCKET per partire con il BOOT
                    SendSerialMsg("BOOTON")
                    RaiseEvent GoFirst()     'Evento per partire con l'attesa della risposta BOOT ON e lo start dell'upload
                Else    'Gia in boot quindi si parte dall'ACK di BOOT ON
                    RaiseEvent GoFirst()     'Evento per partire con l'attesa della risposta BOOT ON e lo start dell'upload
                End If
            Else
                WrWarn("FIRMWARE POCKET ERRATO." & vbNewLine & "Eseguire le procedure di aggiornamento")
            End If
        End If
    End Sub

    ''' <summary>
    ''' WriteLine appends the port's NewLine to msg. Send errors are swallowed, so a lost command
    ''' shows up only as a watchdog timeout.
    ''' </summary>
    Private Sub SendSerialMsg(ByVal msg As String)     'Invio singolo comando di boot dalla seriale LOCALE 
        Dim MsgStr(0 To msg.Length - 1) As Byte
        Mix.DefaultStringToByte(msg, MsgStr)

        Try                 'Tentativo di invio dati sia su USB sia eventualmente sul monitor
            If Not evMonitor.IsDisposed Then
                RaiseEvent WriteRequest(myGlobal.ActionCOM.Append, MsgStr, False, True, False)
            End If
            SerialPortLocal.WriteLine(msg)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The upload restarts from block 0.
    ''' </summary>
    Private Sub SendFirstBlock()                            'Partenza uplod: preset dell'indice blocco e invio 
        BloccoFlash = 0
        WrLbl(BloccoFlash.ToString)
        SendBlock()
    End Sub

    ''' <summary>
    ''' This detaches GoUpload and the watchdog handler, so late replies from the radio no longer
    ''' drive the upload.
    ''' </summary>
    Private Sub RestoreDefault()                            'Ripristino valori di boot
        RqSendBlk = False
        RqSendBootOn = False
        RemoveHandler GoUp, AddressOf GoUpload              'Rimozione collegamento della procedura ad evento  
        NoHandleUpload = True
        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
        myEnabButt.Invoke(btnGetApp)
        myEnabButt.Invoke(btnStartUpLoad)
        View(ProgressBar1, False)
        View(lblBlock, False)
    End Sub

    Private Sub SendBlock()
        Dim xcrc32 As UInt32                                'variabile per check crc32
        Dim uploadFW() As Byte                              'Buffer di upload su porta seriale locale
        Dim Myend As Boolean
        Dim myIndx As Integer                               'puntatore ad array
        Dim usbOk As Boolean = False                           'varibile per verificare la connessione con computer  tramite USB
        Dim MyCrc() As Byte                                 'crc32 su 4 byte
        Try
            usbOk = CommCheck()                             'controllo sulla connessione USB attiva 
            If usbOk = False Then                           'messaggio di connesione mancante per upload firmware
                WrWarn("MANCA IL COLLEGAMENTO USB." & vbNewLine & "PROCEDURA DI UPLOAD INTERROTTA")
                RestoreDefault()                            'Ripristino dei valori di default per la procedura di upload
                Exit Sub
            End If
            Myend = False                                   'flag di fine trasmissione
            ReDim uploadFW(0 To 2000)
            TimerWrFlash.Interval = 4000
            '----------------------------------------------ciclo per copiare dati code in buffer PC-----flash board
            Do While Myend = False
                myIndx = 0                                  'puntatore ad array
                ' Each call first scans the block at BloccoFlash. A block of all 0xFF bytes is
                ' skipped by moving to the next index and scanning again, so erased regions are
                ' never sent. The scan stops at the first block holding any other byte.
                Do
                    'Parte dei dati, da riga 6 in poi: dati burn a flash
                    uploadFW(6 + myIndx) = BufFirmware(myIndx + (BloccoFlash * 1536))   'i 1536 sono i byte firmware da mandare per blocco
                    If uploadFW(6 + myIndx) <> &HFF Then Myend = True
                    ' Every data byte is XORed with the block index + 1 and then inverted. The
                    ' receiver must undo both steps in the same order, so the frame header and the
                    ' CRC carry the encoded bytes, not the raw ones.
                    uploadFW(6 + myIndx) = uploadFW(6 + myIndx) Xor (BloccoFlash + 1)   'La X è per la sicurezza contro il burn di malware
                    uploadFW(6 + myIndx) = Not uploadFW(6 + myIndx)                     'The complement is for error check on receiver side    
                    myIndx = myIndx + 1
                Loop Until myIndx > 1535                    'Smaller data packets (1536) to let time to the MCU to write in FLAsh
                ' An empty block is stepped over in the same order as a sent one, so block 8 still
                ' follows the last block.
                If Myend = False Then NextBlock()
                'Controllo per l'avanzamento della progressbar in fase di caricamento
                If BloccoFlash = lastBlock - 1 Then
                    RefrProgBar(ProgressBar1, lastBlock)
                ElseIf BloccoFlash < (lastBlock - 1) Then
                    RefrProgBar(ProgressBar1, increment)
                End If
                If BloccoFlash > lastBlock - 1 Then     'Caso terminale di tutti i blocchi inviati
                    ' This is the closing frame. It uses the same header but with byte 3 set to 0
                    ' and index 0xFF, followed by the CRC32 of those 6 bytes, 10 bytes in all.
                    BloccoFlash = &HFF
                    uploadFW(0) = &H40                  'invio crc checksum sui caratteri inviati per il blocco meta
                    uploadFW(1) = &H23                  'invio crc checksum sui caratteri inviati per il blocco meta
                    uploadFW(2) = &H6
                    uploadFW(3) = 0
                    uploadFW(4) = &H46                  'antepenulmo byte dell'indice di verifica
                    uploadFW(5) = &HFF
                    xcrc32 = ReadWriteData.ComputeChecksum(uploadFW, 6)   'calcolo convenzionale di crc32
                    MyCrc = BitConverter.GetBytes(xcrc32)
                    For myIndx = 0 To MyCrc.Length - 1
                        uploadFW(6 + myIndx) = MyCrc(myIndx)    'invio 4 byte di crc32 sui primi verificati.
                    Next
                    SerialPortLocal.WriteToComPort(uploadFW, 10)
                    RqSendBlk = False
                    WrWarn("UPLOAD TERMINATO" & vbNewLine & "ATTENDERE IL RIAVVIO DEL POCKET")
                    RestoreDefault()
                    Exit Sub                                'Uscita della procedura per prossimo intervento sul ROUTER
                End If
            Loop
            'a mycrc() array di crc verifica dei dati trasmessi su seriale..
            For myIndx = 0 To 1535
                uploadFW(6 + myIndx) = BufFirmware(myIndx + (BloccoFlash * 1536))
                uploadFW(6 + myIndx) = uploadFW(6 + myIndx) Xor (BloccoFlash + 1)
                uploadFW(6 + myIndx) = Not uploadFW(6 + myIndx)
            Next
            'account for bootmode e order number
            uploadFW(0) = &H40                              'order number, sempre 0x40.
            uploadFW(1) = &H23
            uploadFW(2) = &H6
            uploadFW(3) = &H6
            uploadFW(4) = &H46
            uploadFW(5) = BloccoFlash
            xcrc32 = ReadWriteData.ComputeChecksum(uploadFW, 6 + 1536)
            ' BitConverter uses machine byte order, so on x86/x64 Windows the CRC goes out low
            ' byte first.
            MyCrc = BitConverter.GetBytes(xcrc32)
            For myIndx = 0 To (MyCrc.Length - 1)
                uploadFW(6 + 1536 + myIndx) = MyCrc(myIndx) 'dopo i dati (1536 di firmware), metti il CRC32 calcolato.
            Next
            ' This trims the 2001-byte work buffer to exactly the 1546 bytes of the frame.
            ReDim Preserve uploadFW(0 To 6 + 1536 + 3)
            ' For System.Timers.Timer, setting Interval while the timer is enabled restarts the
            ' count. Each send therefore re-arms the watchdog: 12 s to wait for the reply to a
            ' data block, 4 s before one.
            TimerWrFlash.Interval = 12000
            SerialPortLocal.WriteToComPort(uploadFW, 6 + 1536 + 4)      'Invio del singolo blocco dati a seriale.
            sentBlock = BloccoFlash
            NextBlock()
            ' The label shows the index of the next block to send, not the one just sent.
            WrLbl(BloccoFlash.ToString)
        Catch ex As Exception
            WrWarn("OPERAZIONE ANNULLATA PER PROBLEMI DI CARICAMENTO FW.")
            RestoreDefault()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Blocks are not sent in index order. After 4 the index jumps to 9 and runs up to
    ''' lastBlock - 1. On reaching lastBlock it goes back to 8, and after 8 it becomes lastBlock,
    ''' which ends the upload on the next call. With lastBlock = 12 the order is 0, 1, 2, 3, 4, 9,
    ''' 10, 11, 8. Blocks 5 to 7 are never sent.
    ''' </summary>
    Private Sub NextBlock()
        If BloccoFlash = 8 Then
            BloccoFlash = lastBlock
        Else
            BloccoFlash = BloccoFlash + 1
            If BloccoFlash > 4 And BloccoFlash < 8 Then BloccoFlash = 9
            If BloccoFlash = lastBlock Then BloccoFlash = 8
        End If
    End Sub

    ''' <summary>
    ''' This runs when no reply re-armed the watchdog in time. It tears down the upload state the
    ''' same way RestoreDefault does.
    ''' </summary>
    Private Sub TimerWrFlash_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        myEnabButt.Invoke(btnGetApp)
        WrWarn("PROBLEMI DURANTE UPLOAD FIRMWARE!")
        RemoveHandler TimerWrFlash.Elapsed, AddressOf TimerWrFlash_Elapsed
        View(ProgressBar1, False)
        View(lblBlock, False)
        myEnabButt.Invoke(btnGetApp)
        myEnabButt.Invoke(btnStartUpLoad)
        RqSendBlk = False
        RqSendBootOn = False
        RemoveHandler GoUp, AddressOf GoUpload
        NoHandleUpload = True
    End Sub
#End Region

#End Region

#End Region

#Region "Gestione Eventi"

    Private Sub cbModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbModel.SelectedIndexChanged
        ' StopRecursive keeps the model change from re-entering this handler while defaultPar is
        ' updated.
        If StopRecursive Then Exit Sub
        StopRecursive = True
        Dim treeIndex As Integer = cbModel.SelectedIndex
        With defaultPar
            .MODEL = treeIndex
        End With
        StopRecursive = False
        ' 0xFF in modelArray means the model has no band. The band combo is then left as it is.
        If modelArray(treeIndex) <> &HFF Then
            cbPower.Enabled = True
            cbBanda.SelectedIndex = modelArray(treeIndex)
        End If
        txtDevice.Text = cbModel.Items.Item(treeIndex).ToString
    End Sub

    Private Sub GroupBox15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox15.Enter
    End Sub

    Private Sub GroupBox12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCheckLed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckLed.Click

        AboutBox2.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        AboutBox3.ShowDialog()
    End Sub

    ''' <summary>
    ''' "Apri Monitor": shows the serial monitor, made again when it was closed.
    ''' </summary>
    Private Sub tsmnu_openMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmnu_openMonitor.Click
        If evMonitor.IsDisposed Then
            evMonitor = New formSerialMonitor
            AddHandler evMonitor.SendToBase, AddressOf DataFromMonitor
        End If
        evMonitor.Show()
        evMonitor.WindowState = FormWindowState.Normal
        evMonitor.BringToFront()
    End Sub

    Private Sub btnCloseProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseProgram.Click
        Me.Close()
    End Sub
#End Region
    Private Sub pictureOff_Local_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureOff_Local.Click, pictureOn_Local.Click
        SetSerialParam(typeSerial.locale, SerialPortLocal)
    End Sub

    Private Sub rbManGround_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbManGround.CheckedChanged
        ' Only the first assignment depends on Checked. The two after it run on every change,
        ' including when this button is cleared.
        If rbManGround.Checked = True Then txtTimeLock.Enabled = False
        txtTimeInclination.Enabled = True
        txtAngle.Enabled = True
    End Sub

    Private Sub rbManLock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbManLock.CheckedChanged
        If rbManLock.Checked = True Then txtTimeLock.Enabled = True
        txtTimeInclination.Enabled = False
        txtAngle.Enabled = False
    End Sub

    Private Sub rbNoControl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNoControl.CheckedChanged
        If rbNoControl.Checked = True Then
            txtAngle.Enabled = False
            txtTimeInclination.Enabled = False
            txtTimeLock.Enabled = False
        End If
    End Sub

    Private Sub chkCripto_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCripto.CheckedChanged
        If chkCripto.Checked = True Then
            txtRange.Text = "Range ammesso: 1 .. 9999"
            txtCodeRete.Enabled = True
        Else
            txtRange.Text = "Range ammesso: 1 .. 1023"
            txtCodeRete.Enabled = False

            ' Without encryption the code must be 1..1023, so a larger value falls back to 1.
            If Val(txtCode.Text) > 1023 Then
                txtCode.Text = "1"
            End If
        End If
    End Sub


#Region "Parte Monitor HyperTerminal"

    ''' <summary>
    ''' This handles a double-click despite its name. The field is cleared whatever was typed, and
    ''' the myDEBUG test adds the tab page only once.
    ''' </summary>
    Private Sub txtMyPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMyPassword.DoubleClick
        If txtMyPassword.Text = "<DEBUG_PASSWORD>" Then
            If myDEBUG = False Then
                myDEBUG = True
                Product = True
                TabControl1.TabPages.Add(TabPage10)     'Test-Diagonstic
                tsmnu_openMonitor.Visible = True

            End If
        End If
        txtMyPassword.Text = ""
    End Sub
#End Region
#Region "Invisibile Routine"
    Private Sub EDisab(ByVal mobj As TextBox, ByVal E_D As Boolean)
        ' Callers on non-UI threads are marshalled to the control's thread. Invoke blocks until
        ' the UI thread has run the update.
        If mobj.InvokeRequired Then
            Dim d As New EnObj(AddressOf EDisab)
            mobj.Invoke(d, New Object() {mobj, E_D})
        Else
            mobj.Enabled = E_D
        End If
    End Sub

    Private Sub WrLbl(ByVal msg As String)
        If lblBlock.InvokeRequired Then
            Dim d As New WrLb(AddressOf WrLbl)
            lblBlock.Invoke(d, New Object() {msg})
        Else
            lblBlock.Text = msg
        End If
    End Sub
    Public Sub WrLabel(ByVal mobj As Label, ByVal msg As String)
        If mobj.InvokeRequired Then
            Dim d As New WrLblAll(AddressOf WrLabel)
            mobj.Invoke(d, New Object() {mobj, msg})
        Else
            mobj.Text = msg
        End If
    End Sub
    Private Sub WrTextBox(ByVal mobj As TextBox, ByVal msg As String)
        If mobj.InvokeRequired Then
            Dim d As New WrTbAll(AddressOf WrTextBox)
            mobj.Invoke(d, New Object() {mobj, msg})
        Else
            mobj.Text = msg
        End If
    End Sub

#End Region
    Private Sub EnabDisabPanel(ByVal myPnl As Panel, ByVal TrueFalse As Boolean, ByVal mycolor As System.Drawing.Color)

        ' This is marshalled like EDisab, so panel state can be changed from serial or timer
        ' callbacks.
        If myPnl.InvokeRequired Then
            Dim d As New EnDisPnl(AddressOf EnabDisabPanel)
            myPnl.Invoke(d, New Object() {myPnl, TrueFalse, mycolor})
        Else
            myPnl.Enabled = TrueFalse
            myPnl.BackColor = mycolor
        End If
    End Sub

End Class
