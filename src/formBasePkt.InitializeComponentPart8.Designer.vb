Partial Class formBasePkt

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBasePkt))
        '
        'Label59
        '
        Label59.TabIndex = 144
        Label59.Text = "Valore di calibrazione FRC"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label60.Location = New System.Drawing.Point(14, 381)
        Label60.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(150, 13)
        Label60.TabIndex = 142
        Label60.Text = "Tempo filtraggio breve per tutti"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRedOnPreAll
        '
        txtRedOnPreAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRedOnPreAll.ForeColor = System.Drawing.Color.MidnightBlue
        txtRedOnPreAll.Location = New System.Drawing.Point(330, 135)
        txtRedOnPreAll.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtRedOnPreAll.MaxLength = 4
        txtRedOnPreAll.Name = "txtRedOnPreAll"
        txtRedOnPreAll.Size = New System.Drawing.Size(95, 20)
        txtRedOnPreAll.TabIndex = 138
        txtRedOnPreAll.Text = "100"
        txtRedOnPreAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtRedOnPreAll, "100...2000")
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label38.Location = New System.Drawing.Point(14, 136)
        Label38.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(159, 13)
        Label38.TabIndex = 139
        Label38.Text = "Impulso rosso ON per preallarme"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGreenONservice
        '
        txtGreenONservice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtGreenONservice.ForeColor = System.Drawing.Color.MidnightBlue
        txtGreenONservice.Location = New System.Drawing.Point(330, 201)
        txtGreenONservice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtGreenONservice.MaxLength = 4
        txtGreenONservice.Name = "txtGreenONservice"
        txtGreenONservice.Size = New System.Drawing.Size(95, 20)
        txtGreenONservice.TabIndex = 136
        txtGreenONservice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtGreenONservice, "100...2000")
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label39.Location = New System.Drawing.Point(14, 202)
        Label39.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(255, 13)
        Label39.TabIndex = 137
        Label39.Text = "Impulso verde ON per ""in servizio"" (Fine Stoccaggio)"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRedOffPreAll
        '
        txtRedOffPreAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRedOffPreAll.ForeColor = System.Drawing.Color.MidnightBlue
        txtRedOffPreAll.Location = New System.Drawing.Point(330, 157)
        txtRedOffPreAll.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtRedOffPreAll.MaxLength = 4
        txtRedOffPreAll.Name = "txtRedOffPreAll"
        txtRedOffPreAll.Size = New System.Drawing.Size(95, 20)
        txtRedOffPreAll.TabIndex = 134
        txtRedOffPreAll.Text = "1600"
        txtRedOffPreAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtRedOffPreAll, "100...2000")
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label40.Location = New System.Drawing.Point(14, 158)
        Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(163, 13)
        Label40.TabIndex = 135
        Label40.Text = "Impulso rosso OFF per preallarme"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGreenToggleP1P4
        '
        txtGreenToggleP1P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtGreenToggleP1P4.ForeColor = System.Drawing.Color.MidnightBlue
        txtGreenToggleP1P4.Location = New System.Drawing.Point(330, 179)
        txtGreenToggleP1P4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtGreenToggleP1P4.MaxLength = 4
        txtGreenToggleP1P4.Name = "txtGreenToggleP1P4"
        txtGreenToggleP1P4.Size = New System.Drawing.Size(95, 20)
        txtGreenToggleP1P4.TabIndex = 132
        txtGreenToggleP1P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtGreenToggleP1P4, "1000 ... 6000")
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label48.Location = New System.Drawing.Point(14, 180)
        Label48.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(225, 13)
        Label48.TabIndex = 133
        Label48.Text = "Tempo verde fisso/lampeggio toggle Pls1-Pls4"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRicarica
        '
        txtRicarica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtRicarica.ForeColor = System.Drawing.Color.MidnightBlue
        txtRicarica.Location = New System.Drawing.Point(330, 91)
        txtRicarica.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtRicarica.MaxLength = 5
        txtRicarica.Name = "txtRicarica"
        txtRicarica.Size = New System.Drawing.Size(95, 20)
        txtRicarica.TabIndex = 129
        txtRicarica.Text = "3900"
        txtRicarica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtRicarica, "2600 .. 4600  mV")
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label37.Location = New System.Drawing.Point(14, 92)
        Label37.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(202, 13)
        Label37.TabIndex = 130
        Label37.Text = "Tensione Ripristino Ricarica Batteria [mV]"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDeadBatt
        '
        txtDeadBatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDeadBatt.ForeColor = System.Drawing.Color.MidnightBlue
        txtDeadBatt.Location = New System.Drawing.Point(330, 69)
        txtDeadBatt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtDeadBatt.MaxLength = 5
        txtDeadBatt.Name = "txtDeadBatt"
        txtDeadBatt.Size = New System.Drawing.Size(95, 20)
        txtDeadBatt.TabIndex = 122
        txtDeadBatt.Text = "3400"
        txtDeadBatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtDeadBatt, "2600 .. 4600  mV")
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label41.Location = New System.Drawing.Point(14, 70)
        Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(144, 13)
        Label41.TabIndex = 123
        Label41.Text = "Tensione Batteria Morta [mV]"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLowBatt
        '
        txtLowBatt.BackColor = System.Drawing.Color.White
        txtLowBatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtLowBatt.ForeColor = System.Drawing.Color.MidnightBlue
        txtLowBatt.Location = New System.Drawing.Point(330, 47)
        txtLowBatt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtLowBatt.MaxLength = 5
        txtLowBatt.Name = "txtLowBatt"
        txtLowBatt.ShortcutsEnabled = False
        txtLowBatt.Size = New System.Drawing.Size(95, 20)
        txtLowBatt.TabIndex = 113
        txtLowBatt.Text = "3800"
        txtLowBatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtLowBatt, "2600 .. 4600  mV")
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.Color.Transparent
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label46.Location = New System.Drawing.Point(14, 48)
        Label46.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(153, 13)
        Label46.TabIndex = 115
        Label46.Text = "Tensione Batteria Scarica [mV]"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        TabPage7.Controls.Add(Panel12)
        TabPage7.Controls.Add(btnCreaAree)
        TabPage7.Controls.Add(Panel7)
        TabPage7.Controls.Add(chkVibraTapTap)
        TabPage7.Controls.Add(Label10)
        TabPage7.Controls.Add(PictureBox7)
        TabPage7.Controls.Add(gbNew)
        TabPage7.Controls.Add(Label4)
        TabPage7.Controls.Add(txtMaxColpi)
        TabPage7.Controls.Add(Panel8)
        TabPage7.Controls.Add(btnSchema4)
        TabPage7.Controls.Add(Label7)
        TabPage7.Controls.Add(chkForSafe)
        TabPage7.Controls.Add(lblArea)
        TabPage7.Controls.Add(txtNumberTapTap)
        TabPage7.Controls.Add(txtPausaTap)
        TabPage7.Controls.Add(chkTapTap)
        TabPage7.Controls.Add(Label11)
        TabPage7.Controls.Add(btnAreeDB)
        TabPage7.Controls.Add(txtWindowTapTap)
        TabPage7.Controls.Add(PictureBox10)
        TabPage7.Controls.Add(Label12)
        TabPage7.Controls.Add(btnSync)
        TabPage7.Controls.Add(Label148)
        TabPage7.Controls.Add(btnAREA)
        TabPage7.Controls.Add(Label109)
        TabPage7.Controls.Add(chkForGeneric)
        TabPage7.Controls.Add(Label131)
        TabPage7.Controls.Add(txtPassword)
        TabPage7.Controls.Add(Label70)
        TabPage7.Controls.Add(chkForSos)
        TabPage7.Location = New System.Drawing.Point(4, 26)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(1085, 486)
        TabPage7.TabIndex = 5
        TabPage7.Text = "Funzioni Aggiuntive"
        TabPage7.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel12.Controls.Add(btnRX8)
        Panel12.Controls.Add(btnSchema3)
        Panel12.Enabled = False
        Panel12.Location = New System.Drawing.Point(417, 157)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(359, 133)
        Panel12.TabIndex = 852
        '
        'btnRX8
        '
        btnRX8.BackColor = System.Drawing.Color.Transparent
        btnRX8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnRX8.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        btnRX8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnRX8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        btnRX8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnRX8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnRX8.ForeColor = System.Drawing.Color.Black
        btnRX8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnRX8.Location = New System.Drawing.Point(44, 15)
        btnRX8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnRX8.Name = "btnRX8"
        btnRX8.Size = New System.Drawing.Size(273, 103)
        btnRX8.TabIndex = 835
        btnRX8.Text = "Pocket Universale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trasmette al Ricevitore Radio BRANOZA R" & _
            "X4"
        btnRX8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnRX8.UseVisualStyleBackColor = False
        '
        'btnSchema3
        '
        btnSchema3.BackColor = System.Drawing.Color.Transparent
        btnSchema3.BackgroundImage = CType(resources.GetObject("btnSchema3.BackgroundImage"), System.Drawing.Image)
        btnSchema3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnSchema3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        btnSchema3.FlatAppearance.BorderSize = 0
        btnSchema3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnSchema3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        btnSchema3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSchema3.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSchema3.ForeColor = System.Drawing.Color.MidnightBlue
        btnSchema3.Location = New System.Drawing.Point(5, 15)
        btnSchema3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnSchema3.Name = "btnSchema3"
        btnSchema3.Size = New System.Drawing.Size(29, 30)
        btnSchema3.TabIndex = 838
        btnSchema3.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.AliceBlue
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel7.Controls.Add(txtMemoCode)
        Panel7.Controls.Add(Label61)
        Panel7.Controls.Add(btnMemoCode)
        Panel7.Controls.Add(txtArea)
        Panel7.Controls.Add(Label64)
        Panel7.Controls.Add(Label35)
        Panel7.Controls.Add(btnEraseCode)
        Panel7.Enabled = False
        Panel7.Location = New System.Drawing.Point(417, 6)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(415, 145)
        Panel7.TabIndex = 793
        '
        'txtMemoCode
        '
        txtMemoCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMemoCode.ForeColor = System.Drawing.Color.MidnightBlue
        txtMemoCode.Location = New System.Drawing.Point(79, 99)
        txtMemoCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtMemoCode.Name = "txtMemoCode"
        txtMemoCode.Size = New System.Drawing.Size(90, 23)
        txtMemoCode.TabIndex = 798
        txtMemoCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtMemoCode, "1 ... 999999")
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.ForeColor = System.Drawing.Color.MidnightBlue
        Label61.Location = New System.Drawing.Point(21, 108)
        Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(49, 14)
        Label61.TabIndex = 799
        Label61.Text = "Pocket"
        '
        'btnMemoCode
        '
        btnMemoCode.BackColor = System.Drawing.Color.Lavender
        btnMemoCode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnMemoCode.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        btnMemoCode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnMemoCode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        btnMemoCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMemoCode.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMemoCode.ForeColor = System.Drawing.Color.MidnightBlue
        btnMemoCode.Image = CType(resources.GetObject("btnMemoCode.Image"), System.Drawing.Image)
        btnMemoCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMemoCode.Location = New System.Drawing.Point(36, 31)
        btnMemoCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnMemoCode.Name = "btnMemoCode"
        btnMemoCode.Size = New System.Drawing.Size(133, 50)
        btnMemoCode.TabIndex = 792
        btnMemoCode.Text = "Codifica"
        btnMemoCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnMemoCode.UseVisualStyleBackColor = False
        '
        'txtArea
        '
        txtArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtArea.ForeColor = System.Drawing.Color.MidnightBlue
        txtArea.Location = New System.Drawing.Point(242, 101)
        txtArea.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtArea.Name = "txtArea"
        txtArea.Size = New System.Drawing.Size(83, 23)
        txtArea.TabIndex = 796
        txtArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtArea, "1 ... 999999")
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.ForeColor = System.Drawing.Color.MidnightBlue
        Label64.Location = New System.Drawing.Point(197, 108)
        Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(36, 14)
        Label64.TabIndex = 797
        Label64.Text = "Area"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Label35.Location = New System.Drawing.Point(7, 4)
        Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(178, 14)
        Label35.TabIndex = 793
        Label35.Text = "Codifica Pocket su SolveNor"
        '
        'btnEraseCode
        '
        btnEraseCode.BackColor = System.Drawing.Color.Lavender
        btnEraseCode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnEraseCode.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        btnEraseCode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnEraseCode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        btnEraseCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnEraseCode.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnEraseCode.ForeColor = System.Drawing.Color.MidnightBlue
        btnEraseCode.Image = CType(resources.GetObject("btnEraseCode.Image"), System.Drawing.Image)
        btnEraseCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnEraseCode.Location = New System.Drawing.Point(242, 31)
        btnEraseCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnEraseCode.Name = "btnEraseCode"
        btnEraseCode.Size = New System.Drawing.Size(133, 50)
        btnEraseCode.TabIndex = 793
        btnEraseCode.Text = "Cancella"
        btnEraseCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnEraseCode.UseVisualStyleBackColor = False
        '
        'chkVibraTapTap
        '
        chkVibraTapTap.AutoSize = True
        chkVibraTapTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkVibraTapTap.ForeColor = System.Drawing.Color.MidnightBlue
        chkVibraTapTap.Location = New System.Drawing.Point(379, 376)
        chkVibraTapTap.Margin = New System.Windows.Forms.Padding(4)
        chkVibraTapTap.Name = "chkVibraTapTap"
        chkVibraTapTap.Size = New System.Drawing.Size(235, 21)
        chkVibraTapTap.TabIndex = 852
        chkVibraTapTap.Text = "Rilevamento Percussione Guscio"
        chkVibraTapTap.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label10.Location = New System.Drawing.Point(834, 386)
        Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(63, 17)
        Label10.TabIndex = 851
        Label10.Text = "Massimo"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        PictureBox7.Location = New System.Drawing.Point(708, 363)
        PictureBox7.Margin = New System.Windows.Forms.Padding(4)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New System.Drawing.Size(107, 98)
        PictureBox7.TabIndex = 789
        PictureBox7.TabStop = False
        '
        'gbNew
        '
        gbNew.BackColor = System.Drawing.Color.Transparent
        gbNew.Controls.Add(txtAreaCode)
        gbNew.Controls.Add(lblAreaCode)
        gbNew.Location = New System.Drawing.Point(417, 299)
        gbNew.Name = "gbNew"
        gbNew.Size = New System.Drawing.Size(319, 58)
        gbNew.TabIndex = 821
        gbNew.TabStop = False
        '
        'txtAreaCode
        '
        txtAreaCode.BackColor = System.Drawing.Color.White
        txtAreaCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtAreaCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtAreaCode.ForeColor = System.Drawing.Color.Black
        txtAreaCode.Location = New System.Drawing.Point(175, 21)
        txtAreaCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtAreaCode.MaxLength = 6
        txtAreaCode.Name = "txtAreaCode"
        txtAreaCode.Size = New System.Drawing.Size(122, 23)
        txtAreaCode.TabIndex = 800
        txtAreaCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtAreaCode, "1 ... 999999")
        '
        'lblAreaCode
        '
        lblAreaCode.AutoSize = True
        lblAreaCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblAreaCode.ForeColor = System.Drawing.Color.Black
        lblAreaCode.Location = New System.Drawing.Point(20, 23)
        lblAreaCode.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        lblAreaCode.Name = "lblAreaCode"
        lblAreaCode.Size = New System.Drawing.Size(126, 17)
        lblAreaCode.TabIndex = 799
        lblAreaCode.Text = "Codice Area Radio"
        lblAreaCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(27, 376)
        Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(61, 17)
        Label4.TabIndex = 802
        Label4.Text = "Impiego:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMaxColpi
        '
        txtMaxColpi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtMaxColpi.ForeColor = System.Drawing.Color.Black
        txtMaxColpi.Location = New System.Drawing.Point(905, 383)
        txtMaxColpi.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtMaxColpi.Name = "txtMaxColpi"
        txtMaxColpi.Size = New System.Drawing.Size(45, 23)
        txtMaxColpi.TabIndex = 850
        txtMaxColpi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtMaxColpi, "1..20")
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel8.Controls.Add(Label62)
        Panel8.Controls.Add(btnBlackBox)
        Panel8.Enabled = False
        Panel8.Location = New System.Drawing.Point(852, 12)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(174, 100)
        Panel8.TabIndex = 794
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.ForeColor = System.Drawing.Color.MidnightBlue
        Label62.Location = New System.Drawing.Point(5, 4)
        Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(96, 14)
        Label62.TabIndex = 795
        Label62.Text = "Lettura Eventi"
        '
        'btnBlackBox
        '
        btnBlackBox.BackColor = System.Drawing.Color.WhiteSmoke
        btnBlackBox.BackgroundImage = CType(resources.GetObject("btnBlackBox.BackgroundImage"), System.Drawing.Image)
        btnBlackBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnBlackBox.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        btnBlackBox.FlatAppearance.BorderSize = 0
        btnBlackBox.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnBlackBox.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        btnBlackBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnBlackBox.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnBlackBox.Location = New System.Drawing.Point(46, 26)
        btnBlackBox.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnBlackBox.Name = "btnBlackBox"
        btnBlackBox.Size = New System.Drawing.Size(80, 79)
        btnBlackBox.TabIndex = 551
        btnBlackBox.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnBlackBox.UseVisualStyleBackColor = False
        '
        'btnSchema4
        '
        btnSchema4.BackColor = System.Drawing.Color.Transparent
        btnSchema4.BackgroundImage = CType(resources.GetObject("btnSchema4.BackgroundImage"), System.Drawing.Image)
        btnSchema4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnSchema4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        btnSchema4.FlatAppearance.BorderSize = 0
        btnSchema4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnSchema4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        btnSchema4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSchema4.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSchema4.ForeColor = System.Drawing.Color.MidnightBlue
        btnSchema4.Location = New System.Drawing.Point(355, 72)
        btnSchema4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnSchema4.Name = "btnSchema4"
        btnSchema4.Size = New System.Drawing.Size(29, 30)
        btnSchema4.TabIndex = 839
        btnSchema4.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label7.Location = New System.Drawing.Point(834, 360)
        Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(52, 17)
        Label7.TabIndex = 849
        Label7.Text = "Minimo"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkForSafe
        '
        chkForSafe.AutoSize = True
        chkForSafe.ForeColor = System.Drawing.Color.Black
        chkForSafe.Location = New System.Drawing.Point(84, 446)
        chkForSafe.Name = "chkForSafe"
        chkForSafe.Size = New System.Drawing.Size(224, 18)
        chkForSafe.TabIndex = 796
        chkForSafe.Text = "Azionamenti a distanza protetti"
        chkForSafe.UseVisualStyleBackColor = True
        '
        'lblArea
        '
        lblArea.BackColor = System.Drawing.Color.Transparent
        lblArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblArea.ForeColor = System.Drawing.Color.Black
        lblArea.Location = New System.Drawing.Point(146, 15)
        lblArea.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        lblArea.Name = "lblArea"
        lblArea.Size = New System.Drawing.Size(197, 48)
        lblArea.TabIndex = 828
        lblArea.Text = "Pocket Universale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con EOSX-AREA"
        lblArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNumberTapTap
        '
        txtNumberTapTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtNumberTapTap.ForeColor = System.Drawing.Color.Black
        txtNumberTapTap.Location = New System.Drawing.Point(905, 357)
        txtNumberTapTap.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtNumberTapTap.Name = "txtNumberTapTap"
        txtNumberTapTap.Size = New System.Drawing.Size(45, 23)
        txtNumberTapTap.TabIndex = 138
        txtNumberTapTap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtNumberTapTap, "1..10")
        '
        'txtPausaTap
        '
        txtPausaTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtPausaTap.ForeColor = System.Drawing.Color.Black
        txtPausaTap.Location = New System.Drawing.Point(905, 443)
        txtPausaTap.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtPausaTap.Name = "txtPausaTap"
        txtPausaTap.Size = New System.Drawing.Size(45, 23)
        txtPausaTap.TabIndex = 843
        txtPausaTap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtPausaTap, "2 ... 10")
        '
        'chkTapTap
        '
        chkTapTap.AutoSize = True
        chkTapTap.BackColor = System.Drawing.Color.Transparent
        chkTapTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkTapTap.ForeColor = System.Drawing.Color.MidnightBlue
        chkTapTap.Location = New System.Drawing.Point(814, 159)
        chkTapTap.Margin = New System.Windows.Forms.Padding(4)
        chkTapTap.Name = "chkTapTap"
        chkTapTap.Size = New System.Drawing.Size(224, 21)
        chkTapTap.TabIndex = 2
        chkTapTap.Text = "Allarme da Percussione Guscio"
        chkTapTap.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label11.Location = New System.Drawing.Point(902, 338)
        Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(59, 17)
        Label11.TabIndex = 139
        Label11.Text = "N° Colpi"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAreeDB
        '
        btnAreeDB.BackColor = System.Drawing.Color.Silver
        btnAreeDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnAreeDB.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        btnAreeDB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnAreeDB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        btnAreeDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAreeDB.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAreeDB.ForeColor = System.Drawing.Color.Black
        btnAreeDB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnAreeDB.Location = New System.Drawing.Point(8, 184)
        btnAreeDB.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnAreeDB.Name = "btnAreeDB"
        btnAreeDB.Size = New System.Drawing.Size(135, 64)
        btnAreeDB.TabIndex = 801
        btnAreeDB.Text = "Archivio Aree"
        btnAreeDB.UseVisualStyleBackColor = False
        '
        'txtWindowTapTap
        '
        txtWindowTapTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtWindowTapTap.ForeColor = System.Drawing.Color.Black
        txtWindowTapTap.Location = New System.Drawing.Point(905, 416)
        txtWindowTapTap.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtWindowTapTap.Name = "txtWindowTapTap"
        txtWindowTapTap.Size = New System.Drawing.Size(45, 23)
        txtWindowTapTap.TabIndex = 140
        txtWindowTapTap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtWindowTapTap, "2 ... 10")
        '
        'PictureBox10
        '
        PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        PictureBox10.Location = New System.Drawing.Point(814, 187)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New System.Drawing.Size(212, 135)
        PictureBox10.TabIndex = 388
        PictureBox10.TabStop = False
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.Black
        Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label12.Location = New System.Drawing.Point(833, 419)
        Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(59, 17)
        Label12.TabIndex = 141
        Label12.Text = "Finestra"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Label148.AutoSize = True
        Label148.BackColor = System.Drawing.Color.Transparent
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.ForeColor = System.Drawing.Color.Black
        Label148.Location = New System.Drawing.Point(953, 448)
        Label148.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(44, 13)
        Label148.TabIndex = 846
        Label148.Text = "secondi"
        Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAREA
        '
        btnAREA.BackColor = System.Drawing.Color.Transparent
        btnAREA.BackgroundImage = CType(resources.GetObject("btnAREA.BackgroundImage"), System.Drawing.Image)
        btnAREA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        btnAREA.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        btnAREA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        btnAREA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        btnAREA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAREA.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAREA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnAREA.Location = New System.Drawing.Point(146, 63)
        btnAREA.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        btnAREA.Name = "btnAREA"
        btnAREA.Size = New System.Drawing.Size(199, 215)
        btnAREA.TabIndex = 836
        btnAREA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnAREA.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.Color.Black
        Label109.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label109.Location = New System.Drawing.Point(833, 446)
        Label109.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(48, 17)
        Label109.TabIndex = 844
        Label109.Text = "Pausa"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkForGeneric
        '
        chkForGeneric.AutoSize = True
        chkForGeneric.ForeColor = System.Drawing.Color.Black
        chkForGeneric.Location = New System.Drawing.Point(84, 420)
        chkForGeneric.Name = "chkForGeneric"
        chkForGeneric.Size = New System.Drawing.Size(226, 18)
        chkForGeneric.TabIndex = 795
        chkForGeneric.Text = "Azionamenti a distanza generici"
        chkForGeneric.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Label131.AutoSize = True
        Label131.BackColor = System.Drawing.Color.Transparent
        Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label131.ForeColor = System.Drawing.Color.Black
        Label131.Location = New System.Drawing.Point(953, 420)
        Label131.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(44, 13)
        Label131.TabIndex = 845
        Label131.Text = "secondi"
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword
        '
        txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtPassword.ForeColor = System.Drawing.Color.Black
        txtPassword.Location = New System.Drawing.Point(119, 336)
        txtPassword.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtPassword.MaxLength = 19
        txtPassword.Name = "txtPassword"
        txtPassword.Size = New System.Drawing.Size(137, 23)
        txtPassword.TabIndex = 797
        txtPassword.Tag = ""
        txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(txtPassword, "0 ... 16")
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.ForeColor = System.Drawing.Color.Black
        Label70.Location = New System.Drawing.Point(23, 338)
        Label70.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(79, 17)
        Label70.TabIndex = 799
        Label70.Text = "Nome Area"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkForSos
        '
        chkForSos.AutoSize = True
        chkForSos.ForeColor = System.Drawing.Color.Black
        chkForSos.Location = New System.Drawing.Point(84, 396)
        chkForSos.Name = "chkForSos"
        chkForSos.Size = New System.Drawing.Size(153, 18)
        chkForSos.TabIndex = 794
        chkForSos.Text = "Sicurezza Personale"
        chkForSos.UseVisualStyleBackColor = True
        '
        'txtDevice
        '
        txtDevice.BackColor = System.Drawing.Color.White
        txtDevice.Enabled = False
        txtDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDevice.ForeColor = System.Drawing.Color.MidnightBlue
        txtDevice.Location = New System.Drawing.Point(1179, 76)
        txtDevice.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtDevice.Name = "txtDevice"
        txtDevice.Size = New System.Drawing.Size(307, 22)
        txtDevice.TabIndex = 820
        txtDevice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.MidnightBlue
        Label29.Location = New System.Drawing.Point(1176, 57)
        Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(66, 15)
        Label29.TabIndex = 819
        Label29.Text = "Dispositivo"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.Color.Black
        Label89.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Label89.Location = New System.Drawing.Point(1213, 133)
        Label89.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(70, 17)
        Label89.TabIndex = 561
        Label89.Text = "Principale"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(txtSpeed)
        GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox6.Location = New System.Drawing.Point(1191, 357)
        GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        GroupBox6.Size = New System.Drawing.Size(160, 58)
        GroupBox6.TabIndex = 792
        GroupBox6.TabStop = False
        GroupBox6.Text = "Velocità [b/s]"
        '
        'txtSpeed
        '
        txtSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtSpeed.ForeColor = System.Drawing.Color.Black
        txtSpeed.Location = New System.Drawing.Point(24, 23)
        txtSpeed.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        txtSpeed.MaxLength = 5
        txtSpeed.Name = "txtSpeed"
        txtSpeed.Size = New System.Drawing.Size(113, 23)
        txtSpeed.TabIndex = 68
        txtSpeed.Tag = ""
        txtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbPasso
        '
        gbPasso.Controls.Add(rb50)
        gbPasso.Controls.Add(rb625)
        gbPasso.Controls.Add(rb25)
        gbPasso.Controls.Add(rb125)
        gbPasso.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        gbPasso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gbPasso.ForeColor = System.Drawing.Color.Black
        gbPasso.Location = New System.Drawing.Point(1193, 433)
    End Sub

End Class
