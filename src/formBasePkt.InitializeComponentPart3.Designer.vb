Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO.Ports

Partial Public Class formBasePkt

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBasePkt))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(20, 182)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(222, 17)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "Tempo di preambolo [millisecondi]"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtWaitRepeate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWaitRepeate.ForeColor = System.Drawing.Color.Black
        Me.txtWaitRepeate.Location = New System.Drawing.Point(325, 289)
        Me.txtWaitRepeate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtWaitRepeate.MaxLength = 2
        Me.txtWaitRepeate.Name = "txtWaitRepeate"
        Me.txtWaitRepeate.Size = New System.Drawing.Size(124, 23)
        Me.txtWaitRepeate.TabIndex = 118
        Me.txtWaitRepeate.Tag = ""
        Me.txtWaitRepeate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtWaitRepeate, "2 ... 10")
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(20, 287)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(241, 17)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "Tempo attesa tra ripetizioni [secondi]"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(20, 217)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 17)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "Potenza Trasmissione"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRetryMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetryMsg.ForeColor = System.Drawing.Color.Black
        Me.txtRetryMsg.Location = New System.Drawing.Point(325, 253)
        Me.txtRetryMsg.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtRetryMsg.MaxLength = 2
        Me.txtRetryMsg.Name = "txtRetryMsg"
        Me.txtRetryMsg.Size = New System.Drawing.Size(124, 23)
        Me.txtRetryMsg.TabIndex = 67
        Me.txtRetryMsg.Tag = ""
        Me.txtRetryMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRetryMsg, "0 ... 16")
        Me.lblRetry.AutoSize = True
        Me.lblRetry.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetry.ForeColor = System.Drawing.Color.Black
        Me.lblRetry.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRetry.Location = New System.Drawing.Point(20, 252)
        Me.lblRetry.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblRetry.Name = "lblRetry"
        Me.lblRetry.Size = New System.Drawing.Size(217, 17)
        Me.lblRetry.TabIndex = 68
        Me.lblRetry.Text = "Numero ripetizioni del messaggio"
        Me.lblRetry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage3.Controls.Add(Me.pnlParametri1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1107, 523)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Operatività"
        Me.pnlParametri1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlParametri1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.pnlParametri1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlParametri1.Controls.Add(Me.GroupBox14)
        Me.pnlParametri1.Controls.Add(Me.GroupBox1)
        Me.pnlParametri1.Controls.Add(Me.GroupBox2)
        Me.pnlParametri1.Controls.Add(Me.gbAvvisi)
        Me.pnlParametri1.Controls.Add(Me.GroupBox16)
        Me.pnlParametri1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pnlParametri1.Location = New System.Drawing.Point(7, 4)
        Me.pnlParametri1.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlParametri1.Name = "pnlParametri1"
        Me.pnlParametri1.Size = New System.Drawing.Size(1092, 518)
        Me.pnlParametri1.TabIndex = 785
        Me.GroupBox14.Controls.Add(Me.btnCheckLed)
        Me.GroupBox14.Controls.Add(Me.chkFlickNormal)
        Me.GroupBox14.Controls.Add(Me.chkLampOn)
        Me.GroupBox14.Controls.Add(Me.chkFlickFlick)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(771, 338)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(308, 169)
        Me.GroupBox14.TabIndex = 791
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Segnalazioni a Led"
        Me.btnCheckLed.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckLed.BackgroundImage = CType(resources.GetObject("btnCheckLed.BackgroundImage"), System.Drawing.Image)
        Me.btnCheckLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheckLed.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCheckLed.FlatAppearance.BorderSize = 0
        Me.btnCheckLed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCheckLed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCheckLed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckLed.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckLed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCheckLed.Location = New System.Drawing.Point(268, 16)
        Me.btnCheckLed.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnCheckLed.Name = "btnCheckLed"
        Me.btnCheckLed.Size = New System.Drawing.Size(29, 30)
        Me.btnCheckLed.TabIndex = 850
        Me.ToolTip1.SetToolTip(Me.btnCheckLed, "Test")
        Me.btnCheckLed.UseVisualStyleBackColor = False
        Me.chkFlickNormal.AutoSize = True
        Me.chkFlickNormal.Checked = True
        Me.chkFlickNormal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFlickNormal.Enabled = False
        Me.chkFlickNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlickNormal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkFlickNormal.Location = New System.Drawing.Point(11, 25)
        Me.chkFlickNormal.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlickNormal.Name = "chkFlickNormal"
        Me.chkFlickNormal.Size = New System.Drawing.Size(183, 56)
        Me.chkFlickNormal.TabIndex = 3
        Me.chkFlickNormal.Text = " Breve lampeggio ogni 2 secondi:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    - v" & _
            "erde con batteria carica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    - g" & _
            "iallo con batteria al 30%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    - r" & _
            "osso con batteria 15%"
        Me.chkFlickNormal.UseVisualStyleBackColor = True
        Me.chkLampOn.AutoSize = True
        Me.chkLampOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLampOn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkLampOn.Location = New System.Drawing.Point(11, 94)
        Me.chkLampOn.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLampOn.Name = "chkLampOn"
        Me.chkLampOn.Size = New System.Drawing.Size(204, 30)
        Me.chkLampOn.TabIndex = 4
        Me.chkLampOn.Text = "Lampeggio Rosso più intenso durante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tutto il tempo di Preallarme attivo"
        Me.chkLampOn.UseVisualStyleBackColor = True
        Me.chkFlickFlick.AutoSize = True
        Me.chkFlickFlick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlickFlick.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkFlickFlick.Location = New System.Drawing.Point(11, 129)
        Me.chkFlickFlick.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlickFlick.Name = "chkFlickFlick"
        Me.chkFlickFlick.Size = New System.Drawing.Size(221, 30)
        Me.chkFlickFlick.TabIndex = 5
        Me.chkFlickFlick.Text = "Breve lampeggio verde di conferma" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "do" & _
            "po la pressione di un qualsiasi pulsante"
        Me.chkFlickFlick.UseVisualStyleBackColor = True
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.Controls.Add(Me.Label238)
        Me.GroupBox1.Controls.Add(Me.rbDown)
        Me.GroupBox1.Controls.Add(Me.rbVer)
        Me.GroupBox1.Controls.Add(Me.rbHor)
        Me.GroupBox1.Controls.Add(Me.PictureBox16)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(689, 3)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(390, 204)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Posizione di Lavoro"

        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox15.Location = New System.Drawing.Point(96, 43)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(141, 100)
        Me.PictureBox15.TabIndex = 1
        Me.PictureBox15.TabStop = False
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label238.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label238.Location = New System.Drawing.Point(19, 145)
        Me.Label238.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(365, 55)
        Me.Label238.TabIndex = 850
        Me.Label238.Text = "La posizione normale di lavoro viene utilizzata dal controllo ""Uomo a Terra"" come " & _
            "riferimento dell'inclinazione ammessa"
        Me.rbDown.AutoSize = True
        Me.rbDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDown.Location = New System.Drawing.Point(287, 25)
        Me.rbDown.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDown.Name = "rbDown"
        Me.rbDown.Size = New System.Drawing.Size(14, 13)
        Me.rbDown.TabIndex = 135
        Me.rbDown.TabStop = True
        Me.rbDown.UseVisualStyleBackColor = True
        Me.rbVer.AutoSize = True
        Me.rbVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVer.Location = New System.Drawing.Point(55, 25)
        Me.rbVer.Margin = New System.Windows.Forms.Padding(4)
        Me.rbVer.Name = "rbVer"
        Me.rbVer.Size = New System.Drawing.Size(14, 13)
        Me.rbVer.TabIndex = 132
        Me.rbVer.TabStop = True
        Me.rbVer.UseVisualStyleBackColor = True
        Me.rbHor.AutoSize = True
        Me.rbHor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHor.Location = New System.Drawing.Point(156, 25)
        Me.rbHor.Margin = New System.Windows.Forms.Padding(4)
        Me.rbHor.Name = "rbHor"
        Me.rbHor.Size = New System.Drawing.Size(14, 13)
        Me.rbHor.TabIndex = 134
        Me.rbHor.TabStop = True
        Me.rbHor.UseVisualStyleBackColor = True

        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox16.Location = New System.Drawing.Point(243, 62)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(112, 73)
        Me.PictureBox16.TabIndex = 133
        Me.PictureBox16.TabStop = False

        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox14.Location = New System.Drawing.Point(7, 38)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(113, 120)
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkStopControl)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.rbNoControl)
        Me.GroupBox2.Controls.Add(Me.chkEnabDisab)
        Me.GroupBox2.Controls.Add(Me.rbManLock)
        Me.GroupBox2.Controls.Add(Me.rbManGround)
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label126)
        Me.GroupBox2.Controls.Add(Me.Label124)
        Me.GroupBox2.Controls.Add(Me.txtTimeLock)
        Me.GroupBox2.Controls.Add(Me.txtAngle)
        Me.GroupBox2.Controls.Add(Me.txtTimeInclination)
        Me.GroupBox2.Controls.Add(Me.btnInfoMove)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(670, 204)
        Me.GroupBox2.TabIndex = 135
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Controlli"
        Me.chkStopControl.AutoSize = True
        Me.chkStopControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStopControl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkStopControl.Location = New System.Drawing.Point(265, 61)
        Me.chkStopControl.Margin = New System.Windows.Forms.Padding(4)
        Me.chkStopControl.Name = "chkStopControl"
        Me.chkStopControl.Size = New System.Drawing.Size(300, 17)
        Me.chkStopControl.TabIndex = 860
        Me.chkStopControl.Text = "Disattiva i Controlli quando viene collegato il caricabatteria"
        Me.chkStopControl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStopControl.UseVisualStyleBackColor = True
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(10, 168)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(187, 17)
        Me.Label9.TabIndex = 864
        Me.Label9.Text = "Tempo Immobilità consentita"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(10, 112)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(205, 17)
        Me.Label18.TabIndex = 862
        Me.Label18.Text = "Massima Inclinazione ammessa"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(10, 140)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(199, 17)
        Me.Label13.TabIndex = 863
        Me.Label13.Text = "Tempo Inclinazione consentita"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rbNoControl.AutoSize = True
        Me.rbNoControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.rbNoControl.Location = New System.Drawing.Point(11, 76)
        Me.rbNoControl.Name = "rbNoControl"
        Me.rbNoControl.Size = New System.Drawing.Size(134, 21)
        Me.rbNoControl.TabIndex = 861
        Me.rbNoControl.TabStop = True
        Me.rbNoControl.Text = "Nessun Controllo"
        Me.rbNoControl.UseVisualStyleBackColor = True
        Me.chkEnabDisab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnabDisab.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkEnabDisab.Location = New System.Drawing.Point(265, 16)
        Me.chkEnabDisab.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEnabDisab.Name = "chkEnabDisab"
        Me.chkEnabDisab.Size = New System.Drawing.Size(411, 40)
        Me.chkEnabDisab.TabIndex = 386
        Me.chkEnabDisab.Text = "Consenti l'attivazione dei Controlli mediante la pressione contemporanea dei Tast" & _
            "i 1 e 4"
        Me.chkEnabDisab.UseVisualStyleBackColor = True
        Me.rbManLock.AutoSize = True
        Me.rbManLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.rbManLock.Location = New System.Drawing.Point(11, 50)
        Me.rbManLock.Name = "rbManLock"
        Me.rbManLock.Size = New System.Drawing.Size(192, 21)
        Me.rbManLock.TabIndex = 848
        Me.rbManLock.TabStop = True
        Me.rbManLock.Text = "Allarme se Uomo Immobile"
        Me.rbManLock.UseVisualStyleBackColor = True
        Me.rbManGround.AutoSize = True
        Me.rbManGround.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.rbManGround.Location = New System.Drawing.Point(11, 24)
        Me.rbManGround.Name = "rbManGround"
        Me.rbManGround.Size = New System.Drawing.Size(184, 21)
        Me.rbManGround.TabIndex = 847
        Me.rbManGround.TabStop = True
        Me.rbManGround.Text = "Allarme se Uomo a Terra"
        Me.rbManGround.UseVisualStyleBackColor = True
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label127.Location = New System.Drawing.Point(341, 171)
        Me.Label127.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(44, 13)
        Me.Label127.TabIndex = 844
        Me.Label127.Text = "secondi"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label126.Location = New System.Drawing.Point(341, 143)
        Me.Label126.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(44, 13)
        Me.Label126.TabIndex = 843
        Me.Label126.Text = "secondi"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label124.Location = New System.Drawing.Point(341, 115)
        Me.Label124.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(30, 13)
        Me.Label124.TabIndex = 842
        Me.Label124.Text = "gradi"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTimeLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeLock.ForeColor = System.Drawing.Color.Black
        Me.txtTimeLock.Location = New System.Drawing.Point(281, 165)
        Me.txtTimeLock.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtTimeLock.Name = "txtTimeLock"
        Me.txtTimeLock.Size = New System.Drawing.Size(50, 23)
        Me.txtTimeLock.TabIndex = 129
        Me.txtTimeLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeLock, "60 ... 3600")
        Me.txtAngle.BackColor = System.Drawing.Color.White
        Me.txtAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngle.ForeColor = System.Drawing.Color.Black
        Me.txtAngle.Location = New System.Drawing.Point(281, 109)
        Me.txtAngle.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(50, 23)
        Me.txtAngle.TabIndex = 113
        Me.txtAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAngle, "0 ... 90°")
        Me.txtTimeInclination.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeInclination.ForeColor = System.Drawing.Color.Black
        Me.txtTimeInclination.Location = New System.Drawing.Point(281, 137)
        Me.txtTimeInclination.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtTimeInclination.Name = "txtTimeInclination"
        Me.txtTimeInclination.Size = New System.Drawing.Size(50, 23)
        Me.txtTimeInclination.TabIndex = 122
        Me.txtTimeInclination.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeInclination, "5 ... 3600")
        Me.btnInfoMove.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoMove.BackgroundImage = CType(resources.GetObject("btnInfoMove.BackgroundImage"), System.Drawing.Image)
        Me.btnInfoMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInfoMove.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnInfoMove.FlatAppearance.BorderSize = 0
        Me.btnInfoMove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnInfoMove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoMove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInfoMove.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfoMove.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnInfoMove.Location = New System.Drawing.Point(624, 99)
        Me.btnInfoMove.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnInfoMove.Name = "btnInfoMove"
        Me.btnInfoMove.Size = New System.Drawing.Size(29, 30)
        Me.btnInfoMove.TabIndex = 841
        Me.btnInfoMove.UseVisualStyleBackColor = False
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(433, 75)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(212, 125)
        Me.PictureBox2.TabIndex = 387
        Me.PictureBox2.TabStop = False
        Me.gbAvvisi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAvvisi.Controls.Add(Me.chkPositionBeep)
        Me.gbAvvisi.Controls.Add(Me.Label80)
        Me.gbAvvisi.Controls.Add(Me.Label14)
        Me.gbAvvisi.Controls.Add(Me.btnVibra)
        Me.gbAvvisi.Controls.Add(Me.btnBuzzer)
        Me.gbAvvisi.Controls.Add(Me.chkVibraCall)
        Me.gbAvvisi.Controls.Add(Me.chkToutVibra)
        Me.gbAvvisi.Controls.Add(Me.txtFreqNota)
        Me.gbAvvisi.Controls.Add(Me.txtIntensita)
        Me.gbAvvisi.Controls.Add(Me.Label151)
        Me.gbAvvisi.Controls.Add(Me.Label107)
        Me.gbAvvisi.Controls.Add(Me.chkWithBeep)
        Me.gbAvvisi.Controls.Add(Me.chkToutBuzzer)
        Me.gbAvvisi.Controls.Add(Me.txtVolume)
        Me.gbAvvisi.Controls.Add(Me.PictureBox4)
        Me.gbAvvisi.Controls.Add(Me.PictureBox5)
        Me.gbAvvisi.Controls.Add(Me.Label152)
        Me.gbAvvisi.Controls.Add(Me.Label15)
        Me.gbAvvisi.Controls.Add(Me.txtTimeVibra)
        Me.gbAvvisi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAvvisi.Location = New System.Drawing.Point(9, 338)
        Me.gbAvvisi.Margin = New System.Windows.Forms.Padding(4)
        Me.gbAvvisi.Name = "gbAvvisi"
        Me.gbAvvisi.Padding = New System.Windows.Forms.Padding(4)
        Me.gbAvvisi.Size = New System.Drawing.Size(752, 169)
        Me.gbAvvisi.TabIndex = 136
        Me.gbAvvisi.TabStop = False
        Me.gbAvvisi.Text = "Avvisi all'Utente"
        Me.chkPositionBeep.AutoSize = True
        Me.chkPositionBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPositionBeep.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkPositionBeep.Location = New System.Drawing.Point(93, 52)
        Me.chkPositionBeep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPositionBeep.Name = "chkPositionBeep"
        Me.chkPositionBeep.Size = New System.Drawing.Size(281, 21)
        Me.chkPositionBeep.TabIndex = 853
        Me.chkPositionBeep.Text = "Allarme imminente di Posizione Anomala"
        Me.chkPositionBeep.UseVisualStyleBackColor = True
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.Location = New System.Drawing.Point(4, 121)
        Me.Label80.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(62, 17)
        Me.Label80.TabIndex = 851
        Me.Label80.Text = "Vibracall"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(4, 49)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 17)
        Me.Label14.TabIndex = 850
        Me.Label14.Text = "Buzzer"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVibra.BackColor = System.Drawing.Color.Transparent
        Me.btnVibra.BackgroundImage = CType(resources.GetObject("btnVibra.BackgroundImage"), System.Drawing.Image)
        Me.btnVibra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVibra.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnVibra.FlatAppearance.BorderSize = 0
        Me.btnVibra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnVibra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVibra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVibra.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVibra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnVibra.Location = New System.Drawing.Point(719, 114)
        Me.btnVibra.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnVibra.Name = "btnVibra"
        Me.btnVibra.Size = New System.Drawing.Size(29, 30)
        Me.btnVibra.TabIndex = 848
        Me.ToolTip1.SetToolTip(Me.btnVibra, "Test")
        Me.btnVibra.UseVisualStyleBackColor = False
        Me.btnBuzzer.BackColor = System.Drawing.Color.Transparent
        Me.btnBuzzer.BackgroundImage = CType(resources.GetObject("btnBuzzer.BackgroundImage"), System.Drawing.Image)
        Me.btnBuzzer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBuzzer.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnBuzzer.FlatAppearance.BorderSize = 0
        Me.btnBuzzer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnBuzzer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBuzzer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuzzer.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuzzer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuzzer.Location = New System.Drawing.Point(719, 35)
        Me.btnBuzzer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnBuzzer.Name = "btnBuzzer"
        Me.btnBuzzer.Size = New System.Drawing.Size(29, 30)
        Me.btnBuzzer.TabIndex = 849
        Me.ToolTip1.SetToolTip(Me.btnBuzzer, "Test")
        Me.btnBuzzer.UseVisualStyleBackColor = False
        Me.chkVibraCall.AutoSize = True
        Me.chkVibraCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVibraCall.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkVibraCall.Location = New System.Drawing.Point(93, 135)
        Me.chkVibraCall.Margin = New System.Windows.Forms.Padding(4)
        Me.chkVibraCall.Name = "chkVibraCall"
        Me.chkVibraCall.Size = New System.Drawing.Size(165, 21)
        Me.chkVibraCall.TabIndex = 811
        Me.chkVibraCall.Text = "Trasmissione in corso"
        Me.chkVibraCall.UseVisualStyleBackColor = True
        Me.chkToutVibra.AutoSize = True
        Me.chkToutVibra.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkToutVibra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkToutVibra.Location = New System.Drawing.Point(93, 111)
        Me.chkToutVibra.Margin = New System.Windows.Forms.Padding(4)
        Me.chkToutVibra.Name = "chkToutVibra"
        Me.chkToutVibra.Size = New System.Drawing.Size(218, 21)
        Me.chkToutVibra.TabIndex = 810
        Me.chkToutVibra.Text = "Timer di Controllo in scadenza"
        Me.chkToutVibra.UseVisualStyleBackColor = True
        Me.txtFreqNota.BackColor = System.Drawing.Color.White
        Me.txtFreqNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreqNota.ForeColor = System.Drawing.Color.Black
        Me.txtFreqNota.Location = New System.Drawing.Point(658, 52)
        Me.txtFreqNota.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtFreqNota.MaxLength = 5
        Me.txtFreqNota.Name = "txtFreqNota"
        Me.txtFreqNota.Size = New System.Drawing.Size(54, 23)
        Me.txtFreqNota.TabIndex = 813
        Me.txtFreqNota.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFreqNota, "400 .. 4400 Hz (step 400 Hz)")
        Me.txtIntensita.BackColor = System.Drawing.Color.White
        Me.txtIntensita.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntensita.ForeColor = System.Drawing.Color.Black
        Me.txtIntensita.Location = New System.Drawing.Point(658, 103)
        Me.txtIntensita.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtIntensita.Name = "txtIntensita"
        Me.txtIntensita.Size = New System.Drawing.Size(54, 23)
        Me.txtIntensita.TabIndex = 148
        Me.txtIntensita.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIntensita, "0 .. 5 (5=max)")
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(516, 106)
        Me.Label151.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(119, 17)
        Me.Label151.TabIndex = 147
        Me.Label151.Text = "Intensità Vibracall"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(516, 57)
        Me.Label107.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(67, 17)
        Me.Label107.TabIndex = 812
        Me.Label107.Text = "Nota [Hz]"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkWithBeep.AutoSize = True
        Me.chkWithBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWithBeep.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkWithBeep.Location = New System.Drawing.Point(93, 74)
        Me.chkWithBeep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWithBeep.Name = "chkWithBeep"
        Me.chkWithBeep.Size = New System.Drawing.Size(165, 21)
        Me.chkWithBeep.TabIndex = 146
        Me.chkWithBeep.Text = "Trasmissione in corso"
        Me.chkWithBeep.UseVisualStyleBackColor = True
        Me.chkToutBuzzer.AutoSize = True
        Me.chkToutBuzzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkToutBuzzer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkToutBuzzer.Location = New System.Drawing.Point(93, 30)
        Me.chkToutBuzzer.Margin = New System.Windows.Forms.Padding(4)
        Me.chkToutBuzzer.Name = "chkToutBuzzer"
        Me.chkToutBuzzer.Size = New System.Drawing.Size(218, 21)
        Me.chkToutBuzzer.TabIndex = 143
        Me.chkToutBuzzer.Text = "Timer di Controllo in scadenza"
        Me.chkToutBuzzer.UseVisualStyleBackColor = True
        Me.txtVolume.BackColor = System.Drawing.Color.White
        Me.txtVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolume.ForeColor = System.Drawing.Color.Black
        Me.txtVolume.Location = New System.Drawing.Point(658, 23)
        Me.txtVolume.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(54, 23)
        Me.txtVolume.TabIndex = 150
        Me.txtVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtVolume, "0 ... 5 (5=max)")
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(435, 92)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(80, 75)
        Me.PictureBox4.TabIndex = 141
        Me.PictureBox4.TabStop = False
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(430, 15)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(91, 69)
        Me.PictureBox5.TabIndex = 142
        Me.PictureBox5.TabStop = False
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(516, 25)
        Me.Label152.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(103, 17)
        Me.Label152.TabIndex = 149
        Me.Label152.Text = "Volume Buzzer"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(516, 136)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 17)
        Me.Label15.TabIndex = 138
        Me.Label15.Text = "Durata [ms]"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTimeVibra.BackColor = System.Drawing.Color.White
        Me.txtTimeVibra.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeVibra.ForeColor = System.Drawing.Color.Black
        Me.txtTimeVibra.Location = New System.Drawing.Point(658, 133)
        Me.txtTimeVibra.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtTimeVibra.Name = "txtTimeVibra"
        Me.txtTimeVibra.Size = New System.Drawing.Size(54, 23)
        Me.txtTimeVibra.TabIndex = 137
        Me.txtTimeVibra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeVibra, "0 .. 4000 ms (step di 100 ms)")
        Me.GroupBox16.Controls.Add(Me.Label25)
        Me.GroupBox16.Controls.Add(Me.Label111)
        Me.GroupBox16.Controls.Add(Me.txtPreAlarm)
        Me.GroupBox16.Controls.Add(Me.rbVivo)
        Me.GroupBox16.Controls.Add(Me.rbIndipendente)
        Me.GroupBox16.Controls.Add(Me.Label123)
        Me.GroupBox16.Controls.Add(Me.rbPreAll)
        Me.GroupBox16.Controls.Add(Me.PictureBox3)
        Me.GroupBox16.Controls.Add(Me.Label150)
        Me.GroupBox16.Controls.Add(Me.txtAllerta)
        Me.GroupBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(9, 211)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(1073, 124)
        Me.GroupBox16.TabIndex = 788
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Timer e Tasto 1"
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Location = New System.Drawing.Point(754, 99)
        Me.Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 13)
        Me.Label25.TabIndex = 849
        Me.Label25.Text = "secondi"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label111.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label111.Location = New System.Drawing.Point(92, 77)
        Me.Label111.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(152, 30)
        Me.Label111.TabIndex = 848
        Me.Label111.Text = "Il valore 0 annulla la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "funzione di gestion" & _
            "e Timer"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPreAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreAlarm.ForeColor = System.Drawing.Color.Black
        Me.txtPreAlarm.Location = New System.Drawing.Point(95, 47)
        Me.txtPreAlarm.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtPreAlarm.Name = "txtPreAlarm"
        Me.txtPreAlarm.Size = New System.Drawing.Size(68, 23)
        Me.txtPreAlarm.TabIndex = 120
        Me.txtPreAlarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPreAlarm, "0 ... 86400 ")
        Me.rbVivo.AutoSize = True
        Me.rbVivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVivo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbVivo.Location = New System.Drawing.Point(282, 64)
        Me.rbVivo.Margin = New System.Windows.Forms.Padding(4)
        Me.rbVivo.Name = "rbVivo"
        Me.rbVivo.Size = New System.Drawing.Size(546, 21)
        Me.rbVivo.TabIndex = 133
        Me.rbVivo.TabStop = True
        Me.rbVivo.Text = "Timer di controllo Esistenza in Vita. Il Tasto 1 ricarica il Timer al valore di p" & _
            "artenza."
        Me.rbVivo.UseVisualStyleBackColor = True
        Me.rbIndipendente.AutoSize = True
        Me.rbIndipendente.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbIndipendente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbIndipendente.Location = New System.Drawing.Point(282, 16)
        Me.rbIndipendente.Margin = New System.Windows.Forms.Padding(4)
        Me.rbIndipendente.Name = "rbIndipendente"
        Me.rbIndipendente.Size = New System.Drawing.Size(459, 21)

    End Sub

End Class
