Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

' Tests that show forms share one message loop thread, so none of them may run beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One STA thread, kept for the whole test run, on which every test that shows a form runs its body.
''' </summary>
Public NotInheritable Class UiThread

    Private Shared ReadOnly Work As New BlockingCollection(Of Action)
    Private Shared ReadOnly Starter As New Lazy(Of Thread)(AddressOf StartThread)

    Private Sub New()
    End Sub

    Private Shared Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.Name = "UI"
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Runs body on the UI thread and waits for it; an exception it throws is thrown again here.
    ''' </summary>
    Public Shared Sub Run(body As Action)
        Dim ignored = Starter.Value
        Dim failure As ExceptionDispatchInfo = Nothing
        Using finished As New ManualResetEventSlim(False)
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             finished.Set()
                         End Try
                     End Sub)
            finished.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

End Class
