<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSerialMonitor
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
        Me.components = New System.ComponentModel.Container
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.chkBold = New System.Windows.Forms.CheckBox
        Me.btnRestoreFont = New System.Windows.Forms.Button
        Me.btnMinus = New System.Windows.Forms.Button
        Me.labelFont = New System.Windows.Forms.Label
        Me.btnPlus = New System.Windows.Forms.Button
        Me.chkLock = New System.Windows.Forms.CheckBox
        Me.chkHex = New System.Windows.Forms.CheckBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnSend = New System.Windows.Forms.Button
        Me.txtMsgSnd = New System.Windows.Forms.TextBox
        Me.rtbMonitor = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.txtValEncoding = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnSetEncode = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.chkCrLf = New System.Windows.Forms.CheckBox
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 600)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(412, 27)
        Me.StatusStrip1.TabIndex = 48
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.Margin = New System.Windows.Forms.Padding(20, 3, 0, 2)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(500, 22)
        '
        'chkBold
        '
        Me.chkBold.AutoSize = True
        Me.chkBold.Location = New System.Drawing.Point(136, 12)
        Me.chkBold.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(47, 17)
        Me.chkBold.TabIndex = 47
        Me.chkBold.Text = "Bold"
        Me.chkBold.UseVisualStyleBackColor = True
        '
        'btnRestoreFont
        '
        Me.btnRestoreFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestoreFont.Location = New System.Drawing.Point(101, 8)
        Me.btnRestoreFont.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnRestoreFont.Name = "btnRestoreFont"
        Me.btnRestoreFont.Size = New System.Drawing.Size(25, 22)
        Me.btnRestoreFont.TabIndex = 46
        Me.btnRestoreFont.Text = "!"
        Me.btnRestoreFont.UseVisualStyleBackColor = True
        '
        'btnMinus
        '
        Me.btnMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinus.Location = New System.Drawing.Point(72, 8)
        Me.btnMinus.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(25, 22)
        Me.btnMinus.TabIndex = 44
        Me.btnMinus.Text = "-"
        Me.btnMinus.UseVisualStyleBackColor = True
        '
        'labelFont
        '
        Me.labelFont.AutoSize = True
        Me.labelFont.Location = New System.Drawing.Point(5, 13)
        Me.labelFont.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.labelFont.Name = "labelFont"
        Me.labelFont.Size = New System.Drawing.Size(34, 13)
        Me.labelFont.TabIndex = 45
        Me.labelFont.Text = "Zoom"
        '
        'btnPlus
        '
        Me.btnPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.Location = New System.Drawing.Point(43, 8)
        Me.btnPlus.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(25, 22)
        Me.btnPlus.TabIndex = 43
        Me.btnPlus.Text = "+"
        Me.btnPlus.UseVisualStyleBackColor = True
        '
        'chkLock
        '
        Me.chkLock.AutoSize = True
        Me.chkLock.Location = New System.Drawing.Point(244, 2)
        Me.chkLock.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.chkLock.Name = "chkLock"
        Me.chkLock.Size = New System.Drawing.Size(50, 17)
        Me.chkLock.TabIndex = 42
        Me.chkLock.Text = "Lock"
        Me.chkLock.UseVisualStyleBackColor = True
        '
        'chkHex
        '
        Me.chkHex.AutoSize = True
        Me.chkHex.Location = New System.Drawing.Point(191, 12)
        Me.chkHex.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.chkHex.Name = "chkHex"
        Me.chkHex.Size = New System.Drawing.Size(45, 17)
        Me.chkHex.TabIndex = 41
        Me.chkHex.Text = "Hex"
        Me.chkHex.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(4, 45)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(70, 27)
        Me.btnClear.TabIndex = 40
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(92, 45)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(78, 27)
        Me.btnSend.TabIndex = 39
        Me.btnSend.Text = "Send Msg"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'txtMsgSnd
        '
        Me.txtMsgSnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgSnd.Location = New System.Drawing.Point(175, 46)
        Me.txtMsgSnd.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.txtMsgSnd.Name = "txtMsgSnd"
        Me.txtMsgSnd.Size = New System.Drawing.Size(228, 23)
        Me.txtMsgSnd.TabIndex = 38
        '
        'rtbMonitor
        '
        Me.rtbMonitor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbMonitor.BackColor = System.Drawing.Color.White
        Me.rtbMonitor.ContextMenuStrip = Me.ContextMenuStrip1
        Me.rtbMonitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMonitor.Location = New System.Drawing.Point(4, 92)
        Me.rtbMonitor.MaxLength = 10000
        Me.rtbMonitor.Name = "rtbMonitor"
        Me.rtbMonitor.Size = New System.Drawing.Size(413, 498)
        Me.rtbMonitor.TabIndex = 36
        Me.rtbMonitor.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(103, 70)
        '
        'mnuCut
        '
        Me.mnuCut.Name = "mnuCut"
        Me.mnuCut.Size = New System.Drawing.Size(102, 22)
        Me.mnuCut.Text = "Cut"
        '
        'mnuCopy
        '
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.Size = New System.Drawing.Size(102, 22)
        Me.mnuCopy.Text = "Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.Size = New System.Drawing.Size(102, 22)
        Me.mnuPaste.Text = "Past"
        '
        'txtValEncoding
        '
        Me.txtValEncoding.Location = New System.Drawing.Point(358, 3)
        Me.txtValEncoding.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.txtValEncoding.Name = "txtValEncoding"
        Me.txtValEncoding.Size = New System.Drawing.Size(44, 20)
        Me.txtValEncoding.TabIndex = 49
        Me.txtValEncoding.Text = "437"
        Me.txtValEncoding.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(304, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Encoding"
        '
        'btnSetEncode
        '
        Me.btnSetEncode.Location = New System.Drawing.Point(358, 23)
        Me.btnSetEncode.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnSetEncode.Name = "btnSetEncode"
        Me.btnSetEncode.Size = New System.Drawing.Size(43, 19)
        Me.btnSetEncode.TabIndex = 51
        Me.btnSetEncode.Text = "Set"
        Me.btnSetEncode.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(244, 24)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox1.TabIndex = 52
        Me.CheckBox1.Text = "ReadOnly"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'chkCrLf
        '
        Me.chkCrLf.AutoSize = True
        Me.chkCrLf.Checked = True
        Me.chkCrLf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCrLf.Location = New System.Drawing.Point(175, 73)
        Me.chkCrLf.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.chkCrLf.Name = "chkCrLf"
        Me.chkCrLf.Size = New System.Drawing.Size(70, 17)
        Me.chkCrLf.TabIndex = 53
        Me.chkCrLf.Text = "Add  CrLf"
        Me.chkCrLf.UseVisualStyleBackColor = True
        '
        'formSerialMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(412, 627)
        Me.Controls.Add(Me.chkCrLf)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.btnSetEncode)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtValEncoding)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.chkBold)
        Me.Controls.Add(Me.btnRestoreFont)
        Me.Controls.Add(Me.btnMinus)
        Me.Controls.Add(Me.labelFont)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.chkLock)
        Me.Controls.Add(Me.chkHex)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.txtMsgSnd)
        Me.Controls.Add(Me.rtbMonitor)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "formSerialMonitor"
        Me.Text = "GarteTra Comm Monitor"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    Friend WithEvents btnRestoreFont As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents labelFont As System.Windows.Forms.Label
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents chkLock As System.Windows.Forms.CheckBox
    Friend WithEvents chkHex As System.Windows.Forms.CheckBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents txtMsgSnd As System.Windows.Forms.TextBox
    Friend WithEvents rtbMonitor As System.Windows.Forms.RichTextBox
    Friend WithEvents txtValEncoding As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnSetEncode As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCrLf As System.Windows.Forms.CheckBox
End Class
