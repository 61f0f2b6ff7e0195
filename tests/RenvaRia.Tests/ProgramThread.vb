Imports System.Runtime.ExceptionServices
Imports System.Threading

' The forms share one display and Application.OpenForms: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a thread of their own, as the program's UI thread, so that each test gets
''' fresh default instances of the forms and a message loop that no earlier Application.Exit ended.
''' Every message box that the steps show is counted and closed.
''' </summary>
Module ProgramThread
    Public MessageBoxes As Integer

    Sub Run(steps As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                MessageBoxes = 0
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick,
                    Sub()
                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                            MessageBoxes += 1
                            box.Close()
                        Next
                    End Sub
                closer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    closer.Dispose()
                    For Each window In Application.OpenForms.Cast(Of Form)().ToList()
                        window.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the steps did not end")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub
End Module
