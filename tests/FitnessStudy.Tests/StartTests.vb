Imports System.ComponentModel
Imports System.Reflection
Imports FitnessStudy

Public Class StartTests

    ''' <summary>
    ''' The main window refuses to be made without a licence, so Sub Main, run on a thread of its own, ends in its
    ''' message box; a timer on that thread reads the box and closes it.
    ''' </summary>
    <Fact>
    Public Sub StartEndsInTheLicenceMessage()
        Dim refused As LicenseException = Assert.Throws(Of LicenseException)(Function() New main_FitnessStudy())
        Dim caption As String = Nothing, text As String = Nothing
        FormsThread.Run(Function()
                            main_FitnessStudy.Main()
                            Return True
                        End Function,
                        Sub(open)
                            caption = open.Text
                            text = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(open))
                            open.Close()
                        End Sub)
        Assert.Equal("Tallarex", caption)
        Assert.Equal("Application load error: " & refused.Message, text)
    End Sub

End Class
