Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Xunit

' The forms share Module1's state and Mono's one X11 driver: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body on a thread of its own, single-threaded as the program's UI thread is, so
''' that My.Forms gives it new default instances, as at a start of the program.
''' </summary>
Friend Module UiThread
    Friend Sub AufUiThread(body As Action)
        Dim fehler As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         fehler = ex
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If fehler IsNot Nothing Then ExceptionDispatchInfo.Capture(fehler).Throw()
    End Sub

    ''' <summary>Handles the thread's messages (timer ticks) until the condition holds or the time is up.</summary>
    Friend Sub WarteBis(bedingung As Func(Of Boolean), Optional sekunden As Double = 5)
        Dim ende = Date.Now.AddSeconds(sekunden)
        Do Until bedingung() OrElse Date.Now > ende
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub
End Module
