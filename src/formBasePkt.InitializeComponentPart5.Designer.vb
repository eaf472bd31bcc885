Partial Class formBasePkt

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label170
        '
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReadEeprom
        '
        Me.btnReadEeprom.BackColor = System.Drawing.Color.PowderBlue
        Me.btnReadEeprom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReadEeprom.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnReadEeprom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnReadEeprom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnReadEeprom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadEeprom.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadEeprom.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnReadEeprom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReadEeprom.Location = New System.Drawing.Point(10, 29)
        Me.btnReadEeprom.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnReadEeprom.Name = "btnReadEeprom"
        Me.btnReadEeprom.Size = New System.Drawing.Size(151, 43)
        Me.btnReadEeprom.TabIndex = 551
        Me.btnReadEeprom.Text = "Leggi Parametri di Collaudo"
        Me.btnReadEeprom.UseVisualStyleBackColor = False
        '
        'txtp10
        '
        Me.txtp10.Enabled = False
        Me.txtp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp10.Location = New System.Drawing.Point(253, 385)
        Me.txtp10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp10.MaxLength = 4
        Me.txtp10.Name = "txtp10"
        Me.txtp10.Size = New System.Drawing.Size(95, 20)
        Me.txtp10.TabIndex = 408
        Me.txtp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp10, "1000 ... 6000")
        '
        'txtp6
        '
        Me.txtp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp6.Location = New System.Drawing.Point(253, 254)
        Me.txtp6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp6.MaxLength = 5
        Me.txtp6.Name = "txtp6"
        Me.txtp6.Size = New System.Drawing.Size(95, 20)
        Me.txtp6.TabIndex = 428
        Me.txtp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp6, "2600 .. 4600  mV")
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label169.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label169.Location = New System.Drawing.Point(9, 327)
        Me.Label169.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(146, 13)
        Me.Label169.TabIndex = 411
        Me.Label169.Text = "Prescaler timer accelerometro"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label174.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label174.Location = New System.Drawing.Point(9, 257)
        Me.Label174.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(146, 13)
        Me.Label174.TabIndex = 429
        Me.Label174.Text = "Tensione Allerta Batteria [mV]"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp9
        '
        Me.txtp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp9.Location = New System.Drawing.Point(253, 324)
        Me.txtp9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp9.MaxLength = 4
        Me.txtp9.Name = "txtp9"
        Me.txtp9.Size = New System.Drawing.Size(95, 20)
        Me.txtp9.TabIndex = 410
        Me.txtp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtp8
        '
        Me.txtp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp8.Location = New System.Drawing.Point(253, 300)
        Me.txtp8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp8.MaxLength = 5
        Me.txtp8.Name = "txtp8"
        Me.txtp8.Size = New System.Drawing.Size(95, 20)
        Me.txtp8.TabIndex = 426
        Me.txtp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp8, "2600 .. 4600  mV")
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label164.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label164.Location = New System.Drawing.Point(9, 208)
        Me.Label164.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(87, 13)
        Me.Label164.TabIndex = 421
        Me.Label164.Text = "OneStep VBATT"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label175.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label175.Location = New System.Drawing.Point(9, 303)
        Me.Label175.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(202, 13)
        Me.Label175.TabIndex = 427
        Me.Label175.Text = "Tensione Ripristino Ricarica Batteria [mV]"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp4
        '
        Me.txtp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp4.Location = New System.Drawing.Point(253, 205)
        Me.txtp4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp4.MaxLength = 5
        Me.txtp4.Name = "txtp4"
        Me.txtp4.Size = New System.Drawing.Size(95, 20)
        Me.txtp4.TabIndex = 420
        Me.txtp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtp7
        '
        Me.txtp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp7.Location = New System.Drawing.Point(253, 277)
        Me.txtp7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp7.MaxLength = 5
        Me.txtp7.Name = "txtp7"
        Me.txtp7.Size = New System.Drawing.Size(95, 20)
        Me.txtp7.TabIndex = 424
        Me.txtp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp7, "2600 .. 4600  mV")
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label177.Location = New System.Drawing.Point(9, 234)
        Me.Label177.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(153, 13)
        Me.Label177.TabIndex = 423
        Me.Label177.Text = "Tensione Batteria Scarica [mV]"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label176.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label176.Location = New System.Drawing.Point(9, 280)
        Me.Label176.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(144, 13)
        Me.Label176.TabIndex = 425
        Me.Label176.Text = "Tensione Batteria Morta [mV]"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp5
        '
        Me.txtp5.BackColor = System.Drawing.Color.White
        Me.txtp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp5.Location = New System.Drawing.Point(253, 231)
        Me.txtp5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp5.MaxLength = 5
        Me.txtp5.Name = "txtp5"
        Me.txtp5.ShortcutsEnabled = False
        Me.txtp5.Size = New System.Drawing.Size(95, 20)
        Me.txtp5.TabIndex = 422
        Me.txtp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp5, "2600 .. 4600  mV")
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox15.Controls.Add(Me.btnFeedbOFF)
        Me.GroupBox15.Controls.Add(Me.btnCalibra)
        Me.GroupBox15.Controls.Add(Me.lblFeedback)
        Me.GroupBox15.Controls.Add(Me.btnFeedbON)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.txtPreTimeTest)
        Me.GroupBox15.Controls.Add(Me.btnTxTest)
        Me.GroupBox15.Controls.Add(Me.btnChkLed)
        Me.GroupBox15.Controls.Add(Me.btnVibraTest)
        Me.GroupBox15.Controls.Add(Me.btnChkBuzzUp)
        Me.GroupBox15.Controls.Add(Me.btnChkBuzzDown)
        Me.GroupBox15.Location = New System.Drawing.Point(399, 160)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(332, 309)
        Me.GroupBox15.TabIndex = 814
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Test Integrati"
        '
        'btnFeedbOFF
        '
        Me.btnFeedbOFF.BackColor = System.Drawing.Color.Gainsboro
        Me.btnFeedbOFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFeedbOFF.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnFeedbOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnFeedbOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnFeedbOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeedbOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeedbOFF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFeedbOFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFeedbOFF.Location = New System.Drawing.Point(199, 154)
        Me.btnFeedbOFF.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnFeedbOFF.Name = "btnFeedbOFF"
        Me.btnFeedbOFF.Size = New System.Drawing.Size(120, 39)
        Me.btnFeedbOFF.TabIndex = 818
        Me.btnFeedbOFF.Text = "STOP FEEDBACK I/O"
        Me.btnFeedbOFF.UseVisualStyleBackColor = False
        '
        'btnCalibra
        '
        Me.btnCalibra.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCalibra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCalibra.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCalibra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCalibra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCalibra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCalibra.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalibra.Location = New System.Drawing.Point(15, 277)
        Me.btnCalibra.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnCalibra.Name = "btnCalibra"
        Me.btnCalibra.Size = New System.Drawing.Size(107, 26)
        Me.btnCalibra.TabIndex = 817
        Me.btnCalibra.Text = "Start Calibrazione"
        Me.btnCalibra.UseVisualStyleBackColor = False
        '
        'lblFeedback
        '
        Me.lblFeedback.BackColor = System.Drawing.Color.SteelBlue
        Me.lblFeedback.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFeedback.ForeColor = System.Drawing.Color.White
        Me.lblFeedback.Location = New System.Drawing.Point(15, 198)
        Me.lblFeedback.Name = "lblFeedback"
        Me.lblFeedback.Size = New System.Drawing.Size(304, 74)
        Me.lblFeedback.TabIndex = 816
        Me.lblFeedback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFeedbON
        '
        Me.btnFeedbON.BackColor = System.Drawing.Color.Gainsboro
        Me.btnFeedbON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFeedbON.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnFeedbON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnFeedbON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnFeedbON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeedbON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeedbON.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFeedbON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFeedbON.Location = New System.Drawing.Point(15, 155)
        Me.btnFeedbON.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnFeedbON.Name = "btnFeedbON"
        Me.btnFeedbON.Size = New System.Drawing.Size(120, 38)
        Me.btnFeedbON.TabIndex = 815
        Me.btnFeedbON.Text = "START FEEDBACK I/O"
        Me.btnFeedbON.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(111, 124)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 814
        Me.Label17.Text = "Pre-time [secondi]"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPreTimeTest
        '
        Me.txtPreTimeTest.BackColor = System.Drawing.Color.White
        Me.txtPreTimeTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreTimeTest.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPreTimeTest.Location = New System.Drawing.Point(243, 121)
        Me.txtPreTimeTest.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtPreTimeTest.MaxLength = 5
        Me.txtPreTimeTest.Name = "txtPreTimeTest"
        Me.txtPreTimeTest.ShortcutsEnabled = False
        Me.txtPreTimeTest.Size = New System.Drawing.Size(52, 20)
        Me.txtPreTimeTest.TabIndex = 813
        Me.txtPreTimeTest.Text = "5"
        Me.txtPreTimeTest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPreTimeTest, "max. 9 secondi")
        '
        'btnTxTest
        '
        Me.btnTxTest.BackColor = System.Drawing.Color.Gainsboro
        Me.btnTxTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTxTest.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnTxTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnTxTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnTxTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTxTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTxTest.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTxTest.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTxTest.Location = New System.Drawing.Point(15, 115)
        Me.btnTxTest.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnTxTest.Name = "btnTxTest"
        Me.btnTxTest.Size = New System.Drawing.Size(69, 26)
        Me.btnTxTest.TabIndex = 812
        Me.btnTxTest.Text = "TX ON"
        Me.btnTxTest.UseVisualStyleBackColor = False
        '
        'btnChkLed
        '
        Me.btnChkLed.BackColor = System.Drawing.Color.Gainsboro
        Me.btnChkLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkLed.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnChkLed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnChkLed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnChkLed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkLed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnChkLed.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkLed.Location = New System.Drawing.Point(15, 36)
        Me.btnChkLed.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnChkLed.Name = "btnChkLed"
        Me.btnChkLed.Size = New System.Drawing.Size(120, 26)
        Me.btnChkLed.TabIndex = 808
        Me.btnChkLed.Text = "Prova Led"
        Me.btnChkLed.UseVisualStyleBackColor = False
        '
        'btnVibraTest
        '
        Me.btnVibraTest.BackColor = System.Drawing.Color.Gainsboro
        Me.btnVibraTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVibraTest.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnVibraTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnVibraTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnVibraTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVibraTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVibraTest.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnVibraTest.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVibraTest.Location = New System.Drawing.Point(15, 74)
        Me.btnVibraTest.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnVibraTest.Name = "btnVibraTest"
        Me.btnVibraTest.Size = New System.Drawing.Size(120, 26)
        Me.btnVibraTest.TabIndex = 811
        Me.btnVibraTest.Text = "Test Vibracall"
        Me.btnVibraTest.UseVisualStyleBackColor = False
        '
        'btnChkBuzzUp
        '
        Me.btnChkBuzzUp.BackColor = System.Drawing.Color.Gainsboro
        Me.btnChkBuzzUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkBuzzUp.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnChkBuzzUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnChkBuzzUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnChkBuzzUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkBuzzUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkBuzzUp.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnChkBuzzUp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkBuzzUp.Location = New System.Drawing.Point(162, 36)
        Me.btnChkBuzzUp.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnChkBuzzUp.Name = "btnChkBuzzUp"
        Me.btnChkBuzzUp.Size = New System.Drawing.Size(120, 26)
        Me.btnChkBuzzUp.TabIndex = 809
        Me.btnChkBuzzUp.Text = "Test Buzzer 1"
        Me.btnChkBuzzUp.UseVisualStyleBackColor = False
        '
        'btnChkBuzzDown
        '
        Me.btnChkBuzzDown.BackColor = System.Drawing.Color.Gainsboro
        Me.btnChkBuzzDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkBuzzDown.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnChkBuzzDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnChkBuzzDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnChkBuzzDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkBuzzDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkBuzzDown.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnChkBuzzDown.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkBuzzDown.Location = New System.Drawing.Point(162, 74)
        Me.btnChkBuzzDown.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnChkBuzzDown.Name = "btnChkBuzzDown"
        Me.btnChkBuzzDown.Size = New System.Drawing.Size(120, 26)
        Me.btnChkBuzzDown.TabIndex = 810
        Me.btnChkBuzzDown.Text = "Test Buzzer 2"
        Me.btnChkBuzzDown.UseVisualStyleBackColor = False
        '
        'txtSerialProduct
        '
        Me.txtSerialProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSerialProduct.Location = New System.Drawing.Point(532, 12)
        Me.txtSerialProduct.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtSerialProduct.MaxLength = 8
        Me.txtSerialProduct.Name = "txtSerialProduct"
        Me.txtSerialProduct.Size = New System.Drawing.Size(186, 21)
        Me.txtSerialProduct.TabIndex = 131
        Me.txtSerialProduct.Text = "1"
        Me.txtSerialProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHwVersion
        '
        Me.txtHwVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHwVersion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtHwVersion.Location = New System.Drawing.Point(992, 183)
        Me.txtHwVersion.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtHwVersion.MaxLength = 4
        Me.txtHwVersion.Name = "txtHwVersion"
        Me.txtHwVersion.Size = New System.Drawing.Size(52, 21)
        Me.txtHwVersion.TabIndex = 855
        Me.txtHwVersion.Text = "0"
        Me.txtHwVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIdProduct
        '
        Me.txtIdProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtIdProduct.Location = New System.Drawing.Point(838, 14)
        Me.txtIdProduct.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtIdProduct.MaxLength = 8
        Me.txtIdProduct.Name = "txtIdProduct"
        Me.txtIdProduct.Size = New System.Drawing.Size(206, 21)
        Me.txtIdProduct.TabIndex = 183
        Me.txtIdProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(832, 183)
        Me.Label155.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(87, 17)
        Me.Label155.TabIndex = 854
        Me.Label155.Text = "Versione Hw"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDataProduct
        '
        Me.txtDataProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDataProduct.Location = New System.Drawing.Point(532, 37)
        Me.txtDataProduct.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtDataProduct.MaxLength = 15
        Me.txtDataProduct.Name = "txtDataProduct"
        Me.txtDataProduct.Size = New System.Drawing.Size(186, 21)
        Me.txtDataProduct.TabIndex = 120
        Me.txtDataProduct.Text = "25/11/2014"
        Me.txtDataProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.Location = New System.Drawing.Point(396, 41)
        Me.Label42.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(114, 17)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Data Produzione"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRelease
        '
        Me.txtRelease.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRelease.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRelease.Location = New System.Drawing.Point(992, 258)
        Me.txtRelease.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtRelease.MaxLength = 4
        Me.txtRelease.Name = "txtRelease"
        Me.txtRelease.Size = New System.Drawing.Size(52, 21)
        Me.txtRelease.TabIndex = 853
        Me.txtRelease.Text = "0"
        Me.txtRelease.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label136.Location = New System.Drawing.Point(455, 126)
        Me.Label136.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(55, 17)
        Me.Label136.TabIndex = 862
        Me.Label136.Text = "Quarzo"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(832, 260)
        Me.Label154.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(81, 17)
        Me.Label154.TabIndex = 852
        Me.Label154.Text = "Release Fw"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(396, 16)
        Me.Label47.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(98, 17)
        Me.Label47.TabIndex = 112
        Me.Label47.Text = "Serial Number"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFwVersion
        '
        Me.txtFwVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFwVersion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFwVersion.Location = New System.Drawing.Point(992, 221)
        Me.txtFwVersion.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtFwVersion.MaxLength = 4
        Me.txtFwVersion.Name = "txtFwVersion"
        Me.txtFwVersion.Size = New System.Drawing.Size(54, 21)
        Me.txtFwVersion.TabIndex = 851
        Me.txtFwVersion.Text = "0"
        Me.txtFwVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(779, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "IDENT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(832, 221)
        Me.Label153.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(85, 17)
        Me.Label153.TabIndex = 850
        Me.Label153.Text = "Versione Fw"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbModel
        '
        Me.cbModel.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModel.FormattingEnabled = True
        Me.cbModel.Location = New System.Drawing.Point(532, 62)
        Me.cbModel.Name = "cbModel"
        Me.cbModel.Size = New System.Drawing.Size(514, 22)
        Me.cbModel.TabIndex = 847
        '
        'txtInputNumber
        '
        Me.txtInputNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputNumber.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtInputNumber.Location = New System.Drawing.Point(992, 147)
        Me.txtInputNumber.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtInputNumber.MaxLength = 3
        Me.txtInputNumber.Name = "txtInputNumber"
        Me.txtInputNumber.Size = New System.Drawing.Size(54, 21)
        Me.txtInputNumber.TabIndex = 849
        Me.txtInputNumber.Text = "2"
        Me.txtInputNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbBanda
        '
        Me.cbBanda.BackColor = System.Drawing.Color.White
        Me.cbBanda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBanda.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbBanda.FormattingEnabled = True
        Me.cbBanda.Location = New System.Drawing.Point(532, 90)
        Me.cbBanda.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbBanda.Name = "cbBanda"
        Me.cbBanda.Size = New System.Drawing.Size(514, 23)
        Me.cbBanda.TabIndex = 186
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(832, 147)
        Me.Label125.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(78, 17)
        Me.Label125.TabIndex = 848
        Me.Label125.Text = "N° Pulsanti"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(455, 93)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = "Banda"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVersionProduct
        '
        Me.txtVersionProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersionProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtVersionProduct.Location = New System.Drawing.Point(754, 293)
        Me.txtVersionProduct.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtVersionProduct.MaxLength = 15
        Me.txtVersionProduct.Name = "txtVersionProduct"
        Me.txtVersionProduct.Size = New System.Drawing.Size(292, 21)
        Me.txtVersionProduct.TabIndex = 187
        Me.txtVersionProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(453, 67)
        Me.Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 17)
        Me.Label30.TabIndex = 846
        Me.Label30.Text = "Modello"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rbQ2)
        Me.GroupBox9.Controls.Add(Me.rbQ1)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(532, 113)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(120, 36)
        Me.GroupBox9.TabIndex = 859
        Me.GroupBox9.TabStop = False
        '
        'rbQ2
        '
        Me.rbQ2.AutoSize = True
        Me.rbQ2.Location = New System.Drawing.Point(66, 13)
        Me.rbQ2.Name = "rbQ2"
        Me.rbQ2.Size = New System.Drawing.Size(33, 20)
        Me.rbQ2.TabIndex = 858
        Me.rbQ2.Text = "2"
        Me.rbQ2.UseVisualStyleBackColor = True
        '
        'rbQ1
        '
        Me.rbQ1.AutoSize = True
        Me.rbQ1.Checked = True
        Me.rbQ1.Location = New System.Drawing.Point(23, 13)
        Me.rbQ1.Name = "rbQ1"
        Me.rbQ1.Size = New System.Drawing.Size(33, 20)
        Me.rbQ1.TabIndex = 857
        Me.rbQ1.TabStop = True
        Me.rbQ1.Text = "1"
        Me.rbQ1.UseVisualStyleBackColor = True
        '
        'Param2
        '
        Me.Param2.Controls.Add(Me.pnlInput)
        Me.Param2.Location = New System.Drawing.Point(4, 26)
        Me.Param2.Margin = New System.Windows.Forms.Padding(4)
        Me.Param2.Name = "Param2"
        Me.Param2.Padding = New System.Windows.Forms.Padding(4)
        Me.Param2.Size = New System.Drawing.Size(1085, 486)
        Me.Param2.TabIndex = 1
        Me.Param2.Text = "Filtraggi standard"
        Me.Param2.UseVisualStyleBackColor = True
        '
        'pnlInput
        '
        Me.pnlInput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlInput.Controls.Add(Me.Label90)
        Me.pnlInput.Controls.Add(Me.Label87)
        Me.pnlInput.Controls.Add(Me.Label86)
        Me.pnlInput.Controls.Add(Me.Label85)
        Me.pnlInput.Controls.Add(Me.Label84)
        Me.pnlInput.Controls.Add(Me.Label88)
        Me.pnlInput.Controls.Add(Me.Label110)
        Me.pnlInput.Controls.Add(Me.Label129)
        Me.pnlInput.Controls.Add(Me.Label130)
        Me.pnlInput.Controls.Add(Me.Label108)
        Me.pnlInput.Controls.Add(Me.GroupBox3)
        Me.pnlInput.Controls.Add(Me.Label68)
        Me.pnlInput.Controls.Add(Me.GroupBox8)
        Me.pnlInput.Controls.Add(Me.gbInp7)
        Me.pnlInput.Controls.Add(Me.GroupBox10)
        Me.pnlInput.Controls.Add(Me.GroupBox11)
        Me.pnlInput.Controls.Add(Me.GroupBox5)
        Me.pnlInput.Controls.Add(Me.GroupBox7)
        Me.pnlInput.Controls.Add(Me.GroupBox4)
        Me.pnlInput.Controls.Add(Me.Label52)
        Me.pnlInput.Controls.Add(Me.Label51)
        Me.pnlInput.Controls.Add(Me.gbInp1)
        Me.pnlInput.Controls.Add(Me.Label50)
        Me.pnlInput.Controls.Add(Me.Label73)
        Me.pnlInput.Controls.Add(Me.Label71)
        Me.pnlInput.Controls.Add(Me.Label72)
        Me.pnlInput.Controls.Add(Me.Label27)
        Me.pnlInput.Location = New System.Drawing.Point(7, 4)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(1068, 476)
        Me.pnlInput.TabIndex = 154
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Red
        Me.Label90.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label90.Location = New System.Drawing.Point(817, 6)
        Me.Label90.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(215, 16)
        Me.Label90.TabIndex = 789
        Me.Label90.Text = "NON MODIFICARE I VALORI!!"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label87.Location = New System.Drawing.Point(1006, 119)
        Me.Label87.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 13)
        Me.Label87.TabIndex = 390
        Me.Label87.Text = "msec"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label86.Location = New System.Drawing.Point(1006, 167)
        Me.Label86.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 13)
        Me.Label86.TabIndex = 389
        Me.Label86.Text = "msec"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label85.Location = New System.Drawing.Point(1006, 210)
        Me.Label85.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(41, 13)
        Me.Label85.TabIndex = 389
        Me.Label85.Text = "msec"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label84.Location = New System.Drawing.Point(1006, 75)
        Me.Label84.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(41, 13)
        Me.Label84.TabIndex = 388
        Me.Label84.Text = "msec"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label88.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label88.Location = New System.Drawing.Point(1002, 304)
        Me.Label88.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(57, 13)
        Me.Label88.TabIndex = 390
        Me.Label88.Text = "secondi"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label110.Location = New System.Drawing.Point(1002, 438)
        Me.Label110.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(57, 13)
        Me.Label110.TabIndex = 391
        Me.Label110.Text = "secondi"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label129.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label129.Location = New System.Drawing.Point(1002, 347)
        Me.Label129.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(57, 13)
        Me.Label129.TabIndex = 391
        Me.Label129.Text = "secondi"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label130.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label130.Location = New System.Drawing.Point(1002, 395)
        Me.Label130.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(57, 13)
        Me.Label130.TabIndex = 391
        Me.Label130.Text = "secondi"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label108.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label108.Location = New System.Drawing.Point(1002, 257)
        Me.Label108.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(57, 13)
        Me.Label108.TabIndex = 391
        Me.Label108.Text = "secondi"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.cbInp9)
        Me.GroupBox3.Controls.Add(Me.cbStOn9)
        Me.GroupBox3.Controls.Add(Me.txtId9)
        Me.GroupBox3.Controls.Add(Me.txtToff9)
        Me.GroupBox3.Controls.Add(Me.txtTon9)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 424)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox3.TabIndex = 788
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "9"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
    End Sub

End Class
