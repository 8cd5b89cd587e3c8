Imports System.Threading

''' <summary>
''' Runs show on an STA thread of its own, where a timer hands every open form to tick each 50 ms (to read, act on
''' or close it), so that no modal window stays open; fails when the thread has not ended after 30 s.
''' </summary>
Friend Module FormsThread

    Public Function Run(Of T)(show As Func(Of T), tick As Action(Of Form)) As T
        Dim result As T, failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Try
                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                    AddHandler timer.Tick,
                        Sub()
                            For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                tick(open)
                            Next
                        End Sub
                    timer.Start()
                    result = show()
                    timer.Dispose()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        Assert.True(worker.Join(TimeSpan.FromSeconds(30)), "the thread of the window did not end")
        If failure IsNot Nothing Then Throw New Exception("the window failed", failure)
        Return result
    End Function

End Module
