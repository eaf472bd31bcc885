Partial Class formBasePkt

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'CheckBox1
        '
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 155
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(707, 11)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(193, 22)
        Me.TextBox3.TabIndex = 387
        Me.TextBox3.Text = "SOPRAVVIVENZA"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp9
        '
        Me.cbInp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp9.FormattingEnabled = True
        Me.cbInp9.Location = New System.Drawing.Point(29, 11)
        Me.cbInp9.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp9.Name = "cbInp9"
        Me.cbInp9.Size = New System.Drawing.Size(229, 21)
        Me.cbInp9.TabIndex = 386
        '
        'cbStOn9
        '
        Me.cbStOn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn9.FormattingEnabled = True
        Me.cbStOn9.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn9.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn9.Name = "cbStOn9"
        Me.cbStOn9.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn9.TabIndex = 385
        '
        'txtId9
        '
        Me.txtId9.Location = New System.Drawing.Point(605, 14)
        Me.txtId9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId9.MaxLength = 3
        Me.txtId9.Name = "txtId9"
        Me.txtId9.Size = New System.Drawing.Size(81, 22)
        Me.txtId9.TabIndex = 136
        Me.txtId9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId9, "Code 100 ... 999")
        '
        'txtToff9
        '
        Me.txtToff9.Location = New System.Drawing.Point(499, 14)
        Me.txtToff9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff9.MaxLength = 5
        Me.txtToff9.Name = "txtToff9"
        Me.txtToff9.Size = New System.Drawing.Size(87, 22)
        Me.txtToff9.TabIndex = 135
        Me.txtToff9.Text = "1"
        Me.txtToff9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon9
        '
        Me.txtTon9.Location = New System.Drawing.Point(393, 14)
        Me.txtTon9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon9.MaxLength = 5
        Me.txtTon9.Name = "txtTon9"
        Me.txtTon9.ReadOnly = True
        Me.txtTon9.Size = New System.Drawing.Size(87, 22)
        Me.txtTon9.TabIndex = 134
        Me.txtTon9.Text = "1"
        Me.txtTon9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label68.Location = New System.Drawing.Point(40, 34)
        Me.Label68.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(124, 12)
        Me.Label68.TabIndex = 787
        Me.Label68.Text = "Modo di trasmissione"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox5)
        Me.GroupBox8.Controls.Add(Me.TextBox13)
        Me.GroupBox8.Controls.Add(Me.cbInp8)
        Me.GroupBox8.Controls.Add(Me.cbStOn8)
        Me.GroupBox8.Controls.Add(Me.txtId8)
        Me.GroupBox8.Controls.Add(Me.txtToff8)
        Me.GroupBox8.Controls.Add(Me.txtTon8)
        Me.GroupBox8.Location = New System.Drawing.Point(15, 378)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox8.TabIndex = 163
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "8"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 155
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(707, 11)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(193, 22)
        Me.TextBox13.TabIndex = 387
        Me.TextBox13.Text = "BATTERIA"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp8
        '
        Me.cbInp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp8.FormattingEnabled = True
        Me.cbInp8.Location = New System.Drawing.Point(29, 11)
        Me.cbInp8.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp8.Name = "cbInp8"
        Me.cbInp8.Size = New System.Drawing.Size(229, 21)
        Me.cbInp8.TabIndex = 386
        '
        'cbStOn8
        '
        Me.cbStOn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn8.FormattingEnabled = True
        Me.cbStOn8.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn8.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn8.Name = "cbStOn8"
        Me.cbStOn8.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn8.TabIndex = 385
        '
        'txtId8
        '
        Me.txtId8.Location = New System.Drawing.Point(605, 14)
        Me.txtId8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId8.MaxLength = 3
        Me.txtId8.Name = "txtId8"
        Me.txtId8.Size = New System.Drawing.Size(81, 22)
        Me.txtId8.TabIndex = 136
        Me.txtId8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId8, "Code 100 ... 999")
        '
        'txtToff8
        '
        Me.txtToff8.Location = New System.Drawing.Point(499, 14)
        Me.txtToff8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff8.MaxLength = 5
        Me.txtToff8.Name = "txtToff8"
        Me.txtToff8.Size = New System.Drawing.Size(87, 22)
        Me.txtToff8.TabIndex = 135
        Me.txtToff8.Text = "20"
        Me.txtToff8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon8
        '
        Me.txtTon8.Location = New System.Drawing.Point(393, 14)
        Me.txtTon8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon8.MaxLength = 5
        Me.txtTon8.Name = "txtTon8"
        Me.txtTon8.Size = New System.Drawing.Size(87, 22)
        Me.txtTon8.TabIndex = 134
        Me.txtTon8.Text = "10"
        Me.txtTon8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbInp7
        '
        Me.gbInp7.Controls.Add(Me.CheckBox6)
        Me.gbInp7.Controls.Add(Me.TextBox17)
        Me.gbInp7.Controls.Add(Me.cbInp7)
        Me.gbInp7.Controls.Add(Me.cbStOn7)
        Me.gbInp7.Controls.Add(Me.txtId7)
        Me.gbInp7.Controls.Add(Me.txtToff7)
        Me.gbInp7.Controls.Add(Me.txtTon7)
        Me.gbInp7.Location = New System.Drawing.Point(15, 332)
        Me.gbInp7.Margin = New System.Windows.Forms.Padding(4)
        Me.gbInp7.Name = "gbInp7"
        Me.gbInp7.Padding = New System.Windows.Forms.Padding(4)
        Me.gbInp7.Size = New System.Drawing.Size(968, 40)
        Me.gbInp7.TabIndex = 162
        Me.gbInp7.TabStop = False
        Me.gbInp7.Text = "7"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 155
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(707, 11)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(193, 22)
        Me.TextBox17.TabIndex = 387
        Me.TextBox17.Text = "TAP TAP"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp7
        '
        Me.cbInp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp7.FormattingEnabled = True
        Me.cbInp7.Location = New System.Drawing.Point(29, 11)
        Me.cbInp7.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp7.Name = "cbInp7"
        Me.cbInp7.Size = New System.Drawing.Size(229, 21)
        Me.cbInp7.TabIndex = 386
        '
        'cbStOn7
        '
        Me.cbStOn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn7.FormattingEnabled = True
        Me.cbStOn7.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn7.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn7.Name = "cbStOn7"
        Me.cbStOn7.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn7.TabIndex = 385
        '
        'txtId7
        '
        Me.txtId7.Location = New System.Drawing.Point(605, 14)
        Me.txtId7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId7.MaxLength = 3
        Me.txtId7.Name = "txtId7"
        Me.txtId7.Size = New System.Drawing.Size(81, 22)
        Me.txtId7.TabIndex = 136
        Me.txtId7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId7, "Code 100 ... 999")
        '
        'txtToff7
        '
        Me.txtToff7.Enabled = False
        Me.txtToff7.Location = New System.Drawing.Point(499, 14)
        Me.txtToff7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff7.MaxLength = 5
        Me.txtToff7.Name = "txtToff7"
        Me.txtToff7.Size = New System.Drawing.Size(87, 22)
        Me.txtToff7.TabIndex = 135
        Me.txtToff7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon7
        '
        Me.txtTon7.Enabled = False
        Me.txtTon7.Location = New System.Drawing.Point(393, 14)
        Me.txtTon7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon7.MaxLength = 5
        Me.txtTon7.Name = "txtTon7"
        Me.txtTon7.Size = New System.Drawing.Size(87, 22)
        Me.txtTon7.TabIndex = 134
        Me.txtTon7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Controls.Add(Me.TextBox21)
        Me.GroupBox10.Controls.Add(Me.cbInp6)
        Me.GroupBox10.Controls.Add(Me.cbStOn6)
        Me.GroupBox10.Controls.Add(Me.txtId6)
        Me.GroupBox10.Controls.Add(Me.txtToff6)
        Me.GroupBox10.Controls.Add(Me.txtTon6)
        Me.GroupBox10.Location = New System.Drawing.Point(15, 286)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox10.TabIndex = 161
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "6"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 155
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(707, 11)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(193, 22)
        Me.TextBox21.TabIndex = 387
        Me.TextBox21.Text = "UOMO IMMOBILE"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp6
        '
        Me.cbInp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp6.FormattingEnabled = True
        Me.cbInp6.Location = New System.Drawing.Point(29, 11)
        Me.cbInp6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp6.Name = "cbInp6"
        Me.cbInp6.Size = New System.Drawing.Size(229, 21)
        Me.cbInp6.TabIndex = 386
        '
        'cbStOn6
        '
        Me.cbStOn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn6.FormattingEnabled = True
        Me.cbStOn6.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn6.Name = "cbStOn6"
        Me.cbStOn6.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn6.TabIndex = 385
        '
        'txtId6
        '
        Me.txtId6.Location = New System.Drawing.Point(605, 14)
        Me.txtId6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId6.MaxLength = 3
        Me.txtId6.Name = "txtId6"
        Me.txtId6.Size = New System.Drawing.Size(81, 22)
        Me.txtId6.TabIndex = 136
        Me.txtId6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId6, "Code 100 ... 999")
        '
        'txtToff6
        '
        Me.txtToff6.Location = New System.Drawing.Point(499, 14)
        Me.txtToff6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff6.MaxLength = 5
        Me.txtToff6.Name = "txtToff6"
        Me.txtToff6.Size = New System.Drawing.Size(87, 22)
        Me.txtToff6.TabIndex = 135
        Me.txtToff6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon6
        '
        Me.txtTon6.Location = New System.Drawing.Point(393, 14)
        Me.txtTon6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon6.MaxLength = 5
        Me.txtTon6.Name = "txtTon6"
        Me.txtTon6.ReadOnly = True
        Me.txtTon6.Size = New System.Drawing.Size(87, 22)
        Me.txtTon6.TabIndex = 134
        Me.txtTon6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox8)
        Me.GroupBox11.Controls.Add(Me.TextBox26)
        Me.GroupBox11.Controls.Add(Me.cbInp5)
        Me.GroupBox11.Controls.Add(Me.cbStOn5)
        Me.GroupBox11.Controls.Add(Me.txtId5)
        Me.GroupBox11.Controls.Add(Me.txtToff5)
        Me.GroupBox11.Controls.Add(Me.txtTon5)
        Me.GroupBox11.Location = New System.Drawing.Point(15, 240)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox11.TabIndex = 160
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "5"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 155
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(707, 11)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(193, 22)
        Me.TextBox26.TabIndex = 387
        Me.TextBox26.Text = "UOMO A TERRA"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp5
        '
        Me.cbInp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp5.FormattingEnabled = True
        Me.cbInp5.Location = New System.Drawing.Point(29, 11)
        Me.cbInp5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp5.Name = "cbInp5"
        Me.cbInp5.Size = New System.Drawing.Size(229, 21)
        Me.cbInp5.TabIndex = 386
        '
        'cbStOn5
        '
        Me.cbStOn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn5.FormattingEnabled = True
        Me.cbStOn5.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn5.Name = "cbStOn5"
        Me.cbStOn5.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn5.TabIndex = 385
        '
        'txtId5
        '
        Me.txtId5.Location = New System.Drawing.Point(605, 14)
        Me.txtId5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId5.MaxLength = 3
        Me.txtId5.Name = "txtId5"
        Me.txtId5.Size = New System.Drawing.Size(81, 22)
        Me.txtId5.TabIndex = 136
        Me.txtId5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId5, "Code 100 ... 999")
        '
        'txtToff5
        '
        Me.txtToff5.Location = New System.Drawing.Point(499, 14)
        Me.txtToff5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff5.MaxLength = 5
        Me.txtToff5.Name = "txtToff5"
        Me.txtToff5.Size = New System.Drawing.Size(87, 22)
        Me.txtToff5.TabIndex = 135
        Me.txtToff5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon5
        '
        Me.txtTon5.Location = New System.Drawing.Point(393, 14)
        Me.txtTon5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon5.MaxLength = 5
        Me.txtTon5.Name = "txtTon5"
        Me.txtTon5.ReadOnly = True
        Me.txtTon5.Size = New System.Drawing.Size(87, 22)
        Me.txtTon5.TabIndex = 134
        Me.txtTon5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.cbInp4)
        Me.GroupBox5.Controls.Add(Me.cbStOn4)
        Me.GroupBox5.Controls.Add(Me.txtId4)
        Me.GroupBox5.Controls.Add(Me.txtToff4)
        Me.GroupBox5.Controls.Add(Me.txtTon4)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 194)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox5.TabIndex = 159
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "4"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 155
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(707, 11)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(193, 22)
        Me.TextBox5.TabIndex = 387
        Me.TextBox5.Text = "PULSANTE 4"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp4
        '
        Me.cbInp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp4.FormattingEnabled = True
        Me.cbInp4.Location = New System.Drawing.Point(29, 11)
        Me.cbInp4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp4.Name = "cbInp4"
        Me.cbInp4.Size = New System.Drawing.Size(229, 21)
        Me.cbInp4.TabIndex = 386
        '
        'cbStOn4
        '
        Me.cbStOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn4.FormattingEnabled = True
        Me.cbStOn4.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn4.Name = "cbStOn4"
        Me.cbStOn4.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn4.TabIndex = 385
        '
        'txtId4
        '
        Me.txtId4.Location = New System.Drawing.Point(605, 14)
        Me.txtId4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId4.MaxLength = 3
        Me.txtId4.Name = "txtId4"
        Me.txtId4.Size = New System.Drawing.Size(81, 22)
        Me.txtId4.TabIndex = 136
        Me.txtId4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId4, "Code 100 ... 999")
        '
        'txtToff4
        '
        Me.txtToff4.Location = New System.Drawing.Point(499, 14)
        Me.txtToff4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff4.MaxLength = 5
        Me.txtToff4.Name = "txtToff4"
        Me.txtToff4.Size = New System.Drawing.Size(87, 22)
        Me.txtToff4.TabIndex = 135
        Me.txtToff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon4
        '
        Me.txtTon4.Location = New System.Drawing.Point(393, 14)
        Me.txtTon4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon4.MaxLength = 5
        Me.txtTon4.Name = "txtTon4"
        Me.txtTon4.Size = New System.Drawing.Size(87, 22)
        Me.txtTon4.TabIndex = 134
        Me.txtTon4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.cbInp3)
        Me.GroupBox7.Controls.Add(Me.cbStOn3)
        Me.GroupBox7.Controls.Add(Me.txtId3)
        Me.GroupBox7.Controls.Add(Me.txtToff3)
        Me.GroupBox7.Controls.Add(Me.txtTon3)
        Me.GroupBox7.Location = New System.Drawing.Point(15, 148)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox7.TabIndex = 158
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "3"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 155
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(707, 11)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(193, 22)
        Me.TextBox9.TabIndex = 387
        Me.TextBox9.Text = "PULSANTE 3"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp3
        '
        Me.cbInp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp3.FormattingEnabled = True
        Me.cbInp3.Location = New System.Drawing.Point(29, 11)
        Me.cbInp3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp3.Name = "cbInp3"
        Me.cbInp3.Size = New System.Drawing.Size(229, 21)
        Me.cbInp3.TabIndex = 386
        '
        'cbStOn3
        '
        Me.cbStOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn3.FormattingEnabled = True
        Me.cbStOn3.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn3.Name = "cbStOn3"
        Me.cbStOn3.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn3.TabIndex = 385
        '
        'txtId3
        '
        Me.txtId3.Location = New System.Drawing.Point(605, 14)
        Me.txtId3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId3.MaxLength = 3
        Me.txtId3.Name = "txtId3"
        Me.txtId3.Size = New System.Drawing.Size(81, 22)
        Me.txtId3.TabIndex = 136
        Me.txtId3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId3, "Code 100 ... 999")
        '
        'txtToff3
        '
        Me.txtToff3.Location = New System.Drawing.Point(499, 14)
        Me.txtToff3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff3.MaxLength = 5
        Me.txtToff3.Name = "txtToff3"
        Me.txtToff3.Size = New System.Drawing.Size(87, 22)
        Me.txtToff3.TabIndex = 135
        Me.txtToff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon3
        '
        Me.txtTon3.Location = New System.Drawing.Point(393, 14)
        Me.txtTon3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon3.MaxLength = 5
        Me.txtTon3.Name = "txtTon3"
        Me.txtTon3.Size = New System.Drawing.Size(87, 22)
        Me.txtTon3.TabIndex = 134
        Me.txtTon3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.cbInp2)
        Me.GroupBox4.Controls.Add(Me.cbStOn2)
        Me.GroupBox4.Controls.Add(Me.txtId2)
        Me.GroupBox4.Controls.Add(Me.txtToff2)
        Me.GroupBox4.Controls.Add(Me.txtTon2)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 102)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(968, 40)
        Me.GroupBox4.TabIndex = 157
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "2"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(933, 16)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 155
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(707, 11)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(193, 22)
        Me.TextBox1.TabIndex = 387
        Me.TextBox1.Text = "PULSANTE 2"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp2
        '
        Me.cbInp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp2.FormattingEnabled = True
        Me.cbInp2.Location = New System.Drawing.Point(29, 11)
        Me.cbInp2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp2.Name = "cbInp2"
        Me.cbInp2.Size = New System.Drawing.Size(229, 21)
        Me.cbInp2.TabIndex = 386
        '
        'cbStOn2
        '
        Me.cbStOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn2.FormattingEnabled = True
        Me.cbStOn2.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn2.Name = "cbStOn2"
        Me.cbStOn2.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn2.TabIndex = 385
        '
        'txtId2
        '
        Me.txtId2.Location = New System.Drawing.Point(605, 14)
        Me.txtId2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId2.MaxLength = 3
        Me.txtId2.Name = "txtId2"
        Me.txtId2.Size = New System.Drawing.Size(81, 22)
        Me.txtId2.TabIndex = 136
        Me.txtId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId2, "Code 100 ... 999")
        '
        'txtToff2
        '
        Me.txtToff2.Location = New System.Drawing.Point(499, 14)
        Me.txtToff2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff2.MaxLength = 5
        Me.txtToff2.Name = "txtToff2"
        Me.txtToff2.Size = New System.Drawing.Size(87, 22)
        Me.txtToff2.TabIndex = 135
        Me.txtToff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon2
        '
        Me.txtTon2.Location = New System.Drawing.Point(393, 14)
        Me.txtTon2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon2.MaxLength = 5
        Me.txtTon2.Name = "txtTon2"
        Me.txtTon2.Size = New System.Drawing.Size(87, 22)
        Me.txtTon2.TabIndex = 134
        Me.txtTon2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label52.Location = New System.Drawing.Point(927, 34)
        Me.Label52.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 12)
        Me.Label52.TabIndex = 156
        Me.Label52.Text = "Condiz."
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.Location = New System.Drawing.Point(717, 34)
        Me.Label51.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 12)
        Me.Label51.TabIndex = 155
        Me.Label51.Text = "Nome"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbInp1
        '
        Me.gbInp1.Controls.Add(Me.chkCond1)
        Me.gbInp1.Controls.Add(Me.txtName1)
        Me.gbInp1.Controls.Add(Me.cbInp1)
        Me.gbInp1.Controls.Add(Me.cbStOn1)
        Me.gbInp1.Controls.Add(Me.txtId1)
        Me.gbInp1.Controls.Add(Me.txtToff1)
        Me.gbInp1.Controls.Add(Me.txtTon1)
        Me.gbInp1.Location = New System.Drawing.Point(15, 56)
        Me.gbInp1.Margin = New System.Windows.Forms.Padding(4)
        Me.gbInp1.Name = "gbInp1"
        Me.gbInp1.Padding = New System.Windows.Forms.Padding(4)
        Me.gbInp1.Size = New System.Drawing.Size(968, 40)
        Me.gbInp1.TabIndex = 139
        Me.gbInp1.TabStop = False
        Me.gbInp1.Text = "1"
        '
        'chkCond1
        '
        Me.chkCond1.AutoSize = True
        Me.chkCond1.Location = New System.Drawing.Point(933, 16)
        Me.chkCond1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCond1.Name = "chkCond1"
        Me.chkCond1.Size = New System.Drawing.Size(15, 14)
        Me.chkCond1.TabIndex = 155
        Me.chkCond1.UseVisualStyleBackColor = True
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(707, 14)
        Me.txtName1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(193, 22)
        Me.txtName1.TabIndex = 387
        Me.txtName1.Text = "PULSANTE 1"
        Me.txtName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp1
        '
        Me.cbInp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp1.FormattingEnabled = True
        Me.cbInp1.Location = New System.Drawing.Point(29, 11)
        Me.cbInp1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp1.Name = "cbInp1"
        Me.cbInp1.Size = New System.Drawing.Size(229, 21)
        Me.cbInp1.TabIndex = 386
        '
        'cbStOn1
        '
        Me.cbStOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn1.FormattingEnabled = True
        Me.cbStOn1.Location = New System.Drawing.Point(273, 11)
        Me.cbStOn1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn1.Name = "cbStOn1"
        Me.cbStOn1.Size = New System.Drawing.Size(101, 21)
        Me.cbStOn1.TabIndex = 385
        '
        'txtId1
        '
        Me.txtId1.Location = New System.Drawing.Point(605, 14)
        Me.txtId1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId1.MaxLength = 3
        Me.txtId1.Name = "txtId1"
        Me.txtId1.Size = New System.Drawing.Size(81, 22)
        Me.txtId1.TabIndex = 136
        Me.txtId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId1, "Code 100 ... 999")
        '
        'txtToff1
        '
        Me.txtToff1.Location = New System.Drawing.Point(499, 14)
        Me.txtToff1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff1.MaxLength = 5
        Me.txtToff1.Name = "txtToff1"
        Me.txtToff1.Size = New System.Drawing.Size(87, 22)
        Me.txtToff1.TabIndex = 135
        Me.txtToff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon1
        '
        Me.txtTon1.Location = New System.Drawing.Point(393, 14)
        Me.txtTon1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon1.MaxLength = 5
        Me.txtTon1.Name = "txtTon1"
        Me.txtTon1.Size = New System.Drawing.Size(87, 22)
        Me.txtTon1.TabIndex = 134
        Me.txtTon1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.Location = New System.Drawing.Point(11, 6)
        Me.Label50.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(658, 12)
        Me.Label50.TabIndex = 123
        Me.Label50.Text = "Modalità di Trasmissione delle Variazioni di Stato e Tempi di Filtraggio per i ca" & _
    "nali di ingresso (tempi in secondi o millisecondi)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label73.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.Location = New System.Drawing.Point(616, 34)
        Me.Label73.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 12)
        Me.Label73.TabIndex = 130
        Me.Label73.Text = "ID CODE"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label71.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.Location = New System.Drawing.Point(404, 34)
        Me.Label71.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 12)
        Me.Label71.TabIndex = Me.nBFLASH
        Me.Label71.Text = "Tempo ON"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Location = New System.Drawing.Point(509, 34)
        Me.Label72.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(68, 12)
        Me.Label72.TabIndex = 129
        Me.Label72.Text = "Tempo OFF"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Location = New System.Drawing.Point(284, 34)
        Me.Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 12)
        Me.Label27.TabIndex = 147
        Me.Label27.Text = "Stato ON"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.pnlProduct1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 26)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1085, 486)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = " Parametri Base "
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'pnlProduct1
        ' 
        Me.pnlProduct1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProduct1.BackColor = System.Drawing.Color.Transparent
        Me.pnlProduct1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlProduct1.Controls.Add(Me.txtIntervallo)
        Me.pnlProduct1.Controls.Add(Me.Label163)
        Me.pnlProduct1.Controls.Add(Me.Label162)
        Me.pnlProduct1.Controls.Add(Me.chkNoLed)
        Me.pnlProduct1.Controls.Add(Me.chkFeedToggle)
        Me.pnlProduct1.Controls.Add(Me.chkRiarmaVita)
        Me.pnlProduct1.Controls.Add(Me.chkOut)
        Me.pnlProduct1.Controls.Add(Me.chkMove)
        Me.pnlProduct1.Controls.Add(Me.Label147)
        Me.pnlProduct1.Controls.Add(Me.Label146)
        Me.pnlProduct1.Controls.Add(Me.Label145)
        Me.pnlProduct1.Controls.Add(Me.Label144)
        Me.pnlProduct1.Controls.Add(Me.Label143)
        Me.pnlProduct1.Controls.Add(Me.Label142)
        Me.pnlProduct1.Controls.Add(Me.Label45)
        Me.pnlProduct1.Controls.Add(Me.Label44)
        Me.pnlProduct1.Controls.Add(Me.Label43)
        Me.pnlProduct1.Controls.Add(Me.txtAllertaBatteria)
        Me.pnlProduct1.Controls.Add(Me.Label141)
        Me.pnlProduct1.Controls.Add(Me.txtTimeReboot)
        Me.pnlProduct1.Controls.Add(Me.txtGreenToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.txtGreenOnToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.txtGreenOffToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.Label139)
        Me.pnlProduct1.Controls.Add(Me.Label138)
        Me.pnlProduct1.Controls.Add(Me.Label137)
        Me.pnlProduct1.Controls.Add(Me.Label135)
        Me.pnlProduct1.Controls.Add(Me.Label134)
        Me.pnlProduct1.Controls.Add(Me.Label133)
        Me.pnlProduct1.Controls.Add(Me.Label132)
        Me.pnlProduct1.Controls.Add(Me.txtCoda)
        Me.pnlProduct1.Controls.Add(Me.Label128)
        Me.pnlProduct1.Controls.Add(Me.txtBeepOn)
        Me.pnlProduct1.Controls.Add(Me.Label106)
        Me.pnlProduct1.Controls.Add(Me.txtNumberBeep)
        Me.pnlProduct1.Controls.Add(Me.Label16)
        Me.pnlProduct1.Controls.Add(Me.chkToggle23)
        Me.pnlProduct1.Controls.Add(Me.txtRipristino)
        Me.pnlProduct1.Controls.Add(Me.Label76)
        Me.pnlProduct1.Controls.Add(Me.txtInManGround)
        Me.pnlProduct1.Controls.Add(Me.Label75)
        Me.pnlProduct1.Controls.Add(Me.txtInService)
        Me.pnlProduct1.Controls.Add(Me.Label74)
        Me.pnlProduct1.Controls.Add(Me.Label26)
        Me.pnlProduct1.Controls.Add(Me.txtMaxBusy869)
        Me.pnlProduct1.Controls.Add(Me.Label36)
        Me.pnlProduct1.Controls.Add(Me.txtGreenOffservice)
        Me.pnlProduct1.Controls.Add(Me.Label67)
        Me.pnlProduct1.Controls.Add(Me.txtCheckDuty869)
        Me.pnlProduct1.Controls.Add(Me.Label69)
        Me.pnlProduct1.Controls.Add(Me.txtToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.Label49)
        Me.pnlProduct1.Controls.Add(Me.txtFilterSmall)
        Me.pnlProduct1.Controls.Add(Me.Label53)
        Me.pnlProduct1.Controls.Add(Me.Label54)
        Me.pnlProduct1.Controls.Add(Me.txtDoubleClickTime)
        Me.pnlProduct1.Controls.Add(Me.Label55)
        Me.pnlProduct1.Controls.Add(Me.txtFliccker)
        Me.pnlProduct1.Controls.Add(Me.Label56)
        Me.pnlProduct1.Controls.Add(Me.Label57)
        Me.pnlProduct1.Controls.Add(Me.txtCalibraFRC)
        Me.pnlProduct1.Controls.Add(Me.Label58)
        Me.pnlProduct1.Controls.Add(Me.Label59)

    End Sub

End Class
