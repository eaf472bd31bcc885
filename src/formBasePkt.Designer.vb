Partial Class formBasePkt
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBasePkt))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tstComm = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsMnuSerialeLocale = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmnu_openMonitor = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tstPrint = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCloseProgram = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.lbl_Warning = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pictureOff_Local = New System.Windows.Forms.PictureBox
        Me.pictureOn_Local = New System.Windows.Forms.PictureBox
        Me.btnDB = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tstmcPar = New System.Windows.Forms.ToolStripMenuItem
        Me.tstmcAree = New System.Windows.Forms.ToolStripMenuItem
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnCreaAree = New System.Windows.Forms.Button
        Me.btnSync = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.pnlConn = New System.Windows.Forms.Panel
        Me.txtRange = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtMyPassword = New System.Windows.Forms.TextBox
        Me.btnSchema1 = New System.Windows.Forms.Button
        Me.btnALB8 = New System.Windows.Forms.Button
        Me.btnSchema2 = New System.Windows.Forms.Button
        Me.gbTraditional = New System.Windows.Forms.GroupBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.rb2400 = New System.Windows.Forms.RadioButton
        Me.rb1200 = New System.Windows.Forms.RadioButton
        Me.rb300 = New System.Windows.Forms.RadioButton
        Me.gbModo = New System.Windows.Forms.GroupBox
        Me.btnSchema5 = New System.Windows.Forms.Button
        Me.rbNoteAlte = New System.Windows.Forms.RadioButton
        Me.rbBasseAlte = New System.Windows.Forms.RadioButton
        Me.rbNoteBasse = New System.Windows.Forms.RadioButton
        Me.gbMono = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.chkCripto = New System.Windows.Forms.CheckBox
        Me.txtCodeRete = New System.Windows.Forms.TextBox
        Me.txtCodeRep = New System.Windows.Forms.TextBox
        Me.btnMONO = New System.Windows.Forms.Button
        Me.lbl6 = New System.Windows.Forms.Label
        Me.txtIdent = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.cbProtocol = New System.Windows.Forms.ComboBox
        Me.lbl5 = New System.Windows.Forms.Label
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.pcbDuePulsanti = New System.Windows.Forms.PictureBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.txtCopyDataProd = New System.Windows.Forms.TextBox
        Me.lbl9 = New System.Windows.Forms.Label
        Me.txtVersione = New System.Windows.Forms.TextBox
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.txtSerie = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.pnlRadio = New System.Windows.Forms.Panel
        Me.gbCh869 = New System.Windows.Forms.GroupBox
        Me.txt869_4 = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.txt869_3 = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.txt869_2 = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.txt869_1 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.cbUserBand = New System.Windows.Forms.ComboBox
        Me.lbl11 = New System.Windows.Forms.Label
        Me.lblWarnFreq = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.lblNotaSeconda = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.lblSpeed = New System.Windows.Forms.Label
        Me.lblScelta = New System.Windows.Forms.Label
        Me.txtFTX2 = New System.Windows.Forms.TextBox
        Me.chkRiserva = New System.Windows.Forms.CheckBox
        Me.lblInfoChan = New System.Windows.Forms.Label
        Me.clbChannels = New System.Windows.Forms.CheckedListBox
        Me.chkMulti = New System.Windows.Forms.CheckBox
        Me.lblFreq = New System.Windows.Forms.Label
        Me.txtFTX1 = New System.Windows.Forms.TextBox
        Me.cbPower = New System.Windows.Forms.ComboBox
        Me.cbTone = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtPreTime1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWaitRepeate = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtRetryMsg = New System.Windows.Forms.TextBox
        Me.lblRetry = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.pnlParametri1 = New System.Windows.Forms.Panel
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.btnCheckLed = New System.Windows.Forms.Button
        Me.chkFlickNormal = New System.Windows.Forms.CheckBox
        Me.chkLampOn = New System.Windows.Forms.CheckBox
        Me.chkFlickFlick = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.rbDown = New System.Windows.Forms.RadioButton
        Me.rbVer = New System.Windows.Forms.RadioButton
        Me.rbHor = New System.Windows.Forms.RadioButton
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkStopControl = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.rbNoControl = New System.Windows.Forms.RadioButton
        Me.chkEnabDisab = New System.Windows.Forms.CheckBox
        Me.rbManLock = New System.Windows.Forms.RadioButton
        Me.rbManGround = New System.Windows.Forms.RadioButton
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.txtTimeLock = New System.Windows.Forms.TextBox
        Me.txtAngle = New System.Windows.Forms.TextBox
        Me.txtTimeInclination = New System.Windows.Forms.TextBox
        Me.btnInfoMove = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.gbAvvisi = New System.Windows.Forms.GroupBox
        Me.chkPositionBeep = New System.Windows.Forms.CheckBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnVibra = New System.Windows.Forms.Button
        Me.btnBuzzer = New System.Windows.Forms.Button
        Me.chkVibraCall = New System.Windows.Forms.CheckBox
        Me.chkToutVibra = New System.Windows.Forms.CheckBox
        Me.txtFreqNota = New System.Windows.Forms.TextBox
        Me.txtIntensita = New System.Windows.Forms.TextBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.chkWithBeep = New System.Windows.Forms.CheckBox
        Me.chkToutBuzzer = New System.Windows.Forms.CheckBox
        Me.txtVolume = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTimeVibra = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtPreAlarm = New System.Windows.Forms.TextBox
        Me.rbVivo = New System.Windows.Forms.RadioButton
        Me.rbIndipendente = New System.Windows.Forms.RadioButton
        Me.Label123 = New System.Windows.Forms.Label
        Me.rbPreAll = New System.Windows.Forms.RadioButton
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.txtAllerta = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.gbAssignInput = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.cbInputTest = New System.Windows.Forms.ComboBox
        Me.txtSurvival = New System.Windows.Forms.TextBox
        Me.cbInputManLock = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.cbInputManGround = New System.Windows.Forms.ComboBox
        Me.cbInputSwitch3 = New System.Windows.Forms.ComboBox
        Me.cbInputSwitch4 = New System.Windows.Forms.ComboBox
        Me.cbInputLowBatt = New System.Windows.Forms.ComboBox
        Me.cbInputSwitch2 = New System.Windows.Forms.ComboBox
        Me.cbInputSwitch1 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PanelUpLoad = New System.Windows.Forms.Panel
        Me.btnStopUpload = New System.Windows.Forms.Button
        Me.txtApp = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.btnStartUpLoad = New System.Windows.Forms.Button
        Me.btnGetApp = New System.Windows.Forms.Button
        Me.lblBlock = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label63 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.pnlTEST = New System.Windows.Forms.Panel
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtP11 = New System.Windows.Forms.TextBox
        Me.btnWriteEeprom = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.txtp1 = New System.Windows.Forms.TextBox
        Me.chkStocK = New System.Windows.Forms.CheckBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.txtp2 = New System.Windows.Forms.TextBox
        Me.lblEeprom = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.btnOriginal = New System.Windows.Forms.Button
        Me.txtp3 = New System.Windows.Forms.TextBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.btnReadEeprom = New System.Windows.Forms.Button
        Me.txtp10 = New System.Windows.Forms.TextBox
        Me.txtp6 = New System.Windows.Forms.TextBox
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.txtp9 = New System.Windows.Forms.TextBox
        Me.txtp8 = New System.Windows.Forms.TextBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.txtp4 = New System.Windows.Forms.TextBox
        Me.txtp7 = New System.Windows.Forms.TextBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.txtp5 = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.btnFeedbOFF = New System.Windows.Forms.Button
        Me.btnCalibra = New System.Windows.Forms.Button
        Me.lblFeedback = New System.Windows.Forms.Label
        Me.btnFeedbON = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtPreTimeTest = New System.Windows.Forms.TextBox
        Me.btnTxTest = New System.Windows.Forms.Button
        Me.btnChkLed = New System.Windows.Forms.Button
        Me.btnVibraTest = New System.Windows.Forms.Button
        Me.btnChkBuzzUp = New System.Windows.Forms.Button
        Me.btnChkBuzzDown = New System.Windows.Forms.Button
        Me.txtSerialProduct = New System.Windows.Forms.TextBox
        Me.txtHwVersion = New System.Windows.Forms.TextBox
        Me.txtIdProduct = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.txtDataProduct = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtRelease = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtFwVersion = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.cbModel = New System.Windows.Forms.ComboBox
        Me.txtInputNumber = New System.Windows.Forms.TextBox
        Me.cbBanda = New System.Windows.Forms.ComboBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtVersionProduct = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.rbQ2 = New System.Windows.Forms.RadioButton
        Me.rbQ1 = New System.Windows.Forms.RadioButton
        Me.Param2 = New System.Windows.Forms.TabPage
        Me.pnlInput = New System.Windows.Forms.Panel
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.cbInp9 = New System.Windows.Forms.ComboBox
        Me.cbStOn9 = New System.Windows.Forms.ComboBox
        Me.txtId9 = New System.Windows.Forms.TextBox
        Me.txtToff9 = New System.Windows.Forms.TextBox
        Me.txtTon9 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.cbInp8 = New System.Windows.Forms.ComboBox
        Me.cbStOn8 = New System.Windows.Forms.ComboBox
        Me.txtId8 = New System.Windows.Forms.TextBox
        Me.txtToff8 = New System.Windows.Forms.TextBox
        Me.txtTon8 = New System.Windows.Forms.TextBox
        Me.gbInp7 = New System.Windows.Forms.GroupBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.cbInp7 = New System.Windows.Forms.ComboBox
        Me.cbStOn7 = New System.Windows.Forms.ComboBox
        Me.txtId7 = New System.Windows.Forms.TextBox
        Me.txtToff7 = New System.Windows.Forms.TextBox
        Me.txtTon7 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.cbInp6 = New System.Windows.Forms.ComboBox
        Me.cbStOn6 = New System.Windows.Forms.ComboBox
        Me.txtId6 = New System.Windows.Forms.TextBox
        Me.txtToff6 = New System.Windows.Forms.TextBox
        Me.txtTon6 = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.cbInp5 = New System.Windows.Forms.ComboBox
        Me.cbStOn5 = New System.Windows.Forms.ComboBox
        Me.txtId5 = New System.Windows.Forms.TextBox
        Me.txtToff5 = New System.Windows.Forms.TextBox
        Me.txtTon5 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.cbInp4 = New System.Windows.Forms.ComboBox
        Me.cbStOn4 = New System.Windows.Forms.ComboBox
        Me.txtId4 = New System.Windows.Forms.TextBox
        Me.txtToff4 = New System.Windows.Forms.TextBox
        Me.txtTon4 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.cbInp3 = New System.Windows.Forms.ComboBox
        Me.cbStOn3 = New System.Windows.Forms.ComboBox
        Me.txtId3 = New System.Windows.Forms.TextBox
        Me.txtToff3 = New System.Windows.Forms.TextBox
        Me.txtTon3 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.cbInp2 = New System.Windows.Forms.ComboBox
        Me.cbStOn2 = New System.Windows.Forms.ComboBox
        Me.txtId2 = New System.Windows.Forms.TextBox
        Me.txtToff2 = New System.Windows.Forms.TextBox
        Me.txtTon2 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.gbInp1 = New System.Windows.Forms.GroupBox
        Me.chkCond1 = New System.Windows.Forms.CheckBox
        Me.txtName1 = New System.Windows.Forms.TextBox
        Me.cbInp1 = New System.Windows.Forms.ComboBox
        Me.cbStOn1 = New System.Windows.Forms.ComboBox
        Me.txtId1 = New System.Windows.Forms.TextBox
        Me.txtToff1 = New System.Windows.Forms.TextBox
        Me.txtTon1 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.pnlProduct1 = New System.Windows.Forms.Panel
        Me.txtIntervallo = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.chkNoLed = New System.Windows.Forms.CheckBox
        Me.chkFeedToggle = New System.Windows.Forms.CheckBox
        Me.chkRiarmaVita = New System.Windows.Forms.CheckBox
        Me.chkOut = New System.Windows.Forms.CheckBox
        Me.chkMove = New System.Windows.Forms.CheckBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtAllertaBatteria = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.txtTimeReboot = New System.Windows.Forms.TextBox
        Me.txtGreenToggleP2P3 = New System.Windows.Forms.TextBox
        Me.txtGreenOnToggleP2P3 = New System.Windows.Forms.TextBox
        Me.txtGreenOffToggleP2P3 = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.txtCoda = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.txtBeepOn = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.txtNumberBeep = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.chkToggle23 = New System.Windows.Forms.CheckBox
        Me.txtRipristino = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtInManGround = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtInService = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtMaxBusy869 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtGreenOffservice = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtCheckDuty869 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtToggleP2P3 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtFilterSmall = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtDoubleClickTime = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtFliccker = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtCalibraFRC = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtRedOnPreAll = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtGreenONservice = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtRedOffPreAll = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtGreenToggleP1P4 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtRicarica = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtDeadBatt = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtLowBatt = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.btnRX8 = New System.Windows.Forms.Button
        Me.btnSchema3 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtMemoCode = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.btnMemoCode = New System.Windows.Forms.Button
        Me.txtArea = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnEraseCode = New System.Windows.Forms.Button
        Me.chkVibraTapTap = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.gbNew = New System.Windows.Forms.GroupBox
        Me.txtAreaCode = New System.Windows.Forms.TextBox
        Me.lblAreaCode = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtMaxColpi = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label62 = New System.Windows.Forms.Label
        Me.btnBlackBox = New System.Windows.Forms.Button
        Me.btnSchema4 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkForSafe = New System.Windows.Forms.CheckBox
        Me.lblArea = New System.Windows.Forms.Label
        Me.txtNumberTapTap = New System.Windows.Forms.TextBox
        Me.txtPausaTap = New System.Windows.Forms.TextBox
        Me.chkTapTap = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnAreeDB = New System.Windows.Forms.Button
        Me.txtWindowTapTap = New System.Windows.Forms.TextBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.btnAREA = New System.Windows.Forms.Button
        Me.Label109 = New System.Windows.Forms.Label
        Me.chkForGeneric = New System.Windows.Forms.CheckBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.chkForSos = New System.Windows.Forms.CheckBox
        Me.txtDevice = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtSpeed = New System.Windows.Forms.TextBox
        Me.gbPasso = New System.Windows.Forms.GroupBox
        Me.rb50 = New System.Windows.Forms.RadioButton
        Me.rb625 = New System.Windows.Forms.RadioButton
        Me.rb25 = New System.Windows.Forms.RadioButton
        Me.rb125 = New System.Windows.Forms.RadioButton
        Me.gbDevia = New System.Windows.Forms.GroupBox
        Me.txtDevia = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.btnConfirm = New System.Windows.Forms.Button
        Me.lblValError = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.TimerTest = New System.Windows.Forms.Timer(Me.components)
        Me.lblFirma = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pictureOff_Local, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureOn_Local, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlConn.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.gbTraditional.SuspendLayout()
        Me.gbModo.SuspendLayout()
        Me.gbMono.SuspendLayout()
        CType(Me.pcbDuePulsanti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlRadio.SuspendLayout()
        Me.gbCh869.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlParametri1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAvvisi.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.gbAssignInput.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelUpLoad.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlTEST.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Param2.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.gbInp7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gbInp1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.pnlProduct1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNew.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.gbPasso.SuspendLayout()
        Me.gbDevia.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.SlateBlue
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstComm, Me.toolStripSeparator3, Me.tstPrint, Me.toolStripSeparator4, Me.ToolStripButton3, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1124, 25)
        Me.ToolStrip1.TabIndex = 25
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tstComm
        '
        Me.tstComm.BackColor = System.Drawing.Color.Transparent
        Me.tstComm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tstComm.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuSerialeLocale, Me.tsmnu_openMonitor})
        Me.tstComm.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstComm.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tstComm.ImageTransparentColor = System.Drawing.Color.Linen
        Me.tstComm.Name = "tstComm"
        Me.tstComm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tstComm.Size = New System.Drawing.Size(50, 22)
        Me.tstComm.Text = "COM"
        '
        'tsMnuSerialeLocale
        '
        Me.tsMnuSerialeLocale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsMnuSerialeLocale.Name = "tsMnuSerialeLocale"
        Me.tsMnuSerialeLocale.Size = New System.Drawing.Size(156, 22)
        Me.tsMnuSerialeLocale.Text = "Seriale Locale"
        '
        'tsmnu_openMonitor
        '
        Me.tsmnu_openMonitor.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmnu_openMonitor.Name = "tsmnu_openMonitor"
        Me.tsmnu_openMonitor.Size = New System.Drawing.Size(156, 22)
        Me.tsmnu_openMonitor.Text = "Apri Monitor"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tstPrint
        '
        Me.tstPrint.BackColor = System.Drawing.Color.Transparent
        Me.tstPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tstPrint.Enabled = False
        Me.tstPrint.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstPrint.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tstPrint.Image = CType(resources.GetObject("tstPrint.Image"), System.Drawing.Image)
        Me.tstPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tstPrint.Name = "tstPrint"
        Me.tstPrint.Size = New System.Drawing.Size(59, 22)
        Me.tstPrint.Text = "Stampa"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "?"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnCloseProgram)
        Me.Panel1.Controls.Add(Me.btnWrite)
        Me.Panel1.Controls.Add(Me.lbl_Warning)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnDB)
        Me.Panel1.Controls.Add(Me.btnRead)
        Me.Panel1.Location = New System.Drawing.Point(3, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1116, 63)
        Me.Panel1.TabIndex = 26
        '
        'btnCloseProgram
        '
        Me.btnCloseProgram.BackColor = System.Drawing.Color.Lavender
        Me.btnCloseProgram.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseProgram.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCloseProgram.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCloseProgram.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCloseProgram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseProgram.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseProgram.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCloseProgram.Image = CType(resources.GetObject("btnCloseProgram.Image"), System.Drawing.Image)
        Me.btnCloseProgram.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCloseProgram.Location = New System.Drawing.Point(1001, 7)
        Me.btnCloseProgram.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnCloseProgram.Name = "btnCloseProgram"
        Me.btnCloseProgram.Size = New System.Drawing.Size(106, 42)
        Me.btnCloseProgram.TabIndex = 561
        Me.btnCloseProgram.Text = "Chiudi"
        Me.btnCloseProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCloseProgram.UseVisualStyleBackColor = False
        '
        'btnWrite
        '
        Me.btnWrite.BackColor = System.Drawing.Color.PowderBlue
        Me.btnWrite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnWrite.Enabled = False
        Me.btnWrite.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnWrite.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnWrite.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnWrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWrite.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWrite.Image = CType(resources.GetObject("btnWrite.Image"), System.Drawing.Image)
        Me.btnWrite.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWrite.Location = New System.Drawing.Point(870, 7)
        Me.btnWrite.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(121, 42)
        Me.btnWrite.TabIndex = 320
        Me.btnWrite.Text = "Scrivi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parametri"
        Me.btnWrite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWrite.UseVisualStyleBackColor = False
        '
        'lbl_Warning
        '
        Me.lbl_Warning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Warning.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl_Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Warning.ForeColor = System.Drawing.Color.White
        Me.lbl_Warning.Location = New System.Drawing.Point(369, 3)
        Me.lbl_Warning.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_Warning.Name = "lbl_Warning"
        Me.lbl_Warning.Size = New System.Drawing.Size(491, 51)
        Me.lbl_Warning.TabIndex = 29
        Me.lbl_Warning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Lavender
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(116, 7)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 42)
        Me.btnCancel.TabIndex = 558
        Me.btnCancel.Text = "Annulla"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.pictureOff_Local)
        Me.Panel2.Controls.Add(Me.pictureOn_Local)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(51, 48)
        Me.Panel2.TabIndex = 32
        '
        'pictureOff_Local
        '
        Me.pictureOff_Local.Image = CType(resources.GetObject("pictureOff_Local.Image"), System.Drawing.Image)
        Me.pictureOff_Local.Location = New System.Drawing.Point(4, 10)
        Me.pictureOff_Local.Margin = New System.Windows.Forms.Padding(4, 1, 4, 1)
        Me.pictureOff_Local.Name = "pictureOff_Local"
        Me.pictureOff_Local.Size = New System.Drawing.Size(39, 31)
        Me.pictureOff_Local.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureOff_Local.TabIndex = 31
        Me.pictureOff_Local.TabStop = False
        '
        'pictureOn_Local
        '
        Me.pictureOn_Local.Image = CType(resources.GetObject("pictureOn_Local.Image"), System.Drawing.Image)
        Me.pictureOn_Local.Location = New System.Drawing.Point(5, 10)
        Me.pictureOn_Local.Margin = New System.Windows.Forms.Padding(4, 1, 4, 1)
        Me.pictureOn_Local.Name = "pictureOn_Local"
        Me.pictureOn_Local.Size = New System.Drawing.Size(39, 31)
        Me.pictureOn_Local.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureOn_Local.TabIndex = 30
        Me.pictureOn_Local.TabStop = False
        '
        'btnDB
        '
        Me.btnDB.BackColor = System.Drawing.Color.Transparent
        Me.btnDB.BackgroundImage = CType(resources.GetObject("btnDB.BackgroundImage"), System.Drawing.Image)
        Me.btnDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDB.ContextMenuStrip = Me.ContextMenuStrip1
        Me.btnDB.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnDB.FlatAppearance.BorderSize = 0
        Me.btnDB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnDB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDB.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDB.Location = New System.Drawing.Point(59, 11)
        Me.btnDB.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnDB.Name = "btnDB"
        Me.btnDB.Size = New System.Drawing.Size(49, 36)
        Me.btnDB.TabIndex = 554
        Me.btnDB.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnDB, "Scelta archivio con click pulsante destro")
        Me.btnDB.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstmcPar, Me.tstmcAree})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(173, 48)
        '
        'tstmcPar
        '
        Me.tstmcPar.Name = "tstmcPar"
        Me.tstmcPar.Size = New System.Drawing.Size(172, 22)
        Me.tstmcPar.Text = "Archivio Parametri"
        '
        'tstmcAree
        '
        Me.tstmcAree.Name = "tstmcAree"
        Me.tstmcAree.Size = New System.Drawing.Size(172, 22)
        Me.tstmcAree.Text = "Archivio Aree"
        '
        'btnRead
        '
        Me.btnRead.BackColor = System.Drawing.Color.PowderBlue
        Me.btnRead.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnRead.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnRead.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnRead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRead.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRead.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(238, 7)
        Me.btnRead.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(121, 42)
        Me.btnRead.TabIndex = 550
        Me.btnRead.Text = "Leggi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parametri"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = False
        '
        'btnCreaAree
        '
        Me.btnCreaAree.BackColor = System.Drawing.Color.Transparent
        Me.btnCreaAree.BackgroundImage = CType(resources.GetObject("btnCreaAree.BackgroundImage"), System.Drawing.Image)
        Me.btnCreaAree.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCreaAree.Enabled = False
        Me.btnCreaAree.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnCreaAree.FlatAppearance.BorderSize = 0
        Me.btnCreaAree.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCreaAree.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCreaAree.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreaAree.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreaAree.Location = New System.Drawing.Point(8, 274)
        Me.btnCreaAree.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnCreaAree.Name = "btnCreaAree"
        Me.btnCreaAree.Size = New System.Drawing.Size(59, 48)
        Me.btnCreaAree.TabIndex = 555
        Me.btnCreaAree.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnCreaAree, "Crea Area")
        Me.btnCreaAree.UseVisualStyleBackColor = False
        Me.btnCreaAree.Visible = False
        '
        'btnSync
        '
        Me.btnSync.BackColor = System.Drawing.Color.Transparent
        Me.btnSync.BackgroundImage = CType(resources.GetObject("btnSync.BackgroundImage"), System.Drawing.Image)
        Me.btnSync.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSync.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnSync.FlatAppearance.BorderSize = 0
        Me.btnSync.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSync.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnSync.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSync.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSync.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSync.Location = New System.Drawing.Point(24, 41)
        Me.btnSync.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnSync.Name = "btnSync"
        Me.btnSync.Size = New System.Drawing.Size(91, 79)
        Me.btnSync.TabIndex = 549
        Me.btnSync.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSync.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(8, 108)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1115, 553)
        Me.TabControl1.TabIndex = 384
        Me.TabControl1.Tag = ""
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage1.Controls.Add(Me.pnlConn)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1107, 523)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Tipo di Connessione"
        '
        'pnlConn
        '
        Me.pnlConn.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.pnlConn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlConn.Controls.Add(Me.txtRange)
        Me.pnlConn.Controls.Add(Me.Panel4)
        Me.pnlConn.Controls.Add(Me.lbl6)
        Me.pnlConn.Controls.Add(Me.txtIdent)
        Me.pnlConn.Controls.Add(Me.Label5)
        Me.pnlConn.Controls.Add(Me.Label156)
        Me.pnlConn.Controls.Add(Me.cbProtocol)
        Me.pnlConn.Controls.Add(Me.lbl5)
        Me.pnlConn.Controls.Add(Me.txtCode)
        Me.pnlConn.Controls.Add(Me.pcbDuePulsanti)
        Me.pnlConn.Controls.Add(Me.Panel10)
        Me.pnlConn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.pnlConn.Location = New System.Drawing.Point(3, 0)
        Me.pnlConn.Name = "pnlConn"
        Me.pnlConn.Size = New System.Drawing.Size(1099, 518)
        Me.pnlConn.TabIndex = 0
        '
        'txtRange
        '
        Me.txtRange.BackColor = System.Drawing.Color.Silver
        Me.txtRange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRange.ForeColor = System.Drawing.Color.Black
        Me.txtRange.Location = New System.Drawing.Point(438, 15)
        Me.txtRange.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtRange.MaxLength = 6
        Me.txtRange.Name = "txtRange"
        Me.txtRange.ReadOnly = True
        Me.txtRange.Size = New System.Drawing.Size(227, 23)
        Me.txtRange.TabIndex = 853
        Me.txtRange.Text = "Range ammesso: 1 .. 9999"
        Me.txtRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.txtMyPassword)
        Me.Panel4.Controls.Add(Me.btnSchema1)
        Me.Panel4.Controls.Add(Me.btnALB8)
        Me.Panel4.Controls.Add(Me.btnSchema2)
        Me.Panel4.Controls.Add(Me.gbTraditional)
        Me.Panel4.Controls.Add(Me.gbModo)
        Me.Panel4.Controls.Add(Me.gbMono)
        Me.Panel4.Controls.Add(Me.btnMONO)
        Me.Panel4.Location = New System.Drawing.Point(218, 78)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(870, 348)
        Me.Panel4.TabIndex = 787
        '
        'txtMyPassword
        '
        Me.txtMyPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.txtMyPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMyPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.txtMyPassword.Location = New System.Drawing.Point(686, 3)
        Me.txtMyPassword.Name = "txtMyPassword"
        Me.txtMyPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtMyPassword.Size = New System.Drawing.Size(177, 15)
        Me.txtMyPassword.TabIndex = 793
        '
        'btnSchema1
        '
        Me.btnSchema1.BackColor = System.Drawing.Color.Transparent
        Me.btnSchema1.BackgroundImage = CType(resources.GetObject("btnSchema1.BackgroundImage"), System.Drawing.Image)
        Me.btnSchema1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSchema1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSchema1.FlatAppearance.BorderSize = 0
        Me.btnSchema1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSchema1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSchema1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSchema1.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchema1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSchema1.Location = New System.Drawing.Point(5, 43)
        Me.btnSchema1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnSchema1.Name = "btnSchema1"
        Me.btnSchema1.Size = New System.Drawing.Size(29, 30)
        Me.btnSchema1.TabIndex = 818
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
