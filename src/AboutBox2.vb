''' <summary>
''' Simulates a blinking status light on a panel. The radio buttons choose a pattern by setting two
''' colour codes and an on-time and off-time in milliseconds, and they show the matching
''' description. The buttons start and stop TimerColor. Each tick alternates between a lit phase and
''' a black phase. Before returning, each tick sets the interval the next phase lasts.
''' </summary>
Public NotInheritable Class AboutBox2
    Private stoprecursive = False
    ''' <summary>
    ''' Descriptions indexed by each radio button's Tag, so the seven entries match Tags 0 through
    ''' 6.
    ''' </summary>
    Private mystr() As String = {"Lampeggio verde breve ogni 2 secondi ca.", _
                                 "Lampeggio giallo breve ogni 2 secondi ca.", _
                                 "Lampeggio rosso breve ogni 2 secondi circa", _
                                 "Alternanza tra lampeggio breve verde e lampeggio breve fucsia ogni 2 secondi ca.", _
                                 "Lampeggio rosso ogni secondo", _
                                 "Lampeggio rosso veloce", _
                                "Lampeggio bianco/fucsia veloce"}
    ''' <summary>
    ''' Created fresh and disposed in every FillCircle call, so it is valid only during that call.
    ''' </summary>
    Dim gr As Graphics 'oggetto grafico 
    Dim ired As Integer = 0
    Dim igreen As Integer = 0
    Dim iblue As Integer = 0
    ''' <summary>
    ''' Colour codes 0–5 decoded in FillCircle; when both are equal the light shows a single colour.
    ''' </summary>
    Dim Color1 As Integer = 0
    Dim Color2 As Integer = 0
    ''' <summary>
    ''' Durations in milliseconds: 100 on plus 1900 off gives one flash every 2 seconds.
    ''' </summary>
    Dim timeon As Integer = 100
    Dim timeoff As Integer = 1900
    ''' <summary>
    ''' True means the next tick draws the lit colour; false means it draws black.
    ''' </summary>
    Dim oninterval As Boolean = True
    Dim firstcolor As Boolean = True

    Private Sub AboutBox2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops ticks so FillCircle never draws on a form that is closing.
        TimerColor.Enabled = False
    End Sub

    Private Sub AboutBox2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Se il titolo del programma e' indefinito caricatelo dal percorso dello stesso
        Dim localstr_title As String
        If My.Application.Info.Title <> "" Then
            localstr_title = My.Application.Info.Title
        Else
            localstr_title = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Resets to the first pattern; checking rb1 raises the radio handler if its state changes.
        Color1 = 0
        Color2 = 0
        timeon = 100
        timeoff = 1900
        Label1.Text = mystr(0) 'stringa
        rb1.Checked = True

    End Sub


    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        TimerColor.Enabled = False
        Me.Close()
    End Sub
    Private Sub FillCircle()
        Dim mypen As Pen
        Dim mybrush As System.Drawing.SolidBrush
        Dim mycolor As Color

        ' Drawing goes straight to the screen and is not kept, so a repaint of the panel erases
        ' the circle until the next tick.
        gr = Me.PanelCircle.CreateGraphics 'carico lo spazio grafico nel pannello

        If oninterval Then
            Dim c As Integer = Color1
            ' firstcolor flips on each lit phase only, so codes 0 and 1 give green, black,
            ' fuchsia, black, and so on.
            If Not firstcolor Then c = Color2
            firstcolor = Not firstcolor
            Select Case c

                Case 0
                    ired = 0 : igreen = 255 : iblue = 0 'verde
                Case 1
                    ired = 249 : igreen = 132 : iblue = 229 'fucsia
                Case 2
                    ired = 255 : igreen = 0 : iblue = 0 'rosso
                Case 3
                    ired = 255 : igreen = 255 : iblue = 0 'giallo
                Case 4
                    ired = 255 : igreen = 255 : iblue = 255 'bianco
                Case 5
                    ired = 0 : igreen = 128 : iblue = 255 'blu
            End Select
            oninterval = False
            ' The interval set here is how long the colour just drawn stays visible before the
            ' black phase.
            TimerColor.Interval = timeon
        Else
            ired = 0 : igreen = 0 : iblue = 0 'nero
            oninterval = True
            ' The black phase lasts timeoff, e.g. 1900 ms before the next flash.
            TimerColor.Interval = timeoff
        End If
        mycolor = System.Drawing.Color.FromArgb(ired, igreen, iblue)
        mybrush = New System.Drawing.SolidBrush(mycolor) 'brush con colore personalizzato definito
        mypen = System.Drawing.Pens.Black

        ' A 20×20 circle at offset 16,16 inside the panel, outlined in black after filling.
        gr.FillEllipse(mybrush, 16, 16, 20, 20) 'dimensione del cerchio (fill=con riempimento)
        gr.DrawEllipse(mypen, 16, 16, 20, 20)
        ' Only the brush is disposed; Pens.Black is a shared system pen.
        mybrush.Dispose()
        gr.Dispose()

    End Sub

    Private Sub TimerColor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerColor.Tick
        FillCircle()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The first tick arrives after whatever interval was last set.
        TimerColor.Enabled = True
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TimerColor.Enabled = False
    End Sub

    Private Sub rb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles rb7.CheckedChanged, rb6.CheckedChanged, rb5.CheckedChanged, rb4.CheckedChanged, rb3.CheckedChanged, rb2.CheckedChanged, rb1.CheckedChanged
        ' Blocks nested calls raised while this handler is still running.
        If stoprecursive Then Return
        stoprecursive = True
        Dim ivalue As Integer = 0
        Try
            Dim rb As RadioButton = DirectCast(sender, RadioButton)
            ' Tag is converted to an index into mystr; a missing or out-of-range Tag throws and is
            ' caught, so the pattern fields keep their previous values.
            ivalue = rb.Tag
            Label1.Text = mystr(ivalue)
            If sender Is rb1 Then
                Color1 = 0
                Color2 = 0
                timeon = 100
                timeoff = 1900
            End If
            If sender Is rb2 Then
                Color1 = 3
                Color2 = 3
                timeon = 100
                timeoff = 1900
            End If
            If sender Is rb3 Then
                Color1 = 2
                Color2 = 2
                timeon = 100
                timeoff = 1900
            End If
            If sender Is rb4 Then
                Color1 = 0
                Color2 = 1
                timeon = 100
                timeoff = 1900
            End If
            If sender Is rb5 Then
                Color1 = 2
                Color2 = 2
                timeon = 100
                timeoff = 1000
            End If
            If sender Is rb6 Then
                Color1 = 2
                Color2 = 2
                ' 400 ms on plus 500 ms off gives a flash about every 0.9 seconds.
                timeon = 400
                timeoff = 500
            End If
            If sender Is rb7 Then
                Color1 = 4
                Color2 = 1
                timeon = 400
                timeoff = 500
            End If
        Catch ex As Exception
            'This catches any exception that occurs
        End Try
        stoprecursive = False
    End Sub
End Class
