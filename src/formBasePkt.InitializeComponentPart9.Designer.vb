Partial Class formBasePkt

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  Non modificarla
    'nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBasePkt))
        Me.gbPasso.Margin = New System.Windows.Forms.Padding(4)
        Me.gbPasso.Name = "gbPasso"
        Me.gbPasso.Padding = New System.Windows.Forms.Padding(4)
        Me.gbPasso.Size = New System.Drawing.Size(120, 122)
        Me.gbPasso.TabIndex = 786
        Me.gbPasso.TabStop = False
        Me.gbPasso.Text = "Passo [KHz]"
        '
        'rb50
        '
        Me.rb50.AutoSize = True
        Me.rb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb50.Location = New System.Drawing.Point(29, 94)
        Me.rb50.Margin = New System.Windows.Forms.Padding(4)
        Me.rb50.Name = "rb50"
        Me.rb50.Size = New System.Drawing.Size(39, 19)
        Me.rb50.TabIndex = 3
        Me.rb50.TabStop = True
        Me.rb50.Text = "50"
        Me.rb50.UseVisualStyleBackColor = True
        '
        'rb625
        '
        Me.rb625.AutoSize = True
        Me.rb625.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb625.Location = New System.Drawing.Point(29, 25)
        Me.rb625.Margin = New System.Windows.Forms.Padding(4)
        Me.rb625.Name = "rb625"
        Me.rb625.Size = New System.Drawing.Size(49, 19)
        Me.rb625.TabIndex = 2
        Me.rb625.TabStop = True
        Me.rb625.Text = "6,25"
        Me.rb625.UseVisualStyleBackColor = True
        '
        'rb25
        '
        Me.rb25.AutoSize = True
        Me.rb25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb25.Location = New System.Drawing.Point(29, 71)
        Me.rb25.Margin = New System.Windows.Forms.Padding(4)
        Me.rb25.Name = "rb25"
        Me.rb25.Size = New System.Drawing.Size(39, 19)
        Me.rb25.TabIndex = 1
        Me.rb25.TabStop = True
        Me.rb25.Text = "25"
        Me.rb25.UseVisualStyleBackColor = True
        '
        'rb125
        '
        Me.rb125.AutoSize = True
        Me.rb125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb125.Location = New System.Drawing.Point(29, 48)
        Me.rb125.Margin = New System.Windows.Forms.Padding(4)
        Me.rb125.Name = "rb125"
        Me.rb125.Size = New System.Drawing.Size(49, 19)
        Me.rb125.TabIndex = 0
        Me.rb125.TabStop = True
        Me.rb125.Text = "12,5"
        Me.rb125.UseVisualStyleBackColor = True
        '
        'gbDevia
        '
        Me.gbDevia.Controls.Add(Me.txtDevia)
        Me.gbDevia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDevia.Location = New System.Drawing.Point(1193, 579)
        Me.gbDevia.Margin = New System.Windows.Forms.Padding(4)
        Me.gbDevia.Name = "gbDevia"
        Me.gbDevia.Padding = New System.Windows.Forms.Padding(4)
        Me.gbDevia.Size = New System.Drawing.Size(158, 56)
        Me.gbDevia.TabIndex = 788
        Me.gbDevia.TabStop = False
        Me.gbDevia.Text = "Deviazione [Hz]"
        '
        'txtDevia
        '
        Me.txtDevia.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDevia.ForeColor = System.Drawing.Color.Black
        Me.txtDevia.Location = New System.Drawing.Point(23, 22)
        Me.txtDevia.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtDevia.MaxLength = 5
        Me.txtDevia.Name = "txtDevia"
        Me.txtDevia.ReadOnly = True
        Me.txtDevia.Size = New System.Drawing.Size(113, 22)
        Me.txtDevia.TabIndex = 131
        Me.txtDevia.Tag = ""
        Me.txtDevia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBox2.Location = New System.Drawing.Point(53, -11)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(156, 22)
        Me.TextBox2.TabIndex = 130
        Me.TextBox2.Tag = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox2, "0 ... 65535 (Mono Cripto)")
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBox4.Location = New System.Drawing.Point(53, -11)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(156, 22)
        Me.TextBox4.TabIndex = 132
        Me.TextBox4.Tag = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox4, "0 ... 65535 (Mono Base max. 63)")
        '
        'btnConfirm
        '
        Me.btnConfirm.BackColor = System.Drawing.Color.Lavender
        Me.btnConfirm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnConfirm.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnConfirm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnConfirm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnConfirm.Image = CType(resources.GetObject("btnConfirm.Image"), System.Drawing.Image)
        Me.btnConfirm.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfirm.Location = New System.Drawing.Point(1179, 190)
        Me.btnConfirm.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(122, 42)
        Me.btnConfirm.TabIndex = 560
        Me.btnConfirm.Text = "Conferma"
        Me.btnConfirm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'lblValError
        '
        Me.lblValError.AutoSize = True
        Me.lblValError.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValError.ForeColor = System.Drawing.Color.Red
        Me.lblValError.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblValError.Location = New System.Drawing.Point(1189, 253)
        Me.lblValError.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblValError.Name = "lblValError"
        Me.lblValError.Size = New System.Drawing.Size(87, 34)
        Me.lblValError.TabIndex = 557
        Me.lblValError.Text = "Correggere i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " valori errati!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblValError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblValError.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(17, 53)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(166, 24)
        Me.RadioButton5.TabIndex = 147
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Note Alte e Basse"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(17, 24)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(118, 24)
        Me.RadioButton6.TabIndex = 146
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Note Basse"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(17, -5)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(99, 24)
        Me.RadioButton7.TabIndex = 145
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Note Alte"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'TimerTest
        '
        Me.TimerTest.Interval = 1000
        '
        'lblFirma
        '
        Me.lblFirma.BackColor = System.Drawing.Color.Black
        Me.lblFirma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirma.ForeColor = System.Drawing.Color.White
        Me.lblFirma.Location = New System.Drawing.Point(374, 2)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(491, 19)
        Me.lblFirma.TabIndex = 793
        Me.lblFirma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formBasePkt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1124, 661)
        Me.Controls.Add(Me.txtDevice)
        Me.Controls.Add(Me.lblFirma)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.lblValError)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.gbDevia)
        Me.Controls.Add(Me.gbPasso)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "formBasePkt"
        Me.Text = "Programmazione Pocket GalreTor   v.2.3"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.pictureOff_Local, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureOn_Local, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlConn.ResumeLayout(False)
        Me.pnlConn.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.gbTraditional.ResumeLayout(False)
        Me.gbTraditional.PerformLayout()
        Me.gbModo.ResumeLayout(False)
        Me.gbModo.PerformLayout()
        Me.gbMono.ResumeLayout(False)
        Me.gbMono.PerformLayout()
        CType(Me.pcbDuePulsanti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.pnlRadio.ResumeLayout(False)
        Me.pnlRadio.PerformLayout()
        Me.gbCh869.ResumeLayout(False)
        Me.gbCh869.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.pnlParametri1.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAvvisi.ResumeLayout(False)
        Me.gbAvvisi.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.gbAssignInput.ResumeLayout(False)
        Me.gbAssignInput.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.PanelUpLoad.ResumeLayout(False)
        Me.PanelUpLoad.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.pnlTEST.ResumeLayout(False)
        Me.pnlTEST.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Param2.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.gbInp7.ResumeLayout(False)
        Me.gbInp7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gbInp1.ResumeLayout(False)
        Me.gbInp1.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.pnlProduct1.ResumeLayout(False)
        Me.pnlProduct1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNew.ResumeLayout(False)
        Me.gbNew.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.gbPasso.ResumeLayout(False)
        Me.gbPasso.PerformLayout()
        Me.gbDevia.ResumeLayout(False)
        Me.gbDevia.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
