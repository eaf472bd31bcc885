Partial Class formBasePkt
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tstComm As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsMnuSerialeLocale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmnu_openMonitor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tstPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pictureOff_Local As System.Windows.Forms.PictureBox
    Friend WithEvents pictureOn_Local As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Warning As System.Windows.Forms.Label
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnSync As System.Windows.Forms.Button
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtRetryMsg As System.Windows.Forms.TextBox
    Friend WithEvents lblRetry As System.Windows.Forms.Label
    Friend WithEvents txtWaitRepeate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlParametri1 As System.Windows.Forms.Panel
    Friend WithEvents txtTimeLock As System.Windows.Forms.TextBox
    Friend WithEvents txtTimeInclination As System.Windows.Forms.TextBox
    Friend WithEvents txtPreAlarm As System.Windows.Forms.TextBox
    Friend WithEvents txtAngle As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTapTap As System.Windows.Forms.CheckBox

    Friend WithEvents gbAvvisi As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumberTapTap As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtWindowTapTap As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtTimeVibra As System.Windows.Forms.TextBox
    Friend WithEvents chkEnabDisab As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents gbAssignInput As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbInputSwitch4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cbInputLowBatt As System.Windows.Forms.ComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents cbInputSwitch2 As System.Windows.Forms.ComboBox
End Class
