''' <summary>
''' Fills the about box from the assembly's application info when it loads and closes it on OK;
''' AboutBox3 inherits this behaviour unchanged.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Se il titolo del programma e' indefinito caricatelo dal percorso dello stesso
        Dim ApplicationTitle As String
        ' An empty title falls back to the assembly name, with any extension stripped, so the
        ' caption is never left without a name.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Informazioni su {0}", ApplicationTitle)
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Versione {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' The form is opened with ShowDialog, so closing it returns control to the caller.
        Me.Close()
    End Sub

End Class
