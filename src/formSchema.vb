''' <summary>
''' Wiring-diagram window. btnSchema_Click sets ixPan (1 to 7) before showing it; the pane and
''' its caption follow that choice. The diagrams' art is missing, so the picture stays blank.
''' </summary>
Public Class formSchema

    Public Shared ixPan As Integer = 1

    Private Shared ReadOnly nomePannello() As String = {"", _
        "Pocket FSK / FFSK", _
        "Mono FSK base / Cripto", _
        "Ricevitore EOSX-R4/R8", _
        "Concentratore EOSX-PKT", _
        "Note basse", _
        "Note alte", _
        "Note alterne"}

    Public Shadows Sub Show()
        lblSchema.Text = "Schema " & ixPan.ToString & ": " & nomePannello(ixPan)
        MyBase.Show()
    End Sub

End Class
