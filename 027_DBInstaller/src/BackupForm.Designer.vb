Partial Public Class BackupForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents actionContinue As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents radioDrop As System.Windows.Forms.RadioButton
    Friend WithEvents actionSelFile As System.Windows.Forms.Button
    Friend WithEvents textBackupFile As System.Windows.Forms.TextBox
    Friend WithEvents radioCreate As System.Windows.Forms.RadioButton
    Friend WithEvents legendBackup As System.Windows.Forms.Label
    Friend WithEvents saveBackup As System.Windows.Forms.SaveFileDialog
	'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.actionContinue = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.radioDrop = New System.Windows.Forms.RadioButton
        Me.actionSelFile = New System.Windows.Forms.Button
        Me.textBackupFile = New System.Windows.Forms.TextBox
        Me.radioCreate = New System.Windows.Forms.RadioButton
        Me.legendBackup = New System.Windows.Forms.Label
        Me.saveBackup = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'actionContinue
        '
        Me.actionContinue.Location = New System.Drawing.Point(296, 184)
        Me.actionContinue.Name = "actionContinue"
        Me.actionContinue.Size = New System.Drawing.Size(76, 20)
        Me.actionContinue.TabIndex = 7
        Me.actionContinue.Text = "Continue"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(354, 32)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Warning: If you select this option, all data will be lost and cannot be restored " & _
        "anymore!"
        '
        'radioDrop
        '
        Me.radioDrop.Location = New System.Drawing.Point(8, 112)
        Me.radioDrop.Name = "radioDrop"
        Me.radioDrop.Size = New System.Drawing.Size(366, 21)
        Me.radioDrop.TabIndex = 12
        Me.radioDrop.Text = "No, drop the database without creating a backup."
        '
        'actionSelFile
        '
        Me.actionSelFile.Location = New System.Drawing.Point(352, 88)
        Me.actionSelFile.Name = "actionSelFile"
        Me.actionSelFile.Size = New System.Drawing.Size(24, 24)
        Me.actionSelFile.TabIndex = 11
        Me.actionSelFile.Text = "..."
        '
        'textBackupFile
        '
        Me.textBackupFile.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.textBackupFile.Location = New System.Drawing.Point(24, 88)
        Me.textBackupFile.Name = "textBackupFile"
        Me.textBackupFile.ReadOnly = True
        Me.textBackupFile.Size = New System.Drawing.Size(327, 20)
        Me.textBackupFile.TabIndex = 10
        Me.textBackupFile.Text = ""
        '
        'radioCreate
        '
        Me.radioCreate.Checked = True
        Me.radioCreate.Location = New System.Drawing.Point(8, 64)
        Me.radioCreate.Name = "radioCreate"
        Me.radioCreate.Size = New System.Drawing.Size(366, 20)
        Me.radioCreate.TabIndex = 9
        Me.radioCreate.TabStop = True
        Me.radioCreate.Text = "Yes, create a Backup of the database at the following location:"
        '
        'legendBackup
        '
        Me.legendBackup.Location = New System.Drawing.Point(8, 24)
        Me.legendBackup.Name = "legendBackup"
        Me.legendBackup.Size = New System.Drawing.Size(366, 31)
        Me.legendBackup.TabIndex = 8
        Me.legendBackup.Text = "Do you want to create a backup of the database or uninstall it without creating a" & _
        " backup?"
        '
        'saveBackup
        '
        Me.saveBackup.DefaultExt = "backup"
        Me.saveBackup.Filter = "Backup Files (*.backup)|*.backup|All Files (*.*)|*.*"
        Me.saveBackup.OverwritePrompt = False
        Me.saveBackup.Title = "Save Backup to..."
        '
        'BackupForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(400, 229)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radioDrop)
        Me.Controls.Add(Me.actionSelFile)
        Me.Controls.Add(Me.textBackupFile)
        Me.Controls.Add(Me.radioCreate)
        Me.Controls.Add(Me.legendBackup)
        Me.Controls.Add(Me.actionContinue)
        Me.Name = "BackupForm"
        Me.Text = "BackupForm"
        Me.ResumeLayout(False)

    End Sub

End Class
