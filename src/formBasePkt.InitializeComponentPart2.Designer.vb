Partial Class formBasePkt

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBasePkt))
        Me.btnSchema1.UseVisualStyleBackColor = False
        Me.btnALB8.BackColor = System.Drawing.Color.Transparent
        Me.btnALB8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnALB8.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnALB8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnALB8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnALB8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnALB8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnALB8.ForeColor = System.Drawing.Color.Black
        Me.btnALB8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnALB8.Location = New System.Drawing.Point(44, 43)
        Me.btnALB8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnALB8.Name = "btnALB8"
        Me.btnALB8.Size = New System.Drawing.Size(273, 100)
        Me.btnALB8.TabIndex = 833
        Me.btnALB8.Text = "Pocket Tradizionale" & vbCrLf & vbCrLf & "Gestito come ingresso remoto dal bidirezionale radio che lo riceve"
        Me.btnALB8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnALB8.UseVisualStyleBackColor = False
        Me.btnSchema2.BackColor = System.Drawing.Color.Transparent
        Me.btnSchema2.BackgroundImage = CType(resources.GetObject("btnSchema2.BackgroundImage"), System.Drawing.Image)
        Me.btnSchema2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSchema2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSchema2.FlatAppearance.BorderSize = 0
        Me.btnSchema2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSchema2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSchema2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSchema2.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchema2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSchema2.Location = New System.Drawing.Point(5, 200)
        Me.btnSchema2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnSchema2.Name = "btnSchema2"
        Me.btnSchema2.Size = New System.Drawing.Size(29, 30)
        Me.btnSchema2.TabIndex = 837
        Me.btnSchema2.UseVisualStyleBackColor = False
        Me.gbTraditional.BackColor = System.Drawing.Color.Transparent
        Me.gbTraditional.Controls.Add(Me.Label157)
        Me.gbTraditional.Controls.Add(Me.Label83)
        Me.gbTraditional.Controls.Add(Me.rb2400)
        Me.gbTraditional.Controls.Add(Me.rb1200)
        Me.gbTraditional.Controls.Add(Me.rb300)
        Me.gbTraditional.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTraditional.Location = New System.Drawing.Point(329, 34)
        Me.gbTraditional.Name = "gbTraditional"
        Me.gbTraditional.Size = New System.Drawing.Size(344, 110)
        Me.gbTraditional.TabIndex = 848
        Me.gbTraditional.TabStop = False
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(11, 14)
        Me.Label157.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(88, 17)
        Me.Label157.TabIndex = 808
        Me.Label157.Text = "Modulazione"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(15, 63)
        Me.Label83.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(310, 47)
        Me.Label83.TabIndex = 807
        Me.Label83.Text = "[Nota: Le modulazioni FFSK vanno utilizzate solo con RECEIVER della serie BT-24]"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rb2400.AutoSize = True
        Me.rb2400.ForeColor = System.Drawing.Color.Black
        Me.rb2400.Location = New System.Drawing.Point(230, 43)
        Me.rb2400.Name = "rb2400"
        Me.rb2400.Size = New System.Drawing.Size(90, 20)
        Me.rb2400.TabIndex = 806
        Me.rb2400.TabStop = True
        Me.rb2400.Text = "FFSK 2400"
        Me.rb2400.UseVisualStyleBackColor = True
        Me.rb1200.AutoSize = True
        Me.rb1200.ForeColor = System.Drawing.Color.Black
        Me.rb1200.Location = New System.Drawing.Point(119, 43)
        Me.rb1200.Name = "rb1200"
        Me.rb1200.Size = New System.Drawing.Size(90, 20)
        Me.rb1200.TabIndex = 805
        Me.rb1200.TabStop = True
        Me.rb1200.Text = "FFSK 1200"
        Me.rb1200.UseVisualStyleBackColor = True
        Me.rb300.AutoSize = True
        Me.rb300.ForeColor = System.Drawing.Color.Black
        Me.rb300.Location = New System.Drawing.Point(14, 42)
        Me.rb300.Name = "rb300"
        Me.rb300.Size = New System.Drawing.Size(75, 20)
        Me.rb300.TabIndex = 804
        Me.rb300.TabStop = True
        Me.rb300.Text = "FSK 300"
        Me.rb300.UseVisualStyleBackColor = True
        Me.gbModo.BackColor = System.Drawing.Color.Transparent
        Me.gbModo.Controls.Add(Me.btnSchema5)
        Me.gbModo.Controls.Add(Me.rbNoteAlte)
        Me.gbModo.Controls.Add(Me.rbBasseAlte)
        Me.gbModo.Controls.Add(Me.rbNoteBasse)
        Me.gbModo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbModo.Location = New System.Drawing.Point(686, 34)
        Me.gbModo.Margin = New System.Windows.Forms.Padding(4)
        Me.gbModo.Name = "gbModo"
        Me.gbModo.Padding = New System.Windows.Forms.Padding(4)
        Me.gbModo.Size = New System.Drawing.Size(166, 265)
        Me.gbModo.TabIndex = 820
        Me.gbModo.TabStop = False
        Me.btnSchema5.BackColor = System.Drawing.Color.Transparent
        Me.btnSchema5.BackgroundImage = CType(resources.GetObject("btnSchema5.BackgroundImage"), System.Drawing.Image)
        Me.btnSchema5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSchema5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSchema5.FlatAppearance.BorderSize = 0
        Me.btnSchema5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSchema5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSchema5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSchema5.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchema5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSchema5.Location = New System.Drawing.Point(68, 14)
        Me.btnSchema5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnSchema5.Name = "btnSchema5"
        Me.btnSchema5.Size = New System.Drawing.Size(29, 30)
        Me.btnSchema5.TabIndex = 819
        Me.btnSchema5.UseVisualStyleBackColor = False
        Me.rbNoteAlte.AutoSize = True
        Me.rbNoteAlte.ForeColor = System.Drawing.Color.Black
        Me.rbNoteAlte.Location = New System.Drawing.Point(8, 65)
        Me.rbNoteAlte.Margin = New System.Windows.Forms.Padding(4)
        Me.rbNoteAlte.Name = "rbNoteAlte"
        Me.rbNoteAlte.Size = New System.Drawing.Size(81, 20)
        Me.rbNoteAlte.TabIndex = 145
        Me.rbNoteAlte.Text = "Note Alte"
        Me.rbNoteAlte.UseVisualStyleBackColor = True
        Me.rbBasseAlte.AutoSize = True
        Me.rbBasseAlte.ForeColor = System.Drawing.Color.Black
        Me.rbBasseAlte.Location = New System.Drawing.Point(8, 149)
        Me.rbBasseAlte.Margin = New System.Windows.Forms.Padding(4)
        Me.rbBasseAlte.Name = "rbBasseAlte"
        Me.rbBasseAlte.Size = New System.Drawing.Size(95, 36)
        Me.rbBasseAlte.TabIndex = 147
        Me.rbBasseAlte.Text = "Note Alte e " & vbCrLf & "Basse"
        Me.rbBasseAlte.UseVisualStyleBackColor = True
        Me.rbNoteBasse.AutoSize = True
        Me.rbNoteBasse.Checked = True
        Me.rbNoteBasse.ForeColor = System.Drawing.Color.Black
        Me.rbNoteBasse.Location = New System.Drawing.Point(8, 111)
        Me.rbNoteBasse.Margin = New System.Windows.Forms.Padding(4)
        Me.rbNoteBasse.Name = "rbNoteBasse"
        Me.rbNoteBasse.Size = New System.Drawing.Size(97, 20)
        Me.rbNoteBasse.TabIndex = 146
        Me.rbNoteBasse.TabStop = True
        Me.rbNoteBasse.Text = "Note Basse"
        Me.rbNoteBasse.UseVisualStyleBackColor = True
        Me.gbMono.BackColor = System.Drawing.Color.Transparent
        Me.gbMono.Controls.Add(Me.Label79)
        Me.gbMono.Controls.Add(Me.Label78)
        Me.gbMono.Controls.Add(Me.chkCripto)
        Me.gbMono.Controls.Add(Me.txtCodeRete)
        Me.gbMono.Controls.Add(Me.txtCodeRep)
        Me.gbMono.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMono.Location = New System.Drawing.Point(329, 195)
        Me.gbMono.Name = "gbMono"
        Me.gbMono.Size = New System.Drawing.Size(344, 104)
        Me.gbMono.TabIndex = 849
        Me.gbMono.TabStop = False
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(20, 73)
        Me.Label79.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(85, 17)
        Me.Label79.TabIndex = 800
        Me.Label79.Text = "Codice Rete"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(20, 44)
        Me.Label78.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(122, 17)
        Me.Label78.TabIndex = 799
        Me.Label78.Text = "Codice REP Mono"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkCripto.AutoSize = True
        Me.chkCripto.ForeColor = System.Drawing.Color.Black
        Me.chkCripto.Location = New System.Drawing.Point(23, 14)
        Me.chkCripto.Name = "chkCripto"
        Me.chkCripto.Size = New System.Drawing.Size(175, 20)
        Me.chkCripto.TabIndex = 133
        Me.chkCripto.Text = "Protocollo Proteus Cripto"
        Me.chkCripto.UseVisualStyleBackColor = True
        Me.txtCodeRete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodeRete.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodeRete.ForeColor = System.Drawing.Color.Black
        Me.txtCodeRete.Location = New System.Drawing.Point(185, 73)
        Me.txtCodeRete.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCodeRete.MaxLength = 5
        Me.txtCodeRete.Name = "txtCodeRete"
        Me.txtCodeRete.Size = New System.Drawing.Size(122, 22)
        Me.txtCodeRete.TabIndex = 130
        Me.txtCodeRete.Tag = ""
        Me.txtCodeRete.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodeRete, "0 ... 65535 (Mono Cripto)")
        Me.txtCodeRep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodeRep.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodeRep.ForeColor = System.Drawing.Color.Black
        Me.txtCodeRep.Location = New System.Drawing.Point(185, 44)
        Me.txtCodeRep.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCodeRep.MaxLength = 5
        Me.txtCodeRep.Name = "txtCodeRep"
        Me.txtCodeRep.Size = New System.Drawing.Size(122, 22)
        Me.txtCodeRep.TabIndex = 132
        Me.txtCodeRep.Tag = ""
        Me.txtCodeRep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodeRep, "0 ... 65535 per Mono Cripto; 0 .. 63 per Mono Base")
        Me.btnMONO.BackColor = System.Drawing.Color.Transparent
        Me.btnMONO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMONO.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnMONO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnMONO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnMONO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMONO.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMONO.ForeColor = System.Drawing.Color.Black
        Me.btnMONO.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMONO.Location = New System.Drawing.Point(44, 200)
        Me.btnMONO.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.btnMONO.Name = "btnMONO"
        Me.btnMONO.Size = New System.Drawing.Size(273, 100)
        Me.btnMONO.TabIndex = 834
        Me.btnMONO.Text = "Mini Monodirezionale" & vbCrLf & vbCrLf & "Ripetuto dal bidirezionale REP mono che lo riceve"
        Me.btnMONO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMONO.UseVisualStyleBackColor = False
        Me.lbl6.AutoSize = True
        Me.lbl6.BackColor = System.Drawing.Color.Transparent
        Me.lbl6.Enabled = False
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.DimGray
        Me.lbl6.Location = New System.Drawing.Point(13, 409)
        Me.lbl6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(25, 17)
        Me.lbl6.TabIndex = 850
        Me.lbl6.Text = "ID:"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl6.Visible = False
        Me.txtIdent.BackColor = System.Drawing.Color.Gainsboro
        Me.txtIdent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIdent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdent.ForeColor = System.Drawing.Color.Black
        Me.txtIdent.Location = New System.Drawing.Point(52, 407)
        Me.txtIdent.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtIdent.Name = "txtIdent"
        Me.txtIdent.Size = New System.Drawing.Size(122, 23)
        Me.txtIdent.TabIndex = 851
        Me.txtIdent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtIdent.Visible = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(22, 333)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 65)
        Me.Label5.TabIndex = 842
        Me.Label5.Text = "I tasti 2 e 3 sono presenti solo su versioni di pocket a 4 pulsanti"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(215, 57)
        Me.Label156.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(207, 17)
        Me.Label156.TabIndex = 847
        Me.Label156.Text = "Scelta del modo di trasmissione"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbProtocol.BackColor = System.Drawing.Color.White
        Me.cbProtocol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProtocol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProtocol.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbProtocol.FormattingEnabled = True
        Me.cbProtocol.Location = New System.Drawing.Point(16, 442)
        Me.cbProtocol.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbProtocol.Name = "cbProtocol"
        Me.cbProtocol.Size = New System.Drawing.Size(304, 25)
        Me.cbProtocol.TabIndex = 846
        Me.cbProtocol.Visible = False
        Me.lbl5.AutoSize = True
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.Black
        Me.lbl5.Location = New System.Drawing.Point(215, 19)
        Me.lbl5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(51, 17)
        Me.lbl5.TabIndex = 844
        Me.lbl5.Text = "Codice"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCode.BackColor = System.Drawing.Color.White
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.ForeColor = System.Drawing.Color.Black
        Me.txtCode.Location = New System.Drawing.Point(290, 15)
        Me.txtCode.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCode.MaxLength = 6
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(122, 23)
        Me.txtCode.TabIndex = 845
        Me.txtCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pcbDuePulsanti.BackgroundImage = CType(resources.GetObject("pcbDuePulsanti.BackgroundImage"), System.Drawing.Image)
        Me.pcbDuePulsanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pcbDuePulsanti.Location = New System.Drawing.Point(2, 67)
        Me.pcbDuePulsanti.Name = "pcbDuePulsanti"
        Me.pcbDuePulsanti.Size = New System.Drawing.Size(242, 303)
        Me.pcbDuePulsanti.TabIndex = 843
        Me.pcbDuePulsanti.TabStop = False
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.Controls.Add(Me.txtCopyDataProd)
        Me.Panel10.Controls.Add(Me.lbl9)
        Me.Panel10.Controls.Add(Me.txtVersione)
        Me.Panel10.Controls.Add(Me.lbl7)
        Me.Panel10.Controls.Add(Me.lbl8)
        Me.Panel10.Controls.Add(Me.txtSerie)
        Me.Panel10.Location = New System.Drawing.Point(3, 471)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1093, 40)
        Me.Panel10.TabIndex = 820
        Me.txtCopyDataProd.BackColor = System.Drawing.Color.White
        Me.txtCopyDataProd.Enabled = False
        Me.txtCopyDataProd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopyDataProd.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCopyDataProd.Location = New System.Drawing.Point(903, 10)
        Me.txtCopyDataProd.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtCopyDataProd.Name = "txtCopyDataProd"
        Me.txtCopyDataProd.Size = New System.Drawing.Size(181, 21)
        Me.txtCopyDataProd.TabIndex = 818
        Me.txtCopyDataProd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbl9.AutoSize = True
        Me.lbl9.BackColor = System.Drawing.Color.Transparent
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl9.Location = New System.Drawing.Point(773, 14)
        Me.lbl9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(98, 15)
        Me.lbl9.TabIndex = 817
        Me.lbl9.Text = "Data produzione"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtVersione.BackColor = System.Drawing.Color.White
        Me.txtVersione.Enabled = False
        Me.txtVersione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersione.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtVersione.Location = New System.Drawing.Point(111, 10)
        Me.txtVersione.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtVersione.Name = "txtVersione"
        Me.txtVersione.Size = New System.Drawing.Size(130, 21)
        Me.txtVersione.TabIndex = 814
        Me.txtVersione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lbl7.AutoSize = True
        Me.lbl7.BackColor = System.Drawing.Color.Transparent
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl7.Location = New System.Drawing.Point(10, 14)
        Me.lbl7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(76, 15)
        Me.lbl7.TabIndex = 813
        Me.lbl7.Text = "Versione FW"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl8.AutoSize = True
        Me.lbl8.BackColor = System.Drawing.Color.Transparent
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl8.Location = New System.Drawing.Point(394, 14)
        Me.lbl8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(64, 15)
        Me.lbl8.TabIndex = 815
        Me.lbl8.Text = "N° di serie"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSerie.BackColor = System.Drawing.Color.White
        Me.txtSerie.Enabled = False
        Me.txtSerie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSerie.Location = New System.Drawing.Point(489, 10)
        Me.txtSerie.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(155, 21)
        Me.txtSerie.TabIndex = 816
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TabPage2.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.pnlRadio)
        Me.TabPage2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(1107, 523)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Parametri Radio"
        Me.pnlRadio.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlRadio.BackColor = System.Drawing.Color.FromArgb(190, 200, 220)
        Me.pnlRadio.BackgroundImage = CType(resources.GetObject("pnlRadio.BackgroundImage"), System.Drawing.Image)
        Me.pnlRadio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlRadio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlRadio.Controls.Add(Me.gbCh869)
        Me.pnlRadio.Controls.Add(Me.cbUserBand)
        Me.pnlRadio.Controls.Add(Me.lbl11)
        Me.pnlRadio.Controls.Add(Me.lblWarnFreq)
        Me.pnlRadio.Controls.Add(Me.GroupBox13)
        Me.pnlRadio.Controls.Add(Me.cbPower)
        Me.pnlRadio.Controls.Add(Me.cbTone)
        Me.pnlRadio.Controls.Add(Me.Label28)
        Me.pnlRadio.Controls.Add(Me.txtPreTime1)
        Me.pnlRadio.Controls.Add(Me.Label8)
        Me.pnlRadio.Controls.Add(Me.txtWaitRepeate)
        Me.pnlRadio.Controls.Add(Me.Label6)
        Me.pnlRadio.Controls.Add(Me.Label3)
        Me.pnlRadio.Controls.Add(Me.txtRetryMsg)
        Me.pnlRadio.Controls.Add(Me.lblRetry)
        Me.pnlRadio.ForeColor = System.Drawing.Color.Black
        Me.pnlRadio.Location = New System.Drawing.Point(1, 0)
        Me.pnlRadio.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlRadio.Name = "pnlRadio"
        Me.pnlRadio.Size = New System.Drawing.Size(1097, 515)
        Me.pnlRadio.TabIndex = 784
        Me.gbCh869.Controls.Add(Me.txt869_4)
        Me.gbCh869.Controls.Add(Me.Label160)
        Me.gbCh869.Controls.Add(Me.txt869_3)
        Me.gbCh869.Controls.Add(Me.Label161)
        Me.gbCh869.Controls.Add(Me.txt869_2)
        Me.gbCh869.Controls.Add(Me.Label159)
        Me.gbCh869.Controls.Add(Me.txt869_1)
        Me.gbCh869.Controls.Add(Me.Label158)
        Me.gbCh869.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCh869.Location = New System.Drawing.Point(23, 354)
        Me.gbCh869.Name = "gbCh869"
        Me.gbCh869.Size = New System.Drawing.Size(276, 147)
        Me.gbCh869.TabIndex = 798
        Me.gbCh869.TabStop = False
        Me.gbCh869.Text = "Selezione Multi-Canale"
        Me.gbCh869.Visible = False
        Me.txt869_4.BackColor = System.Drawing.Color.White
        Me.txt869_4.Enabled = False
        Me.txt869_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt869_4.ForeColor = System.Drawing.Color.Black
        Me.txt869_4.Location = New System.Drawing.Point(70, 112)
        Me.txt869_4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txt869_4.MaxLength = 9
        Me.txt869_4.Name = "txt869_4"
        Me.txt869_4.ReadOnly = True
        Me.txt869_4.Size = New System.Drawing.Size(187, 23)
        Me.txt869_4.TabIndex = 800
        Me.txt869_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(11, 118)
        Me.Label160.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(37, 16)
        Me.Label160.TabIndex = 801
        Me.Label160.Text = "CH 4"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txt869_3.BackColor = System.Drawing.Color.White
        Me.txt869_3.Enabled = False
        Me.txt869_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt869_3.ForeColor = System.Drawing.Color.Black
        Me.txt869_3.Location = New System.Drawing.Point(70, 84)
        Me.txt869_3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txt869_3.MaxLength = 9
        Me.txt869_3.Name = "txt869_3"
        Me.txt869_3.ReadOnly = True
        Me.txt869_3.Size = New System.Drawing.Size(187, 23)
        Me.txt869_3.TabIndex = 798
        Me.txt869_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(11, 90)
        Me.Label161.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(37, 16)
        Me.Label161.TabIndex = 799
        Me.Label161.Text = "CH 3"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txt869_2.BackColor = System.Drawing.Color.White
        Me.txt869_2.Enabled = False
        Me.txt869_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt869_2.ForeColor = System.Drawing.Color.Black
        Me.txt869_2.Location = New System.Drawing.Point(70, 56)
        Me.txt869_2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txt869_2.MaxLength = 9
        Me.txt869_2.Name = "txt869_2"
        Me.txt869_2.ReadOnly = True
        Me.txt869_2.Size = New System.Drawing.Size(187, 23)
        Me.txt869_2.TabIndex = 796
        Me.txt869_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(11, 62)
        Me.Label159.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(37, 16)
        Me.Label159.TabIndex = 797
        Me.Label159.Text = "CH 2"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txt869_1.BackColor = System.Drawing.Color.White
        Me.txt869_1.Enabled = False
        Me.txt869_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt869_1.ForeColor = System.Drawing.Color.Black
        Me.txt869_1.Location = New System.Drawing.Point(70, 28)
        Me.txt869_1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txt869_1.MaxLength = 9
        Me.txt869_1.Name = "txt869_1"
        Me.txt869_1.ReadOnly = True
        Me.txt869_1.Size = New System.Drawing.Size(187, 23)
        Me.txt869_1.TabIndex = 794
        Me.txt869_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(11, 34)
        Me.Label158.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(37, 16)
        Me.Label158.TabIndex = 795
        Me.Label158.Text = "CH 1"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbUserBand.BackColor = System.Drawing.Color.White
        Me.cbUserBand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUserBand.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUserBand.ForeColor = System.Drawing.Color.Black
        Me.cbUserBand.FormattingEnabled = True
        Me.cbUserBand.Location = New System.Drawing.Point(nBFLASH, 16)
        Me.cbUserBand.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbUserBand.Name = "cbUserBand"
        Me.cbUserBand.Size = New System.Drawing.Size(321, 25)
        Me.cbUserBand.TabIndex = 790
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.Black
        Me.lbl11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl11.Location = New System.Drawing.Point(23, 19)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(85, 17)
        Me.lbl11.TabIndex = 121
        Me.lbl11.Text = "Banda radio"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWarnFreq.BackColor = System.Drawing.Color.SlateGray
        Me.lblWarnFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarnFreq.ForeColor = System.Drawing.Color.White
        Me.lblWarnFreq.Location = New System.Drawing.Point(23, 55)
        Me.lblWarnFreq.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblWarnFreq.Name = "lblWarnFreq"
        Me.lblWarnFreq.Size = New System.Drawing.Size(426, 103)
        Me.lblWarnFreq.TabIndex = 793
        Me.lblWarnFreq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox13.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.lblNotaSeconda)
        Me.GroupBox13.Controls.Add(Me.Label91)
        Me.GroupBox13.Controls.Add(Me.lblSpeed)
        Me.GroupBox13.Controls.Add(Me.lblScelta)
        Me.GroupBox13.Controls.Add(Me.txtFTX2)
        Me.GroupBox13.Controls.Add(Me.chkRiserva)
        Me.GroupBox13.Controls.Add(Me.lblInfoChan)
        Me.GroupBox13.Controls.Add(Me.clbChannels)
        Me.GroupBox13.Controls.Add(Me.chkMulti)
        Me.GroupBox13.Controls.Add(Me.lblFreq)
        Me.GroupBox13.Controls.Add(Me.txtFTX1)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(778, -3)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(311, 510)
        Me.GroupBox13.TabIndex = 792
        Me.GroupBox13.TabStop = False
        Me.lblNotaSeconda.BackColor = System.Drawing.Color.Transparent
        Me.lblNotaSeconda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotaSeconda.ForeColor = System.Drawing.Color.Black
        Me.lblNotaSeconda.Location = New System.Drawing.Point(9, 399)
        Me.lblNotaSeconda.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblNotaSeconda.Name = "lblNotaSeconda"
        Me.lblNotaSeconda.Size = New System.Drawing.Size(293, 111)
        Me.lblNotaSeconda.TabIndex = 793
        Me.lblNotaSeconda.Text = "Nota: la Frequenza Secondaria è  di norma" & vbCrLf & "nella stessa banda della principale." & vbCrLf & "Con frequenza principale 433 MHz LPD, " & vbCrLf & "la secondaria può essere nel range compreso tra 436 .. 474 MHz."
        Me.lblNotaSeconda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(9, 344)
        Me.Label91.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(192, 17)
        Me.Label91.TabIndex = 797
        Me.Label91.Text = "Frequenza Secondaria [MHz]"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.BackColor = System.Drawing.Color.Transparent
        Me.lblSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSpeed.Location = New System.Drawing.Point(289, 19)
        Me.lblSpeed.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(10, 13)
        Me.lblSpeed.TabIndex = 113
        Me.lblSpeed.Text = "-"
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpeed.Visible = False
        Me.lblScelta.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblScelta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScelta.ForeColor = System.Drawing.Color.Gray
        Me.lblScelta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblScelta.Location = New System.Drawing.Point(10, 76)
        Me.lblScelta.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblScelta.Name = "lblScelta"
        Me.lblScelta.Size = New System.Drawing.Size(292, 30)
        Me.lblScelta.TabIndex = 790
        Me.lblScelta.Text = "Scelta del Canale"
        Me.lblScelta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFTX2.BackColor = System.Drawing.Color.White
        Me.txtFTX2.Enabled = False
        Me.txtFTX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTX2.ForeColor = System.Drawing.Color.Black
        Me.txtFTX2.Location = New System.Drawing.Point(108, 370)
        Me.txtFTX2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtFTX2.MaxLength = 9
        Me.txtFTX2.Name = "txtFTX2"
        Me.txtFTX2.ReadOnly = True
        Me.txtFTX2.Size = New System.Drawing.Size(194, 23)
        Me.txtFTX2.TabIndex = 794
        Me.txtFTX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkRiserva.AutoSize = True
        Me.chkRiserva.Enabled = False
        Me.chkRiserva.Location = New System.Drawing.Point(11, 373)
        Me.chkRiserva.Name = "chkRiserva"
        Me.chkRiserva.Size = New System.Drawing.Size(65, 21)
        Me.chkRiserva.TabIndex = 796
        Me.chkRiserva.Text = "Abilita"
        Me.chkRiserva.UseVisualStyleBackColor = True
        Me.lblInfoChan.AutoSize = True
        Me.lblInfoChan.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoChan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoChan.ForeColor = System.Drawing.Color.Black
        Me.lblInfoChan.Location = New System.Drawing.Point(27, 201)
        Me.lblInfoChan.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblInfoChan.Name = "lblInfoChan"
        Me.lblInfoChan.Size = New System.Drawing.Size(174, 51)
        Me.lblInfoChan.TabIndex = 789
        Me.lblInfoChan.Text = "Frequenza programmabile" & vbCrLf & "in base alla concessione" & vbCrLf & "di utilizzo"
        Me.lblInfoChan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfoChan.Visible = False
        Me.clbChannels.BackColor = System.Drawing.Color.FromArgb(190, 200, 220)
        Me.clbChannels.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbChannels.ForeColor = System.Drawing.Color.Black
        Me.clbChannels.FormattingEnabled = True
        Me.clbChannels.Location = New System.Drawing.Point(10, 133)
        Me.clbChannels.Margin = New System.Windows.Forms.Padding(4)
        Me.clbChannels.Name = "clbChannels"
        Me.clbChannels.ScrollAlwaysVisible = True
        Me.clbChannels.Size = New System.Drawing.Size(292, 202)
        Me.clbChannels.TabIndex = 787
        Me.clbChannels.UseCompatibleTextRendering = True
        Me.chkMulti.AutoSize = True
        Me.chkMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMulti.Location = New System.Drawing.Point(10, 108)
        Me.chkMulti.Name = "chkMulti"
        Me.chkMulti.Size = New System.Drawing.Size(153, 20)
        Me.chkMulti.TabIndex = 793
        Me.chkMulti.Text = "Multi-Canale  (max. 4)"
        Me.chkMulti.UseVisualStyleBackColor = True
        Me.chkMulti.Visible = False
        Me.lblFreq.AutoSize = True
        Me.lblFreq.BackColor = System.Drawing.Color.Transparent
        Me.lblFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreq.ForeColor = System.Drawing.Color.Black
        Me.lblFreq.Location = New System.Drawing.Point(10, 16)
        Me.lblFreq.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblFreq.Name = "lblFreq"
        Me.lblFreq.Size = New System.Drawing.Size(182, 17)
        Me.lblFreq.TabIndex = 115
        Me.lblFreq.Text = "Frequenza Principale [MHz]"
        Me.lblFreq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFTX1.BackColor = System.Drawing.Color.White
        Me.txtFTX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTX1.ForeColor = System.Drawing.Color.Black
        Me.txtFTX1.Location = New System.Drawing.Point(10, 42)
        Me.txtFTX1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtFTX1.MaxLength = 9
        Me.txtFTX1.Name = "txtFTX1"
        Me.txtFTX1.ReadOnly = True
        Me.txtFTX1.Size = New System.Drawing.Size(291, 23)
        Me.txtFTX1.TabIndex = 113
        Me.txtFTX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cbPower.BackColor = System.Drawing.Color.White
        Me.cbPower.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPower.ForeColor = System.Drawing.Color.Black
        Me.cbPower.FormattingEnabled = True
        Me.cbPower.Location = New System.Drawing.Point(325, 215)
        Me.cbPower.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbPower.Name = "cbPower"
        Me.cbPower.Size = New System.Drawing.Size(124, 25)
        Me.cbPower.TabIndex = 787
        Me.cbTone.BackColor = System.Drawing.Color.White
        Me.cbTone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTone.ForeColor = System.Drawing.Color.Black
        Me.cbTone.FormattingEnabled = True
        Me.cbTone.Location = New System.Drawing.Point(200, 320)
        Me.cbTone.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.cbTone.Name = "cbTone"
        Me.cbTone.Size = New System.Drawing.Size(126, 25)
        Me.cbTone.TabIndex = 139
        Me.cbTone.Visible = False
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.Location = New System.Drawing.Point(23, 323)
        Me.Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(132, 17)
        Me.Label28.TabIndex = 130
        Me.Label28.Text = "Tono subaudio [Hz]"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Visible = False
        Me.txtPreTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreTime1.ForeColor = System.Drawing.Color.Black
        Me.txtPreTime1.Location = New System.Drawing.Point(325, 179)
        Me.txtPreTime1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.txtPreTime1.MaxLength = 4
        Me.txtPreTime1.Name = "txtPreTime1"
        Me.txtPreTime1.Size = New System.Drawing.Size(124, 23)
        Me.txtPreTime1.TabIndex = 122
        Me.txtPreTime1.Tag = ""
        Me.txtPreTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPreTime1, "40 ... 3000 ms")
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Friend WithEvents btnSchema1 As System.Windows.Forms.Button
    Friend WithEvents btnALB8 As System.Windows.Forms.Button
    Friend WithEvents btnSchema2 As System.Windows.Forms.Button
    Friend WithEvents gbTraditional As System.Windows.Forms.GroupBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents rb2400 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1200 As System.Windows.Forms.RadioButton
    Friend WithEvents rb300 As System.Windows.Forms.RadioButton
    Friend WithEvents gbModo As System.Windows.Forms.GroupBox
    Friend WithEvents btnSchema5 As System.Windows.Forms.Button
    Friend WithEvents rbNoteAlte As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasseAlte As System.Windows.Forms.RadioButton
    Friend WithEvents rbNoteBasse As System.Windows.Forms.RadioButton
    Friend WithEvents gbMono As System.Windows.Forms.GroupBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents chkCripto As System.Windows.Forms.CheckBox
    Friend WithEvents txtCodeRete As System.Windows.Forms.TextBox
    Friend WithEvents txtCodeRep As System.Windows.Forms.TextBox
    Friend WithEvents btnMONO As System.Windows.Forms.Button
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents txtIdent As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents cbProtocol As System.Windows.Forms.ComboBox
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents pcbDuePulsanti As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtCopyDataProd As System.Windows.Forms.TextBox
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents txtVersione As System.Windows.Forms.TextBox
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pnlRadio As System.Windows.Forms.Panel
    Friend WithEvents gbCh869 As System.Windows.Forms.GroupBox
    Friend WithEvents txt869_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents txt869_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents txt869_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents txt869_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents cbUserBand As System.Windows.Forms.ComboBox
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lblWarnFreq As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotaSeconda As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents lblScelta As System.Windows.Forms.Label
    Friend WithEvents txtFTX2 As System.Windows.Forms.TextBox
    Friend WithEvents chkRiserva As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoChan As System.Windows.Forms.Label
    Friend WithEvents clbChannels As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkMulti As System.Windows.Forms.CheckBox
    Friend WithEvents lblFreq As System.Windows.Forms.Label
    Friend WithEvents txtFTX1 As System.Windows.Forms.TextBox
    Friend WithEvents cbPower As System.Windows.Forms.ComboBox
    Friend WithEvents cbTone As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtPreTime1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
