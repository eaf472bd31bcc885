Option Strict On
Imports System.Windows.Forms
Imports System.IO.Ports

Public Class formPortSetting
    ''' <summary>
    ''' Eleven entries, indices 0 to 10, one for each rate filled in below.
    ''' </summary>
    Dim bitRates(10) As Integer
    Dim myP As clsComPort

    Private oldBitRateIndex, oldHandshakeIndex As Integer
    Private oldPortName As String
    Private currentPortOpen As String = ""
    Private _typeCom As Integer

    'Form Constructor
    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'This routine initializes a list of acceptable bit rates, and fills
        'the bit rate combo box with them.
        InitializePortSettings()
    End Sub

    Private Sub InitializePortSettings()

        'Add allowed bit rates to bit rate comboBox object on Port Setting form
        bitRates(0) = 300
        bitRates(1) = 600
        bitRates(2) = 1200
        bitRates(3) = 2400
        bitRates(4) = 9600
        bitRates(5) = 14400
        bitRates(6) = 19200
        bitRates(7) = 38400
        bitRates(8) = 57600
        bitRates(9) = 115200
        bitRates(10) = 128000
        Me.cmbBitRate.DataSource = bitRates
        ' This is the default rate until DisplayComPorts selects the saved one.
        Me.cmbBitRate.SelectedItem = 115200

        ' With DropDownList only listed rates can be chosen, so CInt(SelectedItem) always gets one
        ' of the values above.
        Me.cmbBitRate.DropDownStyle = ComboBoxStyle.DropDownList

        'Add handshaking options to handshaking combobox
        Me.cmbHandshaking.Items.Add(Handshake.None)
        'The RS-232 XON/XOFF protocol.
        Me.cmbHandshaking.Items.Add(Handshake.XOnXOff)
        'The RS-232 request-to-send (RTS) hardware handshake.
        Me.cmbHandshaking.Items.Add(Handshake.RequestToSend)
        'The RS-232 request-to-send (RTS) hardware handshake and XON/XOFF protocol.
        Me.cmbHandshaking.Items.Add(Handshake.RequestToSendXOnXOff)
        Me.cmbHandshaking.SelectedItem = Handshake.None
        Me.cmbHandshaking.DropDownStyle = ComboBoxStyle.DropDownList

        Me.cmbPort.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    'User Interface routines
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        'This button is enabled at all times.  Clicking the button causes availble ports
        'to be refreshed on the CmbPortname combo box.
        'Refresh the Port Names combo box on the port settings dialogue form
        btnRefresh.Enabled = False
        myP = New clsComPort

        myP.FindComPorts()
        'update the list of Available ComPorts
        cmbPort.DataSource = Nothing
        ' Setting DataSource to Nothing first makes the combo rebind even if the same list object
        ' comes back.
        cmbPort.DataSource = myP.myComList
        btnRefresh.Enabled = True
    End Sub

    Public Sub DisplayComPorts(ByVal myPort As clsComPort, ByVal sUp As Boolean, ByVal typeCom As Integer)
        'Here we just need to highlight the port name,
        'current bitrate, handshaking protocol, startup, port status.
        myPort.FindComPorts()
        'update the list of Available ComPorts
        cmbPort.DataSource = Nothing
        cmbPort.DataSource = myPort.myComList
        _typeCom = typeCom
        'load last saved value (if any)
        If Not myPort.SelectedPort.IsOpen Then
            cmbPort.SelectedItem = myPort.SavedPortName
            oldPortName = myPort.SavedPortName
            cmbBitRate.SelectedItem = myPort.SavedBitRate
            ' The indices are kept so ParameterChanged can compare against them later.
            oldBitRateIndex = cmbBitRate.Items.IndexOf(cmbBitRate.SelectedItem)
            cmbHandshaking.SelectedItem = myPort.SavedHandshake
            oldHandshakeIndex = cmbHandshaking.Items.IndexOf(cmbHandshaking.SelectedItem)
            chkOpenComPortOnStartup.Checked = sUp
            lblPortName.Text = myPort.SavedPortName.ToString
            lblBitRate.Text = myPort.SavedBitRate.ToString
            lblPortStatus.Text = "NON ESISTE"
            ' The status stays "NON ESISTE" unless the saved port name is among the ports found
            ' now.
            For Each P_COM As String In myPort.myComList
                If P_COM = myPort.SavedPortName.ToString Then lblPortStatus.Text = "CHIUSA"
            Next
            lblStartUp.Text = "Sì"
            If Not sUp Then lblStartUp.Text = "No"
            btnOK.Enabled = True
            btnOK.FlatAppearance.BorderColor = Color.Brown
            chkOpenComPortOnStartup.Enabled = True
            cmbBitRate.Enabled = True
            btnClose.Enabled = False
            btnClose.FlatAppearance.BorderColor = Color.Gainsboro

        Else 'port is open
            ' While a port is open, the selectors are reset to their first entries and cannot
            ' change its settings. Only Chiudi is enabled.
            If cmbPort.SelectedIndex > -1 Then cmbPort.SelectedIndex = 0
            cmbBitRate.SelectedIndex = 0
            cmbHandshaking.SelectedIndex = 0
            chkOpenComPortOnStartup.Checked = False
            lblPortName.Text = myPort.SelectedPort.PortName.ToString
            lblBitRate.Text = myPort.SelectedPort.BaudRate.ToString
            lblPortStatus.Text = "APERTA"
            lblStartUp.Text = "Sì"
            If Not sUp Then lblStartUp.Text = "No"
            btnOK.Enabled = False
            btnOK.FlatAppearance.BorderColor = Color.Gainsboro
            chkOpenComPortOnStartup.Enabled = False
            cmbBitRate.Enabled = False
            btnClose.Enabled = True
            btnClose.FlatAppearance.BorderColor = Color.Brown
        End If
        'refresh the display
        cmbPort.Refresh()
        cmbBitRate.Refresh()
        cmbHandshaking.Refresh()
        btnCancel.Focus()
    End Sub

    Private Function ParameterChanged() As Boolean
        ' True if the bit rate, handshake or port differs from what DisplayComPorts loaded when
        ' the port was closed. Port names are compared ignoring case, so "com3" and "COM3" count
        ' as unchanged.
        Return Not (oldBitRateIndex = cmbBitRate.SelectedIndex) Or _
            Not (oldHandshakeIndex = cmbHandshaking.SelectedIndex) Or _
            Not (String.Compare(oldPortName, CType(cmbPort.SelectedItem, String), True) = 0)
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Signals the program that Port Parameters had changed
        'Make sure to only respond to this event if ports are actually available
        Dim bHasChanged As Boolean
        Dim bIsSelected As Boolean = False
        bHasChanged = ParameterChanged
        ' The event is raised only when a port is selected. An empty port list makes this button
        ' do nothing.
        If cmbPort.SelectedIndex > -1 Then
            bIsSelected = True
            RaiseEvent UserInterfacePortSettings(cmbPort.SelectedItem.ToString, CInt(cmbBitRate.SelectedItem), CType(cmbHandshaking.SelectedItem, Handshake), chkOpenComPortOnStartup.Checked, bHasChanged, bIsSelected, _typeCom)
            'prevent the remaining of the app to destroy this form
            btnCancel.Focus()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim bHasChanged As Boolean
        Dim bIsSelected As Boolean = False
        If lblPortName.Text = "Nessuna" Then Exit Sub
        btnClose.Enabled = False
        btnClose.FlatAppearance.BorderColor = Color.Gainsboro

        bHasChanged = ParameterChanged

        ' The same event as Apri, but openCom is always False here, which tells the handler to
        ' close the port. The name comes from the label showing the last port, not from the combo.
        RaiseEvent UserInterfacePortSettings(lblPortName.Text, CInt(cmbBitRate.SelectedItem), CType(cmbHandshaking.SelectedItem, Handshake), chkOpenComPortOnStartup.Checked, bHasChanged, bIsSelected, _typeCom)
        ' The display is set to closed right after the event returns, and the port list is then
        ' reloaded.
        lblPortStatus.Text = "CHIUSA"
        btnOK.Enabled = True
        btnOK.FlatAppearance.BorderColor = Color.Brown
        chkOpenComPortOnStartup.Enabled = True
        cmbBitRate.Enabled = True

        'update ComPort name after close click
        btnRefresh_Click(sender, e)

        btnCancel.Focus()

    End Sub

    Private Sub PortSettingsDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enter triggers Annulla, not Apri, so it never opens a port.
        Me.AcceptButton = btnCancel
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'this button acts as default; nothing is done here.
    End Sub

    ''' <summary>
    ''' openCom is True from Apri and False from Chiudi. typeCom is passed back as given to
    ''' DisplayComPorts.
    ''' </summary>
    Public Event UserInterfacePortSettings(ByVal selectedPort As String, ByVal selectedBitRate As Integer, ByVal selectedHandshake As System.IO.Ports.Handshake, ByVal openStartUp As Boolean, ByVal changed As Boolean, ByVal openCom As Boolean, ByVal typeCom As Integer)

    Public Property typeCom() As Integer
        Get
            Return Nothing
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
End Class
