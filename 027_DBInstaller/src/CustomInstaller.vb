Option Strict On

Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class CustomInstaller : Inherits SqlDatabaseInstaller.SqlDbInstaller

    Private components As IContainer

    '<Summary>
    '  Creates a new instance of the CustomInstaller class.
    '</Summary>
	Public Sub New()
		MyBase.new()

        'This call is required by the Component Designer.
        InitializeComponent()
	End Sub

    '<Summary>
    '  Disposes the CustomInstaller instance.
    '</Summary>
    '<Param name="disposing">
    '  Specifies if the component is disposing.
    '</Param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New Container()
    End Sub


    Public Overrides ReadOnly Property DatabaseName() As String
        Get
            Return "Tallarex"
        End Get
    End Property

    Public Overrides ReadOnly Property InstanceName() As String
        Get
            Return "QUAVODEX"
        End Get
    End Property

    '<Summary>
    '  Retrieves the SQL instructions that should be used to install the necessary tables, stored procedures, etc.
    '</Summary>
    '<Returns>
    '  A string array containing the SQL commands that should be executed to install the required objects to the assigned database.
    '</Returns>
    Protected Overrides Function GetDatabaseInstallScript() As String()
        ' "GO" is a client-side batch separator, not T-SQL, so the script is split into separate
        ' commands at each line that holds only "GO".
        Dim install As String = LoadManifestResource("DBInstaller.dbinstall.sql")
        Return Regex.Split(install, "^\s*GO\s*$", RegexOptions.Multiline)
    End Function

	Protected Overrides Function GetDatabaseCreationScript() As String()
        Dim create As String = MyBase.LoadManifestResource("DBInstaller.dbcreate.sql")
		' {0} receives DatabaseName; any other brace in the script must be doubled or
		' String.Format throws.
		create = String.Format(create, DatabaseName)
		Return Regex.Split(create, "^\s*GO\s*$", RegexOptions.Multiline)
	End Function

    Protected Overrides Function GetDatabaseBackupScript() As String()
        ' Stays Nothing when the user picks the drop option or closes the dialog without
        ' continuing.
        Dim result As String() = Nothing

        Using backupDialog As BackupForm = New BackupForm
            If backupDialog.ShowDialog() = DialogResult.OK Then
                ' The backup script is returned as one command and is not split on GO.
                result = New String(0) {}
                result(0) = MyBase.LoadManifestResource("DBInstaller.dbuninstall.sql")
                ' {1} receives the path with each single quote doubled, so it stays a single T-SQL
                ' string literal.
                result(0) = String.Format(result(0), DatabaseName, backupDialog.BackupFile.Replace("'", "''"))
            End If
        End Using

        Return result
    End Function


    '<Summary>
    '  Retrieves the SQL instructions that should be used to uninstall the database.
    '</Summary>
    '<Returns>
    '  A string array containing the SQL commands that should be executed to uninstall the database.  
    '</Returns>
	Protected Overrides Function GetDatabaseDropScript() As String()
		Dim uninstall As String = MyBase.LoadManifestResource("DBInstaller.dbdrop.sql")
		uninstall = String.Format(uninstall, DatabaseName)
		Return Regex.Split(uninstall, "^\s*GO\s*$", RegexOptions.Multiline)
	End Function

End Class
