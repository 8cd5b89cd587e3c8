<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the backup dialog on a thread of its own: once it is up, act runs on it; every message box
''' that comes up meanwhile is closed and counted. Everything is closed after 20 s and the test fails.
''' </summary>
Friend Class Dialog
    Public MessageBoxes As Integer

    Public Function Run(Of T)(show As Func(Of T), act As Action(Of BackupForm)) As T
        Dim started As DateTime = DateTime.Now, acted As Boolean, timedOut As Boolean
        Dim result As T = FormsThread.Run(show,
            Sub(open)
                Dim backup As BackupForm = TryCast(open, BackupForm)
                If backup Is Nothing Then
                    MessageBoxes += 1
                    open.Close()
                ElseIf DateTime.Now - started > TimeSpan.FromSeconds(20) Then
                    timedOut = True
                    backup.Close()
                ElseIf Not acted AndAlso backup.Visible Then
                    acted = True
                    backup.BeginInvoke(act, backup)
                End If
            End Sub)
        Assert.False(timedOut, "the dialog was still open after 20 s")
        Return result
    End Function

    Public Shared Sub PressContinue(form As BackupForm, file As String)
        form.Controls("textBackupFile").Text = file
        CType(form.Controls("actionContinue"), Button).PerformClick()
    End Sub
End Class
