Partial Class formBasePkt

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBasePkt))
        '
        'rbIndipendente
        '
        Me.rbIndipendente.TabIndex = 791
        Me.rbIndipendente.TabStop = True
        Me.rbIndipendente.Text = "Timer assente.  Il Tasto 1 è disponibile come pulsante indipendente. "
        Me.rbIndipendente.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.Location = New System.Drawing.Point(168, 53)
        Me.Label123.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(44, 13)
        Me.Label123.TabIndex = 845
        Me.Label123.Text = "secondi"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbPreAll
        '
        Me.rbPreAll.AutoSize = True
        Me.rbPreAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPreAll.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbPreAll.Location = New System.Drawing.Point(282, 40)
        Me.rbPreAll.Margin = New System.Windows.Forms.Padding(4)
        Me.rbPreAll.Name = "rbPreAll"
        Me.rbPreAll.Size = New System.Drawing.Size(536, 21)
        Me.rbPreAll.TabIndex = 132
        Me.rbPreAll.TabStop = True
        Me.rbPreAll.Text = "Timer di controllo Stato di Preallarme. Il Tasto 1 comanda lo Start/Stop del Tim" & _
            "er."
        Me.rbPreAll.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(104, 87)
        Me.PictureBox3.TabIndex = 122
        Me.PictureBox3.TabStop = False
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label150.Location = New System.Drawing.Point(279, 98)
        Me.Label150.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(336, 17)
        Me.Label150.TabIndex = 144
        Me.Label150.Text = "Tempo di Preavviso prima della Scadenza del Timer"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAllerta
        '
        Me.txtAllerta.BackColor = System.Drawing.Color.White
        Me.txtAllerta.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllerta.ForeColor = System.Drawing.Color.Black
        Me.txtAllerta.Location = New System.Drawing.Point(696, 95)
        Me.txtAllerta.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtAllerta.Name = "txtAllerta"
        Me.txtAllerta.Size = New System.Drawing.Size(54, 23)
        Me.txtAllerta.TabIndex = 145
        Me.txtAllerta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAllerta, "0 .. 240")
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage4.Controls.Add(Me.PictureBox12)
        Me.TabPage4.Controls.Add(Me.PictureBox11)
        Me.TabPage4.Controls.Add(Me.PictureBox9)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.Panel3)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1107, 523)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Ingressi e Uscite"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox12.Location = New System.Drawing.Point(13, 390)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(112, 101)
        Me.PictureBox12.TabIndex = 792
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox11.Location = New System.Drawing.Point(987, 215)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(107, 101)
        Me.PictureBox11.TabIndex = 791
        Me.PictureBox11.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(13, 215)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(112, 101)
        Me.PictureBox9.TabIndex = 790
        Me.PictureBox9.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(13, 34)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 115)
        Me.PictureBox1.TabIndex = 787
        Me.PictureBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.txtNote)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.gbAssignInput)
        Me.Panel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Panel3.Location = New System.Drawing.Point(133, 8)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(847, 511)
        Me.Panel3.TabIndex = 786
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNote.Location = New System.Drawing.Point(353, 395)
        Me.txtNote.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtNote.MaxLength = 63
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtNote.Size = New System.Drawing.Size(470, 102)
        Me.txtNote.TabIndex = 148
        Me.txtNote.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Location = New System.Drawing.Point(43, 434)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(252, 17)
        Me.Label34.TabIndex = 147
        Me.Label34.Text = "Note di Installazione [max. 63 caratteri]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbAssignInput
        '
        Me.gbAssignInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAssignInput.Controls.Add(Me.Label65)
        Me.gbAssignInput.Controls.Add(Me.cbInputTest)
        Me.gbAssignInput.Controls.Add(Me.txtSurvival)
        Me.gbAssignInput.Controls.Add(Me.cbInputManLock)
        Me.gbAssignInput.Controls.Add(Me.Label23)
        Me.gbAssignInput.Controls.Add(Me.cbInputManGround)
        Me.gbAssignInput.Controls.Add(Me.cbInputSwitch3)
        Me.gbAssignInput.Controls.Add(Me.cbInputSwitch4)
        Me.gbAssignInput.Controls.Add(Me.cbInputLowBatt)
        Me.gbAssignInput.Controls.Add(Me.cbInputSwitch2)
        Me.gbAssignInput.Controls.Add(Me.cbInputSwitch1)
        Me.gbAssignInput.Controls.Add(Me.Label33)
        Me.gbAssignInput.Controls.Add(Me.Label32)
        Me.gbAssignInput.Controls.Add(Me.Label31)
        Me.gbAssignInput.Controls.Add(Me.Label24)
        Me.gbAssignInput.Controls.Add(Me.Label20)
        Me.gbAssignInput.Controls.Add(Me.Label21)
        Me.gbAssignInput.Controls.Add(Me.Label66)
        Me.gbAssignInput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbAssignInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAssignInput.ForeColor = System.Drawing.Color.Black
        Me.gbAssignInput.Location = New System.Drawing.Point(15, 17)
        Me.gbAssignInput.Margin = New System.Windows.Forms.Padding(4)
        Me.gbAssignInput.Name = "gbAssignInput"
        Me.gbAssignInput.Padding = New System.Windows.Forms.Padding(4)
        Me.gbAssignInput.Size = New System.Drawing.Size(808, 363)
        Me.gbAssignInput.TabIndex = 134
        Me.gbAssignInput.TabStop = False
        Me.gbAssignInput.Text = "Assegnamento Ingressi"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Location = New System.Drawing.Point(27, 37)
        Me.Label65.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(353, 18)
        Me.Label65.TabIndex = 139
        Me.Label65.Text = "Scadenza Timer di Controllo o Pressione Pulsante 1"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbInputTest
        '
        Me.cbInputTest.BackColor = System.Drawing.Color.White
        Me.cbInputTest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputTest.ForeColor = System.Drawing.Color.Black
        Me.cbInputTest.FormattingEnabled = True
        Me.cbInputTest.Location = New System.Drawing.Point(559, 280)
        Me.cbInputTest.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputTest.Name = "cbInputTest"
        Me.cbInputTest.Size = New System.Drawing.Size(176, 25)
        Me.cbInputTest.TabIndex = 152
        '
        'txtSurvival
        '
        Me.txtSurvival.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurvival.ForeColor = System.Drawing.Color.Black
        Me.txtSurvival.Location = New System.Drawing.Point(559, 322)
        Me.txtSurvival.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtSurvival.Name = "txtSurvival"
        Me.txtSurvival.Size = New System.Drawing.Size(113, 23)
        Me.txtSurvival.TabIndex = 144
        Me.txtSurvival.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSurvival, "0 ... 1440")
        '
        'cbInputManLock
        '
        Me.cbInputManLock.BackColor = System.Drawing.Color.White
        Me.cbInputManLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputManLock.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbInputManLock.FormattingEnabled = True
        Me.cbInputManLock.Location = New System.Drawing.Point(400, 222)
        Me.cbInputManLock.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputManLock.Name = "cbInputManLock"
        Me.cbInputManLock.Size = New System.Drawing.Size(79, 25)
        Me.cbInputManLock.TabIndex = 150
        Me.cbInputManLock.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(27, 324)
        Me.Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(388, 18)
        Me.Label23.TabIndex = 145
        Me.Label23.Text = "Tempo fra Trasmissioni Periodiche di Pocket Vivo [minuti]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbInputManGround
        '
        Me.cbInputManGround.BackColor = System.Drawing.Color.White
        Me.cbInputManGround.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputManGround.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputManGround.ForeColor = System.Drawing.Color.Black
        Me.cbInputManGround.FormattingEnabled = True
        Me.cbInputManGround.Location = New System.Drawing.Point(559, 198)
        Me.cbInputManGround.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputManGround.Name = "cbInputManGround"
        Me.cbInputManGround.Size = New System.Drawing.Size(176, 25)
        Me.cbInputManGround.TabIndex = 148
        '
        'cbInputSwitch3
        '
        Me.cbInputSwitch3.BackColor = System.Drawing.Color.White
        Me.cbInputSwitch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputSwitch3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputSwitch3.ForeColor = System.Drawing.Color.Black
        Me.cbInputSwitch3.FormattingEnabled = True
        Me.cbInputSwitch3.Location = New System.Drawing.Point(559, 116)
        Me.cbInputSwitch3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputSwitch3.Name = "cbInputSwitch3"
        Me.cbInputSwitch3.Size = New System.Drawing.Size(176, 25)
        Me.cbInputSwitch3.TabIndex = 146
        '
        'cbInputSwitch4
        '
        Me.cbInputSwitch4.BackColor = System.Drawing.Color.White
        Me.cbInputSwitch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputSwitch4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputSwitch4.ForeColor = System.Drawing.Color.Black
        Me.cbInputSwitch4.FormattingEnabled = True
        Me.cbInputSwitch4.Location = New System.Drawing.Point(559, 157)
        Me.cbInputSwitch4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputSwitch4.Name = "cbInputSwitch4"
        Me.cbInputSwitch4.Size = New System.Drawing.Size(176, 25)
        Me.cbInputSwitch4.TabIndex = 144
        '
        'cbInputLowBatt
        '
        Me.cbInputLowBatt.BackColor = System.Drawing.Color.White
        Me.cbInputLowBatt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputLowBatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputLowBatt.ForeColor = System.Drawing.Color.Black
        Me.cbInputLowBatt.FormattingEnabled = True
        Me.cbInputLowBatt.Location = New System.Drawing.Point(559, 239)
        Me.cbInputLowBatt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputLowBatt.Name = "cbInputLowBatt"
        Me.cbInputLowBatt.Size = New System.Drawing.Size(176, 25)
        Me.cbInputLowBatt.TabIndex = 142
        '
        'cbInputSwitch2
        '
        Me.cbInputSwitch2.BackColor = System.Drawing.Color.White
        Me.cbInputSwitch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputSwitch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputSwitch2.ForeColor = System.Drawing.Color.Black
        Me.cbInputSwitch2.FormattingEnabled = True
        Me.cbInputSwitch2.Location = New System.Drawing.Point(559, 75)
        Me.cbInputSwitch2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputSwitch2.Name = "cbInputSwitch2"
        Me.cbInputSwitch2.Size = New System.Drawing.Size(176, 25)
        Me.cbInputSwitch2.TabIndex = 140
        '
        'cbInputSwitch1
        '
        Me.cbInputSwitch1.BackColor = System.Drawing.Color.White
        Me.cbInputSwitch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInputSwitch1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputSwitch1.ForeColor = System.Drawing.Color.Black
        Me.cbInputSwitch1.FormattingEnabled = True
        Me.cbInputSwitch1.Location = New System.Drawing.Point(559, 34)
        Me.cbInputSwitch1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbInputSwitch1.Name = "cbInputSwitch1"
        Me.cbInputSwitch1.Size = New System.Drawing.Size(176, 25)
        Me.cbInputSwitch1.TabIndex = 138
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Location = New System.Drawing.Point(27, 283)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(410, 18)
        Me.Label33.TabIndex = 153
        Me.Label33.Text = "Variazione di Prova per Trasmissioni  Periodiche Pocket Vivo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Location = New System.Drawing.Point(213, 224)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(186, 17)
        Me.Label32.TabIndex = 151
        Me.Label32.Text = "Rilevamento Uomo Immobile"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Location = New System.Drawing.Point(27, 201)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(314, 18)
        Me.Label31.TabIndex = 149
        Me.Label31.Text = "Rilevamento Uomo a Terra  o Uomo Immobile"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Location = New System.Drawing.Point(27, 119)
        Me.Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(260, 18)
        Me.Label24.TabIndex = 147
        Me.Label24.Text = "Pressione Pulsante 3 (vers. 4 pulsanti)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(27, 160)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(194, 18)
        Me.Label20.TabIndex = 145
        Me.Label20.Text = "Pressione Pulsante 4 (SOS)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(27, 242)
        Me.Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(166, 18)
        Me.Label21.TabIndex = 143
        Me.Label21.Text = "Stato di Batteria Scarica"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label66.Location = New System.Drawing.Point(27, 78)
        Me.Label66.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(260, 18)
        Me.Label66.TabIndex = 141
        Me.Label66.Text = "Pressione Pulsante 2 (vers. 4 pulsanti)"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Location = New System.Drawing.Point(987, 34)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(111, 105)
        Me.PictureBox6.TabIndex = 788
        Me.PictureBox6.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(1107, 523)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Log & Service"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel5.Controls.Add(Me.PanelUpLoad)
        Me.Panel5.Location = New System.Drawing.Point(1, 4)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1099, 510)
        Me.Panel5.TabIndex = 551
        '
        'PanelUpLoad
        '
        Me.PanelUpLoad.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelUpLoad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelUpLoad.Controls.Add(Me.btnStopUpload)
        Me.PanelUpLoad.Controls.Add(Me.txtApp)
        Me.PanelUpLoad.Controls.Add(Me.Label92)
        Me.PanelUpLoad.Controls.Add(Me.btnStartUpLoad)
        Me.PanelUpLoad.Controls.Add(Me.btnGetApp)
        Me.PanelUpLoad.Controls.Add(Me.lblBlock)
        Me.PanelUpLoad.Controls.Add(Me.Label22)
        Me.PanelUpLoad.Controls.Add(Me.ProgressBar1)
        Me.PanelUpLoad.Controls.Add(Me.Label63)
        Me.PanelUpLoad.Location = New System.Drawing.Point(112, 56)
        Me.PanelUpLoad.Name = "PanelUpLoad"
        Me.PanelUpLoad.Size = New System.Drawing.Size(885, 410)
        Me.PanelUpLoad.TabIndex = 795
        '
        'btnStopUpload
        '
        Me.btnStopUpload.Location = New System.Drawing.Point(359, 198)
        Me.btnStopUpload.Name = "btnStopUpload"
        Me.btnStopUpload.Size = New System.Drawing.Size(197, 43)
        Me.btnStopUpload.TabIndex = 863
        Me.btnStopUpload.Text = "Annulla"
        Me.btnStopUpload.UseVisualStyleBackColor = True
        '
        'txtApp
        '
        Me.txtApp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApp.Location = New System.Drawing.Point(248, nBFLASH)
        Me.txtApp.Name = "txtApp"
        Me.txtApp.ReadOnly = True
        Me.txtApp.Size = New System.Drawing.Size(412, 22)
        Me.txtApp.TabIndex = 862
        Me.txtApp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(193, nBFLASH)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(27, 15)
        Me.Label92.TabIndex = 861
        Me.Label92.Text = "File"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStartUpLoad
        '
        Me.btnStartUpLoad.BackColor = System.Drawing.Color.Transparent
        Me.btnStartUpLoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnStartUpLoad.Enabled = False
        Me.btnStartUpLoad.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnStartUpLoad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnStartUpLoad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnStartUpLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartUpLoad.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartUpLoad.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnStartUpLoad.Image = CType(resources.GetObject("btnStartUpLoad.Image"), System.Drawing.Image)
        Me.btnStartUpLoad.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnStartUpLoad.Location = New System.Drawing.Point(478, 23)
        Me.btnStartUpLoad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnStartUpLoad.Name = "btnStartUpLoad"
        Me.btnStartUpLoad.Size = New System.Drawing.Size(78, 78)
        Me.btnStartUpLoad.TabIndex = 860
        Me.btnStartUpLoad.Text = "Start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Upload"
        Me.btnStartUpLoad.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnStartUpLoad, "Avvia Upload quando il pocket è pronto")
        Me.btnStartUpLoad.UseVisualStyleBackColor = False
        '
        'btnGetApp
        '
        Me.btnGetApp.BackColor = System.Drawing.Color.Transparent
        Me.btnGetApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGetApp.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnGetApp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnGetApp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnGetApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetApp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetApp.Image = CType(resources.GetObject("btnGetApp.Image"), System.Drawing.Image)
        Me.btnGetApp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGetApp.Location = New System.Drawing.Point(359, 23)
        Me.btnGetApp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGetApp.Name = "btnGetApp"
        Me.btnGetApp.Size = New System.Drawing.Size(78, 78)
        Me.btnGetApp.TabIndex = 858
        Me.btnGetApp.Text = "Carica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "File"
        Me.btnGetApp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnGetApp, "Carica File Firmware")
        Me.btnGetApp.UseVisualStyleBackColor = False
        '
        'lblBlock
        '
        Me.lblBlock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBlock.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock.Location = New System.Drawing.Point(196, 160)
        Me.lblBlock.Name = "lblBlock"
        Me.lblBlock.Size = New System.Drawing.Size(35, 24)
        Me.lblBlock.TabIndex = 796
        Me.lblBlock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBlock.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label22.Location = New System.Drawing.Point(63, 248)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(758, 149)
        Me.Label22.TabIndex = 856
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(248, 160)
        Me.ProgressBar1.Maximum = 78
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(412, 24)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 855
        Me.ProgressBar1.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label63.Location = New System.Drawing.Point(63, 43)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(116, 16)
        Me.Label63.TabIndex = 795
        Me.Label63.Text = "Upload Firmware"
        '
        'TabPage10
        '
        Me.TabPage10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage10.Controls.Add(Me.TabControl2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 26)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1107, 523)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "Produzione"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.Param2)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(7, 4)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1093, 516)
        Me.TabControl2.TabIndex = 787
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.pnlTEST)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1085, 486)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = " EEPROM - N. di serie - Test "
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'pnlTEST
        '
        Me.pnlTEST.Controls.Add(Me.GroupBox17)
        Me.pnlTEST.Controls.Add(Me.GroupBox15)
        Me.pnlTEST.Controls.Add(Me.txtSerialProduct)
        Me.pnlTEST.Controls.Add(Me.txtHwVersion)
        Me.pnlTEST.Controls.Add(Me.txtIdProduct)
        Me.pnlTEST.Controls.Add(Me.Label155)
        Me.pnlTEST.Controls.Add(Me.txtDataProduct)
        Me.pnlTEST.Controls.Add(Me.Label42)
        Me.pnlTEST.Controls.Add(Me.txtRelease)
        Me.pnlTEST.Controls.Add(Me.Label136)
        Me.pnlTEST.Controls.Add(Me.Label154)
        Me.pnlTEST.Controls.Add(Me.Label47)
        Me.pnlTEST.Controls.Add(Me.txtFwVersion)
        Me.pnlTEST.Controls.Add(Me.Label1)
        Me.pnlTEST.Controls.Add(Me.Label153)
        Me.pnlTEST.Controls.Add(Me.cbModel)
        Me.pnlTEST.Controls.Add(Me.txtInputNumber)
        Me.pnlTEST.Controls.Add(Me.cbBanda)
        Me.pnlTEST.Controls.Add(Me.Label125)
        Me.pnlTEST.Controls.Add(Me.Label2)
        Me.pnlTEST.Controls.Add(Me.txtVersionProduct)
        Me.pnlTEST.Controls.Add(Me.Label30)
        Me.pnlTEST.Controls.Add(Me.GroupBox9)
        Me.pnlTEST.Location = New System.Drawing.Point(7, 5)
        Me.pnlTEST.Name = "pnlTEST"
        Me.pnlTEST.Size = New System.Drawing.Size(1071, 478)
        Me.pnlTEST.TabIndex = 0
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBox17.Controls.Add(Me.txtP11)
        Me.GroupBox17.Controls.Add(Me.btnWriteEeprom)
        Me.GroupBox17.Controls.Add(Me.Label19)
        Me.GroupBox17.Controls.Add(Me.Label173)
        Me.GroupBox17.Controls.Add(Me.txtp1)
        Me.GroupBox17.Controls.Add(Me.chkStocK)
        Me.GroupBox17.Controls.Add(Me.Label172)
        Me.GroupBox17.Controls.Add(Me.txtp2)
        Me.GroupBox17.Controls.Add(Me.lblEeprom)
        Me.GroupBox17.Controls.Add(Me.Label171)
        Me.GroupBox17.Controls.Add(Me.btnOriginal)
        Me.GroupBox17.Controls.Add(Me.txtp3)
        Me.GroupBox17.Controls.Add(Me.Label170)
        Me.GroupBox17.Controls.Add(Me.btnReadEeprom)
        Me.GroupBox17.Controls.Add(Me.txtp10)
        Me.GroupBox17.Controls.Add(Me.txtp6)
        Me.GroupBox17.Controls.Add(Me.Label169)
        Me.GroupBox17.Controls.Add(Me.Label174)
        Me.GroupBox17.Controls.Add(Me.txtp9)
        Me.GroupBox17.Controls.Add(Me.txtp8)
        Me.GroupBox17.Controls.Add(Me.Label164)
        Me.GroupBox17.Controls.Add(Me.Label175)
        Me.GroupBox17.Controls.Add(Me.txtp4)
        Me.GroupBox17.Controls.Add(Me.txtp7)
        Me.GroupBox17.Controls.Add(Me.Label177)
        Me.GroupBox17.Controls.Add(Me.Label176)
        Me.GroupBox17.Controls.Add(Me.txtp5)
        Me.GroupBox17.Location = New System.Drawing.Point(18, 13)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(356, 456)
        Me.GroupBox17.TabIndex = 819
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Parametri di Collaudo in EEPROM"
        '
        'txtP11
        '
        Me.txtP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtP11.Location = New System.Drawing.Point(253, 347)
        Me.txtP11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtP11.MaxLength = 4
        Me.txtP11.Name = "txtP11"
        Me.txtP11.Size = New System.Drawing.Size(95, 20)
        Me.txtP11.TabIndex = 815
        Me.txtP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnWriteEeprom
        '
        Me.btnWriteEeprom.BackColor = System.Drawing.Color.PowderBlue
        Me.btnWriteEeprom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnWriteEeprom.Enabled = False
        Me.btnWriteEeprom.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnWriteEeprom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnWriteEeprom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnWriteEeprom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWriteEeprom.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteEeprom.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWriteEeprom.Location = New System.Drawing.Point(198, 29)
        Me.btnWriteEeprom.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnWriteEeprom.Name = "btnWriteEeprom"
        Me.btnWriteEeprom.Size = New System.Drawing.Size(150, 43)
        Me.btnWriteEeprom.TabIndex = 552
        Me.btnWriteEeprom.Text = "Scrivi Parametri di Collaudo"
        Me.btnWriteEeprom.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(9, 350)
        Me.Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 816
        Me.Label19.Text = "Adjust Second"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label173.Location = New System.Drawing.Point(9, 142)
        Me.Label173.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(121, 13)
        Me.Label173.TabIndex = 403
        Me.Label173.Text = "Valore Calibrazione FRC"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp1
        '
        Me.txtp1.BackColor = System.Drawing.Color.White
        Me.txtp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp1.Location = New System.Drawing.Point(253, 139)
        Me.txtp1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp1.MaxLength = 5
        Me.txtp1.Name = "txtp1"
        Me.txtp1.ShortcutsEnabled = False
        Me.txtp1.Size = New System.Drawing.Size(95, 20)
        Me.txtp1.TabIndex = 402
        Me.txtp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkStocK
        '
        Me.chkStocK.AutoSize = True
        Me.chkStocK.Checked = True
        Me.chkStocK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStocK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStocK.Location = New System.Drawing.Point(198, 387)
        Me.chkStocK.Name = "chkStocK"
        Me.chkStocK.Size = New System.Drawing.Size(39, 17)
        Me.chkStocK.TabIndex = 789
        Me.chkStocK.Text = "SI"
        Me.chkStocK.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label172.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label172.Location = New System.Drawing.Point(9, 164)
        Me.Label172.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(69, 13)
        Me.Label172.TabIndex = 405
        Me.Label172.Text = "Adjust TEMP"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp2
        '
        Me.txtp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp2.Location = New System.Drawing.Point(253, 161)
        Me.txtp2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp2.MaxLength = 5
        Me.txtp2.Name = "txtp2"
        Me.txtp2.Size = New System.Drawing.Size(95, 20)
        Me.txtp2.TabIndex = 404
        Me.txtp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblEeprom
        '
        Me.lblEeprom.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEeprom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEeprom.Location = New System.Drawing.Point(12, 78)
        Me.lblEeprom.Name = "lblEeprom"
        Me.lblEeprom.Size = New System.Drawing.Size(336, 43)
        Me.lblEeprom.TabIndex = 787
        Me.lblEeprom.Text = "Lettura eeprom non ancora effettuata." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quelli mostrati sono val" & _
            "ori di default."
        Me.lblEeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label171.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label171.Location = New System.Drawing.Point(9, 186)
        Me.Label171.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(74, 13)
        Me.Label171.TabIndex = 407
        Me.Label171.Text = "Adjust VBATT"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOriginal
        '
        Me.btnOriginal.BackColor = System.Drawing.Color.Lavender
        Me.btnOriginal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOriginal.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOriginal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnOriginal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnOriginal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOriginal.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOriginal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOriginal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOriginal.Location = New System.Drawing.Point(10, 411)
        Me.btnOriginal.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnOriginal.Name = "btnOriginal"
        Me.btnOriginal.Size = New System.Drawing.Size(338, 37)
        Me.btnOriginal.TabIndex = 559
        Me.btnOriginal.Text = "Annulla Modifiche"
        Me.btnOriginal.UseVisualStyleBackColor = False
        '
        'txtp3
        '
        Me.txtp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp3.Location = New System.Drawing.Point(253, 183)
        Me.txtp3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtp3.MaxLength = 5
        Me.txtp3.Name = "txtp3"
        Me.txtp3.Size = New System.Drawing.Size(95, 20)
        Me.txtp3.TabIndex = 406
        Me.txtp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label170.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label170.Location = New System.Drawing.Point(9, 388)
        Me.Label170.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(123, 13)
        Me.Label170.TabIndex = 409
        Me.Label170.Text = "Stoccaggio a magazzino"
    End Sub

End Class
