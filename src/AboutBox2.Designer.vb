<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.rb7 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.rb6 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.rb5 = New System.Windows.Forms.RadioButton()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.PanelCircle = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerColor = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel
        '
        Me.TableLayoutPanel.ColumnCount = 2
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.60847!))
        Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.39153!))
        Me.TableLayoutPanel.Controls.Add(Me.GroupBox17, 1, 1)
        Me.TableLayoutPanel.Controls.Add(Me.PanelCircle, 0, 1)
        Me.TableLayoutPanel.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel.Location = New System.Drawing.Point(9, 9)
        Me.TableLayoutPanel.Name = "TableLayoutPanel"
        Me.TableLayoutPanel.RowCount = 2
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel.Size = New System.Drawing.Size(378, 305)
        Me.TableLayoutPanel.TabIndex = 0
        '
        'GroupBox17
        '
        Me.GroupBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.Controls.Add(Me.OKButton)
        Me.GroupBox17.Controls.Add(Me.rb7)
        Me.GroupBox17.Controls.Add(Me.Button4)
        Me.GroupBox17.Controls.Add(Me.rb6)
        Me.GroupBox17.Controls.Add(Me.Button3)
        Me.GroupBox17.Controls.Add(Me.rb5)
        Me.GroupBox17.Controls.Add(Me.rb3)
        Me.GroupBox17.Controls.Add(Me.rb2)
        Me.GroupBox17.Controls.Add(Me.rb4)
        Me.GroupBox17.Controls.Add(Me.rb1)
        Me.GroupBox17.Location = New System.Drawing.Point(62, 49)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(313, 253)
        Me.GroupBox17.TabIndex = 788
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Segnalazioni a led"
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(219, 224)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 848
        Me.OKButton.Text = "OK"
        '
        'rb7
        '
        Me.rb7.AutoSize = True
        Me.rb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb7.Location = New System.Drawing.Point(25, 181)
        Me.rb7.Name = "rb7"
        Me.rb7.Size = New System.Drawing.Size(269, 19)
        Me.rb7.TabIndex = 847
        Me.rb7.Tag = "6"
        Me.rb7.Text = "Allarme Uomo a terra o Immobile imminente"
        Me.rb7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(122, 224)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 843
        Me.Button4.Text = "Stop"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'rb6
        '
        Me.rb6.AutoSize = True
        Me.rb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb6.Location = New System.Drawing.Point(25, 157)
        Me.rb6.Name = "rb6"
        Me.rb6.Size = New System.Drawing.Size(203, 19)
        Me.rb6.TabIndex = 846
        Me.rb6.Tag = "5"
        Me.rb6.Text = "Timer di Preallarme in scadenza"
        Me.rb6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(25, 224)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 841
        Me.Button3.Text = "Start"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'rb5
        '
        Me.rb5.AutoSize = True
        Me.rb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb5.Location = New System.Drawing.Point(25, 133)
        Me.rb5.Name = "rb5"
        Me.rb5.Size = New System.Drawing.Size(181, 19)
        Me.rb5.TabIndex = 845
        Me.rb5.Tag = "4"
        Me.rb5.Text = "Pocket in stato di Preallarme"
        Me.rb5.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.AutoSize = True
        Me.rb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb3.Location = New System.Drawing.Point(25, 70)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(223, 19)
        Me.rb3.TabIndex = 844
        Me.rb3.Tag = "2"
        Me.rb3.Text = "Pocket operativo con batteria al 15%"
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.AutoSize = True
        Me.rb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb2.Location = New System.Drawing.Point(25, 46)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(223, 19)
        Me.rb2.TabIndex = 843
        Me.rb2.Tag = "1"
        Me.rb2.Text = "Pocket operativo con batteria al 30%"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb4
        '
        Me.rb4.AutoSize = True
        Me.rb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb4.Location = New System.Drawing.Point(25, 94)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(218, 34)
        Me.rb4.TabIndex = 842
        Me.rb4.Tag = "3"
        Me.rb4.Text = "Pocket operativo con batteria carica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e Controlli di posizione attivi"
        Me.rb4.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.AutoSize = True
        Me.rb1.Checked = True
        Me.rb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb1.Location = New System.Drawing.Point(25, 22)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(218, 19)
        Me.rb1.TabIndex = 841
        Me.rb1.TabStop = True
        Me.rb1.Tag = "0"
        Me.rb1.Text = "Pocket operativo con batteria carica"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'PanelCircle
        '
        Me.PanelCircle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelCircle.BackColor = System.Drawing.Color.Black
        Me.PanelCircle.Location = New System.Drawing.Point(3, 49)
        Me.PanelCircle.Name = "PanelCircle"
        Me.PanelCircle.Size = New System.Drawing.Size(53, 253)
        Me.PanelCircle.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(64, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(308, 34)
        Me.Label1.TabIndex = 789
        Me.Label1.Text = "Label1"
        '
        'AboutBox2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 323)
        Me.Controls.Add(Me.TableLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox2"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Segnalazioni a Led"
        Me.TableLayoutPanel.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelCircle As System.Windows.Forms.Panel
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents rb7 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents rb6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents rb5 As System.Windows.Forms.RadioButton
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents TimerColor As System.Windows.Forms.Timer
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
