Imports System.ComponentModel
Imports System.Reflection
Imports System.Threading
Imports FitnessStudy

Public Class StartTests

    ''' <summary>
    ''' The main window refuses to be made without a licence, so Sub Main, run on a thread of its own, ends in its
    ''' message box; a timer on that thread reads the box and closes it.
    ''' </summary>
    <Fact>
    Public Sub StartEndsInTheLicenceMessage()
        Dim refused As LicenseException = Assert.Throws(Of LicenseException)(Function() New main_FitnessStudy())
        Dim caption As String = Nothing, text As String = Nothing, failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Try
                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                    AddHandler timer.Tick,
                        Sub()
                            For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                caption = open.Text
                                text = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(open))
                                open.Close()
                            Next
                        End Sub
                    timer.Start()
                    main_FitnessStudy.Main()
                    timer.Dispose()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        Assert.True(worker.Join(TimeSpan.FromSeconds(30)), "Sub Main did not end")
        Assert.Null(failure)
        Assert.Equal("Tallarex", caption)
        Assert.Equal("Application load error: " & refused.Message, text)
    End Sub

End Class
