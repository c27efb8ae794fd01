Imports System.Runtime.ExceptionServices
Imports System.Threading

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
End Module
