''' <summary>
''' Tests the parameter tab of the main form by calling its handlers by name and checking the
''' warning label, the text boxes and the form's fields. Each test runs through RunUi on an STA
''' thread of its own. Where an Answer is used, it dismisses message boxes with its current Reply
''' and counts them. Cancelled shares the test's Answer and switches it to Yes only for the cancel
''' confirmation. Screen turns the control tree into name=value lines, so a whole display can be
''' compared before and after a write.
''' </summary>
Public Class ParameterTests

    <Fact>
    Public Sub AWrittenValueIsReadBack()
        RunUi(Sub()
                  ' Answer starts at No, so message boxes raised during reads and writes are
                  ' declined. Only Cancelled switches it, and only for a moment.
                  Using line As New Line(), answer As New Answer(DialogResult.No)
                      Dim f As formBasePkt = Line.Connected()
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      Assert.Contains("I PARAMETRI SONO TUTTI DA INIZIALIZZARE", f.lbl_Warning.Text)
                      Assert.True(f.btnWrite.Enabled, "write enabled")
                      ' Cancelled types "9" and then confirms the cancel, so "1" shows that the
                      ' value last read was put back rather than the typed one.
                      Assert.Equal("1", Cancelled(f, answer))

                      f.txtCode.Text = "77"
                      f.txtPreTime1.Text = "600"
                      Line.Handler(f, "btnWrite_Click", f.btnWrite, EventArgs.Empty)
                      ' The write completes while events are pumped, so WaitFor polls the label
                      ' for up to its default 5000 ms instead of checking it once.
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("SCRITTURA PARAMETRI TERMINATA")), f.lbl_Warning.Text)
                      Assert.True(line.Said("W PARA"), line.Output.ToString())

                      ' The code is overwritten before the read, so the "77" asserted below must
                      ' have come back over the line and cannot be what was left in the box.
                      f.txtCode.Text = "1"
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      Assert.Contains("Lettura completata correttamente", f.lbl_Warning.Text)
                      Assert.Equal("77", f.txtCode.Text)
                      Assert.Equal("600", f.txtPreTime1.Text)
                      Assert.Equal("02", f.txtFwVersion.Text)
                      ' Each text field holds only its own bytes.
                      Dim read As Parametri = Line.Field(f, "downloadedPar")
                      ' The expected strings keep their trailing NULs, so the length of each field
                      ' is checked as well as its content.
                      Assert.Equal("admin" & ChrW(0), read.PASSWORD)
                      Assert.Equal(New String(ChrW(0), 6), read.PORT_SRV1)
                      ' After the write and the read, cancelling restores "77", so the value that
                      ' cancel restores follows the latest read.
                      Assert.Equal("77", Cancelled(f, answer))
                      f.Close()
                  End Using
              End Sub)
    End Sub

    ''' <summary>Codice after it is changed and "Annulla" is confirmed.</summary>
    Private Shared Function Cancelled(ByVal f As formBasePkt, ByVal answer As Answer) As String
        f.txtCode.Text = "9"
        ' Yes is set only for the cancel click, so its confirmation is accepted. No is restored at
        ' once, so later boxes in the calling test are still declined.
        answer.Reply = DialogResult.Yes
        Line.Handler(f, "btnCancel_Click", f.btnCancel, EventArgs.Empty)
        answer.Reply = DialogResult.No
        Return f.txtCode.Text
    End Function

    <Fact>
    Public Sub ARefusedWriteIsNotReportedAsDone()
        RunUi(Sub()
                  Using line As New Line(False), answer As New Answer(DialogResult.OK)
                      Dim f As formBasePkt = Line.Connected()
                      Line.Handler(f, "btnWrite_Click", f.btnWrite, EventArgs.Empty)
                      ' The reply is written by hand to the far end of the test line. It is 14
                      ' bytes (indices 0 to 13), all zero except the three set here.
                      Using far As New IO.FileStream("/tmp/galretor-test-line", IO.FileMode.Open)
                          Dim refusal(13) As Byte
                          refusal(0) = &HE9 : refusal(1) = &H9E : refusal(9) = Asc("N")
                          far.Write(refusal, 0, refusal.Length) : far.Flush()
                          ' A dismissed message box shows that the form reacted to the written
                          ' reply.
                          Assert.True(WaitFor(Function() answer.Count > 0), "no message")
                      End Using
                      ' The extra 100 ms lets any late label update happen before the negative
                      ' asserts.
                      Pump(100)
                      Assert.DoesNotContain("SCRITTURA PARAMETRI TERMINATA", f.lbl_Warning.Text)
                      Assert.False(f.WriteOK)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub ASilentPocketEndsTheReadWithAWarning()
        RunUi(Sub()
                  Using line As New Line(False)
                      Dim f As formBasePkt = Line.Connected()
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      Assert.Contains("NESSUNA RISPOSTA", f.lbl_Warning.Text)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub WithNoPortOpenNothingIsSent()
        RunUi(Sub()
                  ' MainForm only shows the form and opens no port, so the read must stop at the
                  ' port check and leave writing disabled.
                  Dim f As formBasePkt = MainForm()
                  Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                  Assert.Contains("PORTA SERIALE NON APERTA", f.lbl_Warning.Text)
                  Assert.False(f.btnWrite.Enabled)
                  f.Close()
              End Sub)
    End Sub

    ''' <summary>
    ''' Recurses into every child, so controls inside panels and tabs are included. Lines follow the
    ''' order of each Controls collection, so two snapshots of the same form can be compared as
    ''' plain strings.
    ''' </summary>
    Private Shared Function Screen(ByVal parent As Control) As String
        Dim text As New Text.StringBuilder
        For Each c As Control In parent.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then text.AppendLine(c.Name & "=" & c.Text)
            If TypeOf c Is CheckBox Then text.AppendLine(c.Name & "=" & DirectCast(c, CheckBox).Checked)
            If TypeOf c Is RadioButton Then text.AppendLine(c.Name & "=" & DirectCast(c, RadioButton).Checked)
            text.Append(Screen(c))
        Next
        Return text.ToString()
    End Function

    <Fact>
    Public Sub WhatIsWrittenIsWhatTheScreenShowed()
        RunUi(Sub()
                  Using line As New Line(), answer As New Answer(DialogResult.No)
                      Dim f As formBasePkt = Line.Connected()
                      Dim p As New Parametri
                      With p
                          ' TXSTATI(2) = 258 (&H0102) and PULSANDMODE = 513 (&H0201) set bits in
                          ' both bytes. Losing either byte on the screen would break the round
                          ' trip checked below.
                          .CODICE = 321 : .FREQUENZATX_CH1 = 160525000 : .TEMPOALZO_1 = 30 : .NUMERORETRY = 5
                          .TEMPOPREALLARME = 90 : .ANGOLO = 60 : .TXSTATI(2) = 2 + 256 : .INDICEMAPPA(1) = 3
                          .CODECONTACTID(3) = 150 : .BITMAPFLAG = .BITMAPFLAG Or myGlobal.mkBitMapFlag1.mkVibraCall
                          .PULSANDMODE = 512 + 1 : .PKTARIPOSO = 2 : .TONO_CANALE1 = 5 : .IDENT = &H1234
                          .NUMSERIE = 4321 : .TEMPOFILTRAON(0) = 10 : .FTXRX_2 = 869550000 : .TEMPORIPRISTINO = 300
                          .BATTERIARICARICA = 4100 : .FREQUENZATX_CH2 = 0
                          ' Clearing this bit is what the unchecked chkFlickNormal below is
                          ' expected to reflect.
                          .BITMAPFLAG = .BITMAPFLAG And Not myGlobal.mkBitMapFlag1.mkLedOnNormalita
                      End With
                      Line.SetField(f, "downloadedPar", p)
                      Line.Handler(f, "InitTabPage", p)
                      Dim shown As String = Screen(f)
                      Assert.Contains("txtCode=321", shown)
                      Assert.Equal("4100", f.txtRicarica.Text)
                      ' p never sets the alert level, so "3700" comes from what New Parametri
                      ' already holds.
                      Assert.Equal("3700", f.txtAllertaBatteria.Text)
                      Assert.False(f.chkFlickNormal.Checked)
                      Assert.True(f.txtInService.MaxLength >= "20000".Length)

                      ' The write takes the screen into changedPar. Showing that again must give
                      ' the identical Screen text, so every listed control survives the round
                      ' trip.
                      Line.Handler(f, "btnWrite_Click", f.btnWrite, EventArgs.Empty)
                      Dim taken As Parametri = Line.Field(f, "changedPar")
                      Assert.Equal(4100US, taken.BATTERIARICARICA)
                      Line.SetField(f, "downloadedPar", taken)
                      Line.Handler(f, "InitTabPage", taken)
                      Assert.Equal(shown, Screen(f))

                      ' A model the list lacks is shown by name and the rest still filled; a fill
                      ' that stops says so.
                      taken.MODEL = myGlobal.Model.FIXAeM433 : taken.BATTERIARICARICA = 4200
                      Line.Handler(f, "InitTabPage", taken)
                      ' A model the list lacks is shown by its name, and a later field still gets
                      ' its new value, with no message box (count 0).
                      Assert.Equal("FIXAe-M433", f.txtDevice.Text)
                      Assert.Equal("4200", f.txtRicarica.Text)
                      Assert.Equal(0, answer.Count)
                      ' 99 is no known model, and exactly one message box is counted.
                      taken.MODEL = 99
                      Line.Handler(f, "InitTabPage", taken)
                      Assert.Equal(1, answer.Count)
                      f.Close()
                  End Using
              End Sub)
    End Sub

End Class
