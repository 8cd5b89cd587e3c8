' Asks whether to back up before removal and reports the choice through DialogResult, with
' BackupFile giving the typed path. GetDatabaseBackupScript builds its backup command only on OK.
Partial Public Class BackupForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public ReadOnly Property BackupFile() As String
        Get
            Return textBackupFile.Text
        End Get
    End Property

    ''' <summary>
    ''' OK requires the create option and a non-blank path that doesn't exist yet. The drop option
    ''' returns Cancel. If neither option is checked, the click does nothing and the form stays
    ''' open.
    ''' </summary>
    Private Sub actionContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionContinue.Click
        If radioCreate.Checked Then
            If textBackupFile.Text.Trim().Length = 0 Then
                MsgBox("You have to specify a backup file when selecting this option!")
            Else
                ' The blank check trims the path, but the existence check and BackupFile use the
                ' untrimmed text.
                If System.IO.File.Exists(textBackupFile.Text) Then
                    MsgBox("The file you have selected already exists. Please specify another location!")
                Else
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            End If
        ElseIf radioDrop.Checked Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub actionSelFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSelFile.Click
        ' Cancelling the save dialog leaves the typed path unchanged.
        If saveBackup.ShowDialog(Me) = DialogResult.OK Then
            textBackupFile.Text = saveBackup.FileName
        End If
    End Sub
End Class
