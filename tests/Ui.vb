Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on a thread of its own, where the program's default forms (My.Forms) are new.
''' </summary>
Friend Module Ui

    Sub RunUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>The main form, made and loaded as the program makes it.</summary>
    Function MainForm() As formBasePkt
        Dim f As formBasePkt = GalreTor.My.MyProject.Forms.formBasePkt
        f.Show()
        Pump(50)
        Return f
    End Function

    Sub Pump(ByVal ms As Integer)
        WaitFor(Function() False, ms)
    End Sub

    Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim until As Date = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If cond() Then Return True
            Thread.Sleep(5)
        Loop While Date.Now < until
        Return cond()
    End Function

End Module

''' <summary>
''' Answers the program's message boxes while a test runs, as a user would.
''' </summary>
Friend Class Answer
    Implements IDisposable

    Private WithEvents tick As New System.Windows.Forms.Timer With {.Interval = 100}
    Public Reply As DialogResult
    Public Count As Integer

    Public Sub New(ByVal reply As DialogResult)
        Me.Reply = reply
        tick.Start()
    End Sub

    Private Sub tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                Count += 1
                f.DialogResult = Reply
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Dispose()
    End Sub

End Class
