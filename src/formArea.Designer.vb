<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formArea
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNomeArea = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCodiceArea = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbBanda = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFrequenzaTx = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbPasso = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtVelocita = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.chkGeneric = New System.Windows.Forms.CheckBox()
        Me.chkSafe = New System.Windows.Forms.CheckBox()
        Me.chkSos = New System.Windows.Forms.CheckBox()
        Me.btnSalva = New System.Windows.Forms.Button()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 20)
        Me.Label1.Text = "ID (0 = nuova)"
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(160, 12)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(260, 22)
        Me.txtID.TabIndex = 0
        Me.txtID.Text = "0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.Text = "Nome Area"
        '
        'txtNomeArea
        '
        Me.txtNomeArea.Location = New System.Drawing.Point(160, 42)
        Me.txtNomeArea.Name = "txtNomeArea"
        Me.txtNomeArea.Size = New System.Drawing.Size(260, 22)
        Me.txtNomeArea.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.Text = "Codice Area"
        '
        'txtCodiceArea
        '
        Me.txtCodiceArea.Location = New System.Drawing.Point(160, 72)
        Me.txtCodiceArea.Name = "txtCodiceArea"
        Me.txtCodiceArea.Size = New System.Drawing.Size(260, 22)
        Me.txtCodiceArea.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 20)
        Me.Label4.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(160, 102)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(260, 22)
        Me.txtPassword.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 20)
        Me.Label5.Text = "Banda"
        '
        'cbBanda
        '
        Me.cbBanda.Location = New System.Drawing.Point(160, 132)
        Me.cbBanda.Name = "cbBanda"
        Me.cbBanda.Size = New System.Drawing.Size(260, 22)
        Me.cbBanda.TabIndex = 4
        Me.cbBanda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 20)
        Me.Label6.Text = "Frequenza Tx"
        '
        'txtFrequenzaTx
        '
        Me.txtFrequenzaTx.Location = New System.Drawing.Point(160, 162)
        Me.txtFrequenzaTx.Name = "txtFrequenzaTx"
        Me.txtFrequenzaTx.Size = New System.Drawing.Size(260, 22)
        Me.txtFrequenzaTx.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 20)
        Me.Label7.Text = "Passo di Canale (KHz)"
        '
        'cbPasso
        '
        Me.cbPasso.Location = New System.Drawing.Point(160, 192)
        Me.cbPasso.Name = "cbPasso"
        Me.cbPasso.Size = New System.Drawing.Size(260, 22)
        Me.cbPasso.TabIndex = 6
        Me.cbPasso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 20)
        Me.Label8.Text = "Velocità di Tx"
        '
        'txtVelocita
        '
        Me.txtVelocita.Location = New System.Drawing.Point(160, 222)
        Me.txtVelocita.Name = "txtVelocita"
        Me.txtVelocita.Size = New System.Drawing.Size(260, 22)
        Me.txtVelocita.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 255)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 20)
        Me.Label9.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(160, 252)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(260, 22)
        Me.txtNote.TabIndex = 8
        '
        'chkGeneric
        '
        Me.chkGeneric.Location = New System.Drawing.Point(160, 282)
        Me.chkGeneric.Name = "chkGeneric"
        Me.chkGeneric.Size = New System.Drawing.Size(260, 22)
        Me.chkGeneric.TabIndex = 20
        Me.chkGeneric.Text = "Impiego Generico"
        '
        'chkSafe
        '
        Me.chkSafe.Location = New System.Drawing.Point(160, 308)
        Me.chkSafe.Name = "chkSafe"
        Me.chkSafe.Size = New System.Drawing.Size(260, 22)
        Me.chkSafe.TabIndex = 21
        Me.chkSafe.Text = "Attivazioni Protette"
        '
        'chkSos
        '
        Me.chkSos.Location = New System.Drawing.Point(160, 334)
        Me.chkSos.Name = "chkSos"
        Me.chkSos.Size = New System.Drawing.Size(260, 22)
        Me.chkSos.TabIndex = 22
        Me.chkSos.Text = "Impiego per SOS"
        '
        'btnSalva
        '
        Me.btnSalva.Location = New System.Drawing.Point(240, 368)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(85, 28)
        Me.btnSalva.TabIndex = 30
        Me.btnSalva.Text = "Salva"
        '
        'btnChiudi
        '
        Me.btnChiudi.Location = New System.Drawing.Point(335, 368)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(85, 28)
        Me.btnChiudi.TabIndex = 31
        Me.btnChiudi.Text = "Chiudi"
        '
        'formArea
        '
        Me.ClientSize = New System.Drawing.Size(440, 410)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.txtNomeArea)
        Me.Controls.Add(Me.txtCodiceArea)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.cbBanda)
        Me.Controls.Add(Me.txtFrequenzaTx)
        Me.Controls.Add(Me.cbPasso)
        Me.Controls.Add(Me.txtVelocita)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.chkGeneric)
        Me.Controls.Add(Me.chkSafe)
        Me.Controls.Add(Me.chkSos)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.btnChiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "formArea"
        Me.Text = "Editor Aree"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNomeArea As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCodiceArea As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbBanda As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFrequenzaTx As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbPasso As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtVelocita As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents chkGeneric As System.Windows.Forms.CheckBox
    Friend WithEvents chkSafe As System.Windows.Forms.CheckBox
    Friend WithEvents chkSos As System.Windows.Forms.CheckBox
    Friend WithEvents btnSalva As System.Windows.Forms.Button
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
End Class
