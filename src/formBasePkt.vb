Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class formBasePkt

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents btnGetApp As System.Windows.Forms.Button
    Friend WithEvents txtApp As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents btnStartUpLoad As System.Windows.Forms.Button
    Friend WithEvents btnStopUpload As System.Windows.Forms.Button
    Friend WithEvents txtMyPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblFirma As System.Windows.Forms.Label

#Region "Variabili standard"

    ''' <summary>The administrator password, from the program's settings (GalreTor.exe.config).</summary>
    Public Shared ReadOnly Password As String = My.Settings.Password
    Private Const oneSecond As Integer = 1000

#End Region

#Region "Variabili float"

#End Region

#Region "FORM VARIABLE-PUBLIC"
    'Variabile interne pubbliche
    ''' <summary>
    ''' A CultureInfo field starts as Nothing and holds no culture until one is assigned.
    ''' </summary>
    Private culture As System.Globalization.CultureInfo
#End Region

#Region "EVENTI PUBBLICI DI FORM"
    ''' <summary>
    ''' RaiseEvent on an event with no subscribers does nothing, so raising WriteRequest is harmless
    ''' when no handler is attached. Handlers run synchronously on the raising thread, before
    ''' RaiseEvent returns.
    ''' </summary>
    Public Event WriteRequest As WriteRequestEventHandler
#End Region

    Private nametab As String

#Region "Variabili member"

    'Definisco le variazioni dell'interfaccia con i-radio
    Private SerialPortGsm As clsComPort

    'gestione COM1 (input)
    ''' <summary>
    ''' The local-port group and the modem group mirror each other field for field. A setting added
    ''' for one port should get its counterpart in the other group so the two stay in step.
    ''' </summary>
    Private saveLocalPortOpen As Boolean
    ''' <summary>
    ''' The saved startup flags start False for both ports until they are set.
    ''' </summary>
    Private savedStartupLocal As Boolean

    'gestione COM2 (modem)
    Private saveModemPortOpen As Boolean
    Private savedStartupGsm As Boolean

    Private separator As Integer        'separatore per il campo enable della stringa dei parametri
    'Nuova gestione delle selezioni dei limiti
    Private Const nMODEL As Integer = 16

    Private Const MAXITEM As Integer = 10000 'Costante massima che un item (contatore) può raggiungere

    Private Const nBFLASH As Integer = 128     ' // necessario per flash

    Private myStrFw As String
#End Region

#Region "Gestione BOOTLOADER"
    ''' <summary>
    ''' Like WriteRequest, raising GoUp or GoFirst with no subscriber does nothing, and any handler
    ''' runs before RaiseEvent returns.
    ''' </summary>
    Public Event GoUp As GoUpEventHandler               '// added standard
    Public Event GoFirst As GoFirstEventHandler         '// added standard

#End Region
End Class
