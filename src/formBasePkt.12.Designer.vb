Partial Class formBasePkt
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbStOn6 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId6 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbStOn5 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId5 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbStOn4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId4 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbStOn3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId3 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbStOn2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId2 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon2 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents btnDB As System.Windows.Forms.Button
    Friend WithEvents chkOut As System.Windows.Forms.CheckBox
    Friend WithEvents lblValError As System.Windows.Forms.Label
    Friend WithEvents gbDevia As System.Windows.Forms.GroupBox
    Friend WithEvents txtDevia As System.Windows.Forms.TextBox
    Friend WithEvents txtIdProduct As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbBanda As System.Windows.Forms.ComboBox
    Friend WithEvents rb50 As System.Windows.Forms.RadioButton

End Class
