''' <summary>
''' Checks that the main form, shown as the program shows it, starts with code 1 and a PKTAe-MVHF
''' model.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormShowsTheDefaultParameters()
        RunUi(Sub()
                  Dim f As formBasePkt = MainForm()
                  Assert.Equal("1", f.txtCode.Text)
                  Assert.StartsWith("PKTAe-MVHF", f.cbModel.Text)
                  f.Close()
              End Sub)
    End Sub

End Class
