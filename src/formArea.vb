''' <summary>
''' Area editor: one TabArea record, saved through clsOleDB.UpdateOrCreateRecordArea. ID 0 makes
''' a new area, another ID updates that one. The band list and the channel-spacing captions are
''' the main window's, so an area loads back into it as it was saved.
''' </summary>
Public Class formArea

    Private Sub formArea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbBanda.Items.Clear()
        For Each banda As Object In formBasePkt.cbBanda.Items
            cbBanda.Items.Add(banda)
        Next
        cbPasso.Items.Clear()
        cbPasso.Items.AddRange(New Object() {formBasePkt.rb625.Text, formBasePkt.rb125.Text, formBasePkt.rb25.Text, formBasePkt.rb50.Text})
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        Dim db As New clsOleDB
        Dim ret As Boolean
        Try
            ret = db.UpdateOrCreateRecordArea(db.CreateConnOledb(nameDB), CUInt(txtID.Text), NTABAREA, _
                    txtNomeArea.Text, CUInt(txtCodiceArea.Text), txtPassword.Text, cbBanda.Text, cbBanda.SelectedIndex, _
                    txtFrequenzaTx.Text, cbPasso.Text, CUInt(txtVelocita.Text), _
                    chkGeneric.Checked, chkSafe.Checked, chkSos.Checked, txtNote.Text)
        Catch ex As Exception
            ret = False
        End Try
        If ret Then
            MsgBox("Area salvata nel database.", MsgBoxStyle.Information, "Info")
        Else
            MsgBox("Controllare i valori dell'area!", MsgBoxStyle.Exclamation, "Attenzione")
        End If
    End Sub

    Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

End Class
