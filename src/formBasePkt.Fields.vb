' Holds the state shared by the members of this partial form: serial settings kept separately for
' a local port and a modem, default, downloaded and changed copies of the parameters and of the
' EEPROM image, four timers, connection and read/write flags, and the state of a block-by-block
' firmware upload. Every field is built by its initializer when the form is constructed, before
' the constructor body calls InitializeComponent. Dispose releases the designer's components and
' then always hands over to the base class.
Option Explicit On 

Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Threading
Imports System.ComponentModel


Partial Public Class formBasePkt

    'Richiesto da Progettazione Windows Form

#Region " Define "

    Public myDEBUG As Boolean = False
    Public Product As Boolean = False
    ''' <summary>
    ''' Password is a Shared field, set before any instance exists.
    ''' </summary>
    Public UserName As String = Password

    '******************************
    '******************************

    Private PocketNew As Boolean = False
    Public myF As New Frequenze
    Private StopRecursive As Boolean = False
    ' String in Lingua localizzata standard
    Private ListaToni() As String = {"Nessuno", "67", "71,9", "74,4", "77", "79,7", "82,5", "85,4", "88,5", "91,5", "94,8", "97,4", "100", "103,5", "107,2", "110,9", "114,8", "118,8", "123", "127,3", "131,8", "136,5", "141,3", "146,2", "151,4", "156,7", "162,2", "167,9", "173,8", "179,9", "186,2", "192,8", "203,5", "206,5", "210,7", "218,1", "225,7", "233,6", "241,8", "250,3"}
    ''' <summary>
    ''' Index 0 means no input, so index n names input n for n from 1 to 8.
    ''' </summary>
    Private ListaInput() As String = {"Nessuno", "Ingresso n° 1", "Ingresso n° 2", "Ingresso n° 3", "Ingresso n° 4", "Ingresso n° 5", "Ingresso n° 6", "Ingresso n° 7", "Ingresso n° 8"}
    ''' <summary>
    ''' Four entries, so a valid index runs from 0 to 3.
    ''' </summary>
    Private ListaStati() As String = {"Solo su richiesta", "Solo variazioni in ON", "Solo variazioni in OFF", "Tutte le variazioni"}
    Private WarnVhfUhf As String = "Banda predisposta per frequenze in concessione, utilizzabile nel rispetto dei vincoli stabiliti dalla concessione di utilizzo rilasciata dagli enti preposti."
    Private Warn169 As String = "Banda di frequenze libere, condivise con altri utenti, nel rispetto dei limiti di potenza (500mW) e del tempo di occupazione del canale (< 1%) stabiliti dalla normativa."
    Private Warn433 As String = "Banda di frequenze libere, condivise con altri utenti, nel rispetto dei limiti di potenza (10mW) e del tempo di occupazione del canale (< 10%) stabiliti dalla normativa."
    Private Warn436 As String = "Banda di frequenze condivise con altri utenti, utilizzabile con pagamento di un canone annuale, nel rispetto dei limiti di potenza massima di 500 mW stabiliti dalla normativa."
    Private Warn869 As String = "Banda di frequenze libere, condivise con altri utenti, nel rispetto dei limiti di potenza (500mW) e del tempo di occupazione del canale (< 10%) stabiliti dalla normativa."

    ''' <summary>
    ''' A VB array bound is the last index, so this buffer holds 1101 bytes, indices 0 to 1100.
    ''' </summary>
    Public TxBuf(1100) As Byte
    Public nDataTx As Integer = 0
    Public myLanguage As String = ""

#End Region

#Region " Class "

    ''' <summary>
    ''' Each WithEvents form exists as soon as the host does, so any Handles clause on these fields
    ''' is wired from the start.
    ''' </summary>
    Private WithEvents evSchema As New formSchema
    Private WithEvents evMonitor As New formSerialMonitor
    Private WithEvents evMyComSetting As New formPortSetting
    Private WithEvents evDB As New formHandleDB(nameDB, nametab)
    Private WithEvents evArea As New formArea

#End Region

#Region " 'Variable - Com port' "

    Private SerialPortLocal As New clsComPort

    ''' <summary>
    ''' The local port and the modem keep separate, parallel settings, each starting at 19200 bit/s
    ''' with no handshake and no port name.
    ''' </summary>
    Private saveLocalBitRate As Integer = 19200
    Private saveLocalHandshake As IO.Ports.Handshake = IO.Ports.Handshake.None
    Private saveLocalPortName As String = ""
    Private saveOldLocalPort As String = ""

    Private saveModemBitRate As Integer = 19200
    Private saveModemHandshake As IO.Ports.Handshake = IO.Ports.Handshake.None
    Private saveModemPortName As String = ""
    Private saveOldModemPort As String = ""

#End Region

#Region " 'Variabili condivise' "

    Private defaultPar As New Parametri
    Private downloadedPar As New Parametri
    Private changedPar As New Parametri
    ''' <summary>The parameters InitTabPage last showed; InitcbSwitch maps the inputs from them and Annulla shows them again.</summary>
    Private shownPar As Parametri = downloadedPar

    Private downloadedEEPROM As New clsEEPROM
    Private defaultEEPROM As New clsEEPROM
    Private changedEEPROM As New clsEEPROM

    Private Mix As New clsGeneral

    Private caseStatusIO As Integer = 0

    ''' <summary>
    ''' A System.Timers.Timer raises Elapsed on a thread-pool thread unless its SynchronizingObject
    ''' is set, so handlers run apart from the UI thread.
    ''' </summary>
    Private TimerTORead As New System.Timers.Timer
    Private TimerWrFlash As New System.Timers.Timer
    Private TimerWrParam As New System.Timers.Timer
    Private TimerTOPanel As New System.Timers.Timer

    Private connected As Boolean = False
    Private readDone As Boolean = False
    Private writeDone As Boolean = False

    Public ReadOK As Boolean = False
    Public WriteOK As Boolean = False

    Private remote As Boolean = False
    Private localComOpen As Boolean = False

    Private eepromReaded As Boolean = False
    Private parFlashReaded As Boolean = False

    Private CancelTab As Boolean = False

#End Region

#Region " 'Variable - Form generale' "

    Private defaultTextColor As Color = Color.MidnightBlue
    Private defaultTextErrorColor As Color = Color.Red
    ''' <summary>
    ''' A list of Object rather than of Control, so any kind of item can be added.
    ''' </summary>
    Private listTextError As New List(Of Object)

    Private ControlLocked As Boolean = False

#End Region

#Region " 'Variable - Form configurazione/programmazione pocket' "

    ''' <summary>
    ''' Bounds are inclusive, so this holds 11 flags and the next holds 16 bytes.
    ''' </summary>
    Private enabArray(0 To 10) As Boolean
    Private modelArray(0 To 15) As Byte

    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so Length is 0 and a For Each over it runs no
    ''' iterations.
    ''' </summary>
    Private ChkObjLimit() As ChkLimit = {}

    ''' <summary>
    ''' Each delegate is bound to this instance's method when the form is built, so calling the
    ''' delegate runs that method on this form.
    ''' </summary>
    Private myCode As New RdLoc(AddressOf ReadCode)
    Private myId As New RdLoc(AddressOf ReadIdent)
    Private myCodeArea As New RdLoc(AddressOf ReadCodeArea)
    Private myNote As New RdLoc(AddressOf ReadNote)
    Private myEnabButt As New EnBtn(AddressOf EnableBtn)

    Private CloseDB As New CkBool(AddressOf CloseFormDb)

    Private clbChannelsProtect As Boolean = False
    Private evidenceColor As Color = Color.Khaki
    Private defaultColor As Color = System.Drawing.Color.Transparent

#End Region

#Region " 'Variable - Flash programmer' "

    ''' <summary>
    ''' Declared As Object, so the initial 0 is a boxed Integer and later operations on it are
    ''' late-bound.
    ''' </summary>
    Private BloccoFlash As Object = 0
    ''' <summary>The block last sent, which a NACK sends again.</summary>
    Private sentBlock As Object = 0
    ''' <summary>
    ''' nBFLASH is a constant, already resolved here, so this starts at 128.
    ''' </summary>
    Private lastBlock As Integer = nBFLASH
    ''' <summary>
    ''' 200001 bytes, indices 0 to 200000.
    ''' </summary>
    Dim bufFirmware(0 To 200000) As Byte
    Private FirmwareAvailable As Boolean = False
    Dim myNewCr As New CryptDecrypt
    Dim myKey As String = "FIRMWARE_KEY_PLACEHOLDER"

    Private RqSendBlk As Boolean = False
    ''' <summary>
    ''' As Object, the False stored here is a boxed Boolean, not a typed flag.
    ''' </summary>
    Private RqSendBootOn As Object = False
    Private RxAckBoot As Boolean = False
    Private RxNACKBoot As Boolean = False
    Private RxBoot As Boolean = False
    Private RxNeedBoot As Boolean = False
    Private NoHandleUpload As Boolean = False

    ''' <summary>
    ''' Starts at 0, while increment starts at 1.
    ''' </summary>
    Private retry As Integer = 0
    Private increment As Integer = 1

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even when disposing the components throws.
        Try
            ' On the finalizer path disposing is False, and managed components are left alone.
            ' components is Nothing when the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
