Imports System.IO

Public Class BackupFormTests

    ' Continue with a rejected file: returns whether the dialog stayed open and the message boxes it showed.
    Private Shared Function Rejects(file As String) As Integer
        Dim dialog As New Dialog(), stayedOpen As Boolean
        Using form As New BackupForm()
            dialog.Run(Function() form.ShowDialog(),
                       Sub(f)
                           Dialog.PressContinue(f, file)
                           ' Read before f.Close, because closing the modal form hides it and ends
                           ' ShowDialog, so Visible would read False afterwards whatever Continue
                           ' did.
                           stayedOpen = f.Visible AndAlso f.DialogResult = DialogResult.None
                           ' Closing is what lets ShowDialog, and with it dialog.Run, return.
                           f.Close()
                       End Sub)
        End Using
        Assert.True(stayedOpen)
        ' Counts the boxes the dialog's tick closed while the form was up; the blank-path case
        ' expects exactly 1.
        Return dialog.MessageBoxes
    End Function

    <Fact>
    Public Sub NewFileClosesWithOkAndGivesThePath()
        ' A fresh GUID name in the temp folder gives a path that does not exist yet, the case the
        ' form accepts.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".backup")
        Using form As New BackupForm()
            Assert.Equal(DialogResult.OK, New Dialog().Run(Function() form.ShowDialog(), Sub(f) Dialog.PressContinue(f, file)))
            ' Read while still inside Using, after the dialog has closed but before the form is
            ' disposed.
            Assert.Equal(file, form.BackupFile)
        End Using
    End Sub

    <Fact>
    Public Sub OnlyBlanksKeepTheDialogOpenWithAMessage()
        ' Three spaces and nothing else count as no path.
        Assert.Equal(1, Rejects("   "))
    End Sub

    <Fact>
    Public Sub ExistingFileKeepsTheDialogOpenWithAMessage()
        ' GetTempFileName creates an empty file, so this path already exists.
        Dim file As String = Path.GetTempFileName()
        Try
            Assert.Equal(1, Rejects(file))
        Finally
            ' Runs even when the assertion fails, so the temp file never outlives the test.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub DropOptionClosesWithCancel()
        Using form As New BackupForm()
            Dim result As DialogResult = New Dialog().Run(Function() form.ShowDialog(),
                Sub(f)
                    ' With the drop option chosen, an empty path is not rejected and the form
                    ' closes with Cancel.
                    CType(f.Controls("radioDrop"), RadioButton).Checked = True
                    Dialog.PressContinue(f, "")
                End Sub)
            Assert.Equal(DialogResult.Cancel, result)
        End Using
    End Sub

End Class
