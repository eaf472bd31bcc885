''' <summary>
''' Wraps a timer as a latch: each Tick sets TimeOut to True, and it stays True until a caller
''' writes False, so code polls TimeOut instead of handling Tick. EnableTimer and Interval pass
''' straight to the timer, which keeps ticking until disabled.
''' </summary>
Public Class clsMyTimer

    Public WithEvents myTimer As New Timer
    Private myInterval As Integer
    Private myTO As Boolean

    Private Sub MyTimer_Tick(sender As Object, e As EventArgs) Handles myTimer.Tick
        myTO = True


    End Sub

    Property EnableTimer As Boolean
        Set(value As Boolean)
            myTimer.Enabled = value

        End Set
        Get
            Return myTimer.Enabled

        End Get
    End Property

    Property Interval As Integer
        Set(value As Integer)
            myTimer.Interval = value

        End Set
        Get
            Return myTimer.Interval

        End Get
    End Property

    Property TimeOut As Boolean
        Set(value As Boolean)
            myTO = value
        End Set
        Get
            Return myTO
        End Get
    End Property


End Class
