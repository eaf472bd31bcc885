Partial Class formBasePkt

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.pnlProduct1.Controls.Add(Me.Label60)
        Me.pnlProduct1.Controls.Add(Me.txtRedOnPreAll)
        Me.pnlProduct1.Controls.Add(Me.Label38)
        Me.pnlProduct1.Controls.Add(Me.txtGreenONservice)
        Me.pnlProduct1.Controls.Add(Me.Label39)
        Me.pnlProduct1.Controls.Add(Me.txtRedOffPreAll)
        Me.pnlProduct1.Controls.Add(Me.Label40)
        Me.pnlProduct1.Controls.Add(Me.txtGreenToggleP1P4)
        Me.pnlProduct1.Controls.Add(Me.Label48)
        Me.pnlProduct1.Controls.Add(Me.txtRicarica)
        Me.pnlProduct1.Controls.Add(Me.Label37)
        Me.pnlProduct1.Controls.Add(Me.txtDeadBatt)
        Me.pnlProduct1.Controls.Add(Me.Label41)
        Me.pnlProduct1.Controls.Add(Me.txtLowBatt)
        Me.pnlProduct1.Controls.Add(Me.Label46)
        Me.pnlProduct1.Location = New System.Drawing.Point(7, 7)
        Me.pnlProduct1.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlProduct1.Name = "pnlProduct1"
        Me.pnlProduct1.Size = New System.Drawing.Size(1071, 464)
        Me.pnlProduct1.TabIndex = 787
        'txtIntervallo
        Me.txtIntervallo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntervallo.Location = New System.Drawing.Point(910, 238)
        Me.txtIntervallo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIntervallo.MaxLength = 6
        Me.txtIntervallo.Name = "txtIntervallo"
        Me.txtIntervallo.Size = New System.Drawing.Size(89, 20)
        Me.txtIntervallo.TabIndex = 864
        Me.txtIntervallo.Text = "2"
        Me.txtIntervallo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIntervallo, "1..10")
        'Label163
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(588, 241)
        Me.Label163.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(250, 13)
        Me.Label163.TabIndex = 863
        Me.Label163.Text = "Intervallo tra lampeggi di pocket operativo [secondi]"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label162
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label162.Location = New System.Drawing.Point(430, 205)
        Me.Label162.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(44, 13)
        Me.Label162.TabIndex = 861
        Me.Label162.Text = "[100ms]"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkNoLed
        Me.chkNoLed.AutoSize = True
        Me.chkNoLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoLed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkNoLed.Location = New System.Drawing.Point(591, 327)
        Me.chkNoLed.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoLed.Name = "chkNoLed"
        Me.chkNoLed.Size = New System.Drawing.Size(278, 17)
        Me.chkNoLed.TabIndex = 2
        Me.chkNoLed.Text = "Segnalazione a Led Solo per segnalare Stato Batteria"
        Me.chkNoLed.UseVisualStyleBackColor = True
        'chkFeedToggle
        Me.chkFeedToggle.AutoSize = True
        Me.chkFeedToggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFeedToggle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkFeedToggle.Location = New System.Drawing.Point(591, 273)
        Me.chkFeedToggle.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFeedToggle.Name = "chkFeedToggle"
        Me.chkFeedToggle.Size = New System.Drawing.Size(224, 17)
        Me.chkFeedToggle.TabIndex = 788
        Me.chkFeedToggle.Text = "Beep di feedback On/Off funzioni  Toggle"
        Me.chkFeedToggle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFeedToggle.UseVisualStyleBackColor = True
        'chkRiarmaVita
        Me.chkRiarmaVita.AutoSize = True
        Me.chkRiarmaVita.Enabled = False
        Me.chkRiarmaVita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRiarmaVita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkRiarmaVita.Location = New System.Drawing.Point(591, 363)
        Me.chkRiarmaVita.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRiarmaVita.Name = "chkRiarmaVita"
        Me.chkRiarmaVita.Size = New System.Drawing.Size(359, 17)
        Me.chkRiarmaVita.TabIndex = 845
        Me.chkRiarmaVita.Text = "Ricarica Timer di Esistenza in Vita su pressione di un qualsiasi pulsante"
        Me.chkRiarmaVita.UseVisualStyleBackColor = True
        'chkOut
        Me.chkOut.AutoSize = True
        Me.chkOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkOut.Location = New System.Drawing.Point(591, 309)
        Me.chkOut.Margin = New System.Windows.Forms.Padding(4)
        Me.chkOut.Name = "chkOut"
        Me.chkOut.Size = New System.Drawing.Size(164, 17)
        Me.chkOut.TabIndex = 787
        Me.chkOut.Text = "Fuori Servizio per Stoccaggio"
        Me.chkOut.UseVisualStyleBackColor = True
        'chkMove
        Me.chkMove.AutoSize = True
        Me.chkMove.Enabled = False
        Me.chkMove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMove.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkMove.Location = New System.Drawing.Point(591, 345)
        Me.chkMove.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMove.Name = "chkMove"
        Me.chkMove.Size = New System.Drawing.Size(341, 17)
        Me.chkMove.TabIndex = 842
        Me.chkMove.Text = "Ricarica Timer di Esistenza in Vita in base al movimento del Pocket"
        Me.chkMove.UseVisualStyleBackColor = True
        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label147.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label147.Location = New System.Drawing.Point(999, 219)
        Me.Label147.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(38, 13)
        Me.Label147.TabIndex = 410
        Me.Label147.Text = "[20ms]"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label146.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label146.Location = New System.Drawing.Point(999, 198)
        Me.Label146.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(38, 13)
        Me.Label146.TabIndex = 409
        Me.Label146.Text = "[20ms]"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label145
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label145.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label145.Location = New System.Drawing.Point(999, 176)
        Me.Label145.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(38, 13)
        Me.Label145.TabIndex = 408
        Me.Label145.Text = "[20ms]"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label144.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label144.Location = New System.Drawing.Point(999, 153)
        Me.Label144.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(38, 13)
        Me.Label144.TabIndex = 407
        Me.Label144.Text = "[20ms]"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label143.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label143.Location = New System.Drawing.Point(429, 402)
        Me.Label143.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(38, 13)
        Me.Label143.TabIndex = 406
        Me.Label143.Text = "[20ms]"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label142.Location = New System.Drawing.Point(429, 382)
        Me.Label142.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(38, 13)
        Me.Label142.TabIndex = 405
        Me.Label142.Text = "[20ms]"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Location = New System.Drawing.Point(429, 360)
        Me.Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 13)
        Me.Label45.TabIndex = 404
        Me.Label45.Text = "[20ms]"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(429, 339)
        Me.Label44.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 403
        Me.Label44.Text = "[20ms]"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Location = New System.Drawing.Point(430, 183)
        Me.Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 13)
        Me.Label43.TabIndex = 402
        Me.Label43.Text = "[100ms]"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtAllertaBatteria
        Me.txtAllertaBatteria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllertaBatteria.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtAllertaBatteria.Location = New System.Drawing.Point(330, 113)
        Me.txtAllertaBatteria.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtAllertaBatteria.MaxLength = 5
        Me.txtAllertaBatteria.Name = "txtAllertaBatteria"
        Me.txtAllertaBatteria.Size = New System.Drawing.Size(95, 20)
        Me.txtAllertaBatteria.TabIndex = 400
        Me.txtAllertaBatteria.Text = "3700"
        Me.txtAllertaBatteria.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAllertaBatteria, "2600 .. 4600  mV")
        'Label141
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label141.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label141.Location = New System.Drawing.Point(14, 114)
        Me.Label141.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(146, 13)
        Me.Label141.TabIndex = 401
        Me.Label141.Text = "Tensione Allerta Batteria [mV]"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtTimeReboot
        Me.txtTimeReboot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeReboot.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTimeReboot.Location = New System.Drawing.Point(910, 62)
        Me.txtTimeReboot.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtTimeReboot.MaxLength = 5
        Me.txtTimeReboot.Name = "txtTimeReboot"
        Me.txtTimeReboot.Size = New System.Drawing.Size(89, 20)
        Me.txtTimeReboot.TabIndex = 151
        Me.txtTimeReboot.Text = "40"
        Me.txtTimeReboot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeReboot, "20 .. 40")
        'txtGreenToggleP2P3
        Me.txtGreenToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenToggleP2P3.Location = New System.Drawing.Point(910, 84)
        Me.txtGreenToggleP2P3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtGreenToggleP2P3.MaxLength = 4
        Me.txtGreenToggleP2P3.Name = "txtGreenToggleP2P3"
        Me.txtGreenToggleP2P3.Size = New System.Drawing.Size(89, 20)
        Me.txtGreenToggleP2P3.TabIndex = 153
        Me.txtGreenToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenToggleP2P3, "1000 ... 6000")
        'txtGreenOnToggleP2P3
        Me.txtGreenOnToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenOnToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenOnToggleP2P3.Location = New System.Drawing.Point(910, 106)
        Me.txtGreenOnToggleP2P3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtGreenOnToggleP2P3.MaxLength = 4
        Me.txtGreenOnToggleP2P3.Name = "txtGreenOnToggleP2P3"
        Me.txtGreenOnToggleP2P3.Size = New System.Drawing.Size(89, 20)
        Me.txtGreenOnToggleP2P3.TabIndex = 145
        Me.txtGreenOnToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenOnToggleP2P3, "60 ... 1000")
        'txtGreenOffToggleP2P3
        Me.txtGreenOffToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenOffToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenOffToggleP2P3.Location = New System.Drawing.Point(910, 128)
        Me.txtGreenOffToggleP2P3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtGreenOffToggleP2P3.MaxLength = 4
        Me.txtGreenOffToggleP2P3.Name = "txtGreenOffToggleP2P3"
        Me.txtGreenOffToggleP2P3.Size = New System.Drawing.Size(89, 20)
        Me.txtGreenOffToggleP2P3.TabIndex = 140
        Me.txtGreenOffToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenOffToggleP2P3, "60 ... 1000")
        'Label139
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label139.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label139.Location = New System.Drawing.Point(999, 133)
        Me.Label139.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(44, 13)
        Me.Label139.TabIndex = 398
        Me.Label139.Text = "[100ms]"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label138
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label138.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label138.Location = New System.Drawing.Point(999, 110)
        Me.Label138.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(44, 13)
        Me.Label138.TabIndex = 397
        Me.Label138.Text = "[100ms]"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label137
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label137.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label137.Location = New System.Drawing.Point(999, 87)
        Me.Label137.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(44, 13)
        Me.Label137.TabIndex = 396
        Me.Label137.Text = "[100ms]"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label135
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label135.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label135.Location = New System.Drawing.Point(430, 249)
        Me.Label135.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(44, 13)
        Me.Label135.TabIndex = 394
        Me.Label135.Text = "[100ms]"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label134.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label134.Location = New System.Drawing.Point(430, 227)
        Me.Label134.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(44, 13)
        Me.Label134.TabIndex = 393
        Me.Label134.Text = "[100ms]"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label133.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label133.Location = New System.Drawing.Point(430, 161)
        Me.Label133.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(44, 13)
        Me.Label133.TabIndex = 392
        Me.Label133.Text = "[100ms]"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label132
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label132.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label132.Location = New System.Drawing.Point(430, 139)
        Me.Label132.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(44, 13)
        Me.Label132.TabIndex = 391
        Me.Label132.Text = "[100ms]"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtCoda
        Me.txtCoda.BackColor = System.Drawing.Color.White
        Me.txtCoda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoda.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCoda.Location = New System.Drawing.Point(330, 356)
        Me.txtCoda.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCoda.MaxLength = 6
        Me.txtCoda.Name = "txtCoda"
        Me.txtCoda.Size = New System.Drawing.Size(95, 20)
        Me.txtCoda.TabIndex = 193
        Me.txtCoda.Text = "0"
        Me.txtCoda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCoda, "0 .. 300 ms")
        'Label128
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label128.Location = New System.Drawing.Point(14, 359)
        Me.Label128.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(163, 13)
        Me.Label128.TabIndex = 194
        Me.Label128.Text = "Tempo Coda Trasmissione Radio"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtBeepOn
        Me.txtBeepOn.BackColor = System.Drawing.Color.White
        Me.txtBeepOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeepOn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtBeepOn.Location = New System.Drawing.Point(330, 334)
        Me.txtBeepOn.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtBeepOn.MaxLength = 5
        Me.txtBeepOn.Name = "txtBeepOn"
        Me.txtBeepOn.Size = New System.Drawing.Size(95, 20)
        Me.txtBeepOn.TabIndex = 191
        Me.txtBeepOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtBeepOn, "0 .. 4000 ms")
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(14, 337)
        Me.Label106.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(139, 13)
        Me.Label106.TabIndex = 192
        Me.Label106.Text = "Durata Beep On per Allarme"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtNumberBeep
        Me.txtNumberBeep.BackColor = System.Drawing.Color.White
        Me.txtNumberBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumberBeep.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNumberBeep.Location = New System.Drawing.Point(330, 312)
        Me.txtNumberBeep.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtNumberBeep.Name = "txtNumberBeep"
        Me.txtNumberBeep.Size = New System.Drawing.Size(95, 20)
        Me.txtNumberBeep.TabIndex = 189
        Me.txtNumberBeep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNumberBeep, "0 .. 10")
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(14, 315)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(193, 13)
        Me.Label16.TabIndex = 190
        Me.Label16.Text = "Numero Beep Segnalazione TX Allarme"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'chkToggle23
        Me.chkToggle23.AutoSize = True
        Me.chkToggle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkToggle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkToggle23.Location = New System.Drawing.Point(591, 291)
        Me.chkToggle23.Margin = New System.Windows.Forms.Padding(4)
        Me.chkToggle23.Name = "chkToggle23"
        Me.chkToggle23.Size = New System.Drawing.Size(184, 17)
        Me.chkToggle23.TabIndex = 181
        Me.chkToggle23.Text = "Funzione Toggle con Pulsanti 2-3"
        Me.chkToggle23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkToggle23.UseVisualStyleBackColor = True
        'txtRipristino
        Me.txtRipristino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRipristino.Location = New System.Drawing.Point(910, 216)
        Me.txtRipristino.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRipristino.MaxLength = 6
        Me.txtRipristino.Name = "txtRipristino"
        Me.txtRipristino.Size = New System.Drawing.Size(89, 20)
        Me.txtRipristino.TabIndex = 180
        Me.txtRipristino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRipristino, "4000 ... 180000")
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(588, 219)
        Me.Label76.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(232, 13)
        Me.Label76.TabIndex = 179
        Me.Label76.Text = "Tempo entro cui generare il ripristino automatico"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtInManGround
        Me.txtInManGround.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInManGround.Location = New System.Drawing.Point(910, 194)
        Me.txtInManGround.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInManGround.MaxLength = 4
        Me.txtInManGround.Name = "txtInManGround"
        Me.txtInManGround.Size = New System.Drawing.Size(89, 20)
        Me.txtInManGround.TabIndex = 178
        Me.txtInManGround.Text = "2600"
        Me.txtInManGround.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtInManGround, "1000 .. 2800")
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(588, 197)
        Me.Label75.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(250, 13)
        Me.Label75.TabIndex = 177
        Me.Label75.Text = "Tempo pressione continua per on/off Uomo a Terra"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtInService
        Me.txtInService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInService.Location = New System.Drawing.Point(910, 172)
        Me.txtInService.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInService.MaxLength = 5
        Me.txtInService.Name = "txtInService"
        Me.txtInService.Size = New System.Drawing.Size(89, 20)
        Me.txtInService.TabIndex = 176
        Me.txtInService.Text = "10000"
        Me.txtInService.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtInService, "4000 ... 20000")
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(588, 175)
        Me.Label74.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(232, 13)
        Me.Label74.TabIndex = 175
        Me.Label74.Text = "Tempo pressione continua per messa in servizio"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label26
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(586, 390)
        Me.Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(451, 30)
        Me.Label26.TabIndex = 174
        Me.Label26.Text = "[Tutti i tempi non specificati sono presentati in millisecondi. A fianco è indica" & _
    "ta la frazione minima, che  può essere 20 o 100 ms]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtMaxBusy869
        Me.txtMaxBusy869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxBusy869.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMaxBusy869.Location = New System.Drawing.Point(330, 289)
        Me.txtMaxBusy869.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtMaxBusy869.MaxLength = 8
        Me.txtMaxBusy869.Name = "txtMaxBusy869"
        Me.txtMaxBusy869.Size = New System.Drawing.Size(95, 20)
        Me.txtMaxBusy869.TabIndex = 168
        Me.txtMaxBusy869.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtMaxBusy869, "0 .. 86400 s")
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Location = New System.Drawing.Point(14, 290)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(228, 13)
        Me.Label36.TabIndex = 169
        Me.Label36.Text = "Tempo massimo impegno canale 869 [secondi]"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtGreenOffservice
        Me.txtGreenOffservice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenOffservice.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenOffservice.Location = New System.Drawing.Point(330, 223)
        Me.txtGreenOffservice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtGreenOffservice.MaxLength = 4
        Me.txtGreenOffservice.Name = "txtGreenOffservice"
        Me.txtGreenOffservice.Size = New System.Drawing.Size(95, 20)
        Me.txtGreenOffservice.TabIndex = 166
        Me.txtGreenOffservice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenOffservice, "100...2000")
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label67.Location = New System.Drawing.Point(14, 224)
        Me.Label67.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(259, 13)
        Me.Label67.TabIndex = 167
        Me.Label67.Text = "Impulso verde OFF per ""in servizio"" (Fine Stoccaggio)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtCheckDuty869
        Me.txtCheckDuty869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckDuty869.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCheckDuty869.Location = New System.Drawing.Point(330, 267)
        Me.txtCheckDuty869.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCheckDuty869.MaxLength = 8
        Me.txtCheckDuty869.Name = "txtCheckDuty869"
        Me.txtCheckDuty869.Size = New System.Drawing.Size(95, 20)
        Me.txtCheckDuty869.TabIndex = 164
        Me.txtCheckDuty869.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCheckDuty869, "0 .. 86400 s")
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label69.Location = New System.Drawing.Point(14, 268)
        Me.Label69.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(261, 13)
        Me.Label69.TabIndex = 165
        Me.Label69.Text = "Tempo riferimento check DUTY CYCLE 869 [secondi]"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtToggleP2P3
        Me.txtToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtToggleP2P3.Location = New System.Drawing.Point(910, 150)
        Me.txtToggleP2P3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtToggleP2P3.MaxLength = 4
        Me.txtToggleP2P3.Name = "txtToggleP2P3"
        Me.txtToggleP2P3.Size = New System.Drawing.Size(89, 20)
        Me.txtToggleP2P3.TabIndex = 162
        Me.txtToggleP2P3.Text = "2600"
        Me.txtToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtToggleP2P3, "1000 .. 2800")
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label49.Location = New System.Drawing.Point(588, 153)
        Me.Label49.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(247, 13)
        Me.Label49.TabIndex = 163
        Me.Label49.Text = "Tempo pressione continua Pls 2-3 x On/Off Toggle"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtFilterSmall
        Me.txtFilterSmall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilterSmall.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFilterSmall.Location = New System.Drawing.Point(330, 378)
        Me.txtFilterSmall.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtFilterSmall.MaxLength = 4
        Me.txtFilterSmall.Name = "txtFilterSmall"
        Me.txtFilterSmall.Size = New System.Drawing.Size(95, 20)
        Me.txtFilterSmall.TabIndex = 155
        Me.txtFilterSmall.Text = "100"
        Me.txtFilterSmall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFilterSmall, "20 ... 160")
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label53.Location = New System.Drawing.Point(588, 87)
        Me.Label53.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(225, 13)
        Me.Label53.TabIndex = 154
        Me.Label53.Text = "Tempo verde fisso/lampeggio toggle Pls2-Pls3"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label54.Location = New System.Drawing.Point(588, 65)
        Me.Label54.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(270, 13)
        Me.Label54.TabIndex = 152
        Me.Label54.Text = "Tempo pressione continua Pls 1 per REBOOT [secondi]"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtDoubleClickTime
        Me.txtDoubleClickTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDoubleClickTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDoubleClickTime.Location = New System.Drawing.Point(330, 400)
        Me.txtDoubleClickTime.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtDoubleClickTime.MaxLength = 4
        Me.txtDoubleClickTime.Name = "txtDoubleClickTime"
        Me.txtDoubleClickTime.Size = New System.Drawing.Size(95, 20)
        Me.txtDoubleClickTime.TabIndex = 149
        Me.txtDoubleClickTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtDoubleClickTime, "120 ... 1000")
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label55.Location = New System.Drawing.Point(14, 404)
        Me.Label55.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(214, 13)
        Me.Label55.TabIndex = 150
        Me.Label55.Text = "Tempo entro cui due pulsanti vanno premuti"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtFliccker
        Me.txtFliccker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFliccker.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFliccker.Location = New System.Drawing.Point(330, 245)
        Me.txtFliccker.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtFliccker.MaxLength = 4
        Me.txtFliccker.Name = "txtFliccker"
        Me.txtFliccker.Size = New System.Drawing.Size(95, 20)
        Me.txtFliccker.TabIndex = 147
        Me.txtFliccker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFliccker, "100..300")
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label56.Location = New System.Drawing.Point(14, 246)
        Me.Label56.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(218, 13)
        Me.Label56.TabIndex = 148
        Me.Label56.Text = "Durata fliccker breve di feedback - led verde"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label57.Location = New System.Drawing.Point(588, 109)
        Me.Label57.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(217, 13)
        Me.Label57.TabIndex = 146
        Me.Label57.Text = "Impulso verde ON per toggle Pls2-Pls3 attivo"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtCalibraFRC
        Me.txtCalibraFRC.BackColor = System.Drawing.Color.White
        Me.txtCalibraFRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibraFRC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCalibraFRC.Location = New System.Drawing.Point(330, 422)
        Me.txtCalibraFRC.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCalibraFRC.MaxLength = 6
        Me.txtCalibraFRC.Name = "txtCalibraFRC"
        Me.txtCalibraFRC.Size = New System.Drawing.Size(95, 20)
        Me.txtCalibraFRC.TabIndex = 143
        Me.txtCalibraFRC.Text = "50"
        Me.txtCalibraFRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCalibraFRC, "50 (da calibrare)")
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label58.Location = New System.Drawing.Point(588, 131)
        Me.Label58.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(221, 13)
        Me.Label58.TabIndex = 141
        Me.Label58.Text = "Impulso verde OFF per toggle Pls2-Pls3 attivo"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(14, 425)
        Me.Label59.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(131, 13)
    End Sub
End Class
