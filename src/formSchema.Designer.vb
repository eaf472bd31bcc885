<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSchema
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
        Me.lblSchema = New System.Windows.Forms.Label()
        Me.pbSchema = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'lblSchema
        '
        Me.lblSchema.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSchema.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSchema.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSchema.Name = "lblSchema"
        Me.lblSchema.Size = New System.Drawing.Size(484, 28)
        Me.lblSchema.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSchema
        '
        Me.pbSchema.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbSchema.Name = "pbSchema"
        Me.pbSchema.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSchema.TabStop = False
        '
        'formSchema
        '
        Me.ClientSize = New System.Drawing.Size(484, 361)
        Me.Controls.Add(Me.pbSchema)
        Me.Controls.Add(Me.lblSchema)
        Me.Name = "formSchema"
        Me.Text = "Schema di collegamento"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSchema As System.Windows.Forms.Label
    Friend WithEvents pbSchema As System.Windows.Forms.PictureBox
End Class
