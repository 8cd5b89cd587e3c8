Imports System.Configuration
Imports System.Data.Common
Imports System.Reflection

''' <summary>
''' Makes a fresh stand-in database (SQLite) from the pieces of CustomInstaller's own install script.
''' </summary>
Public Module StandInDatabase

    ''' <summary>The SQLite file that the "Tallarex" connection string of the running assembly's config names.</summary>
    Public Function ConfiguredFile() As String
        Dim builder As New DbConnectionStringBuilder()
        builder.ConnectionString = ConfigurationManager.ConnectionStrings("Tallarex").ConnectionString
        Return CStr(builder("Data Source"))
    End Function

    ''' <summary>Deletes the configured file and runs every install piece against a new one.</summary>
    Public Function Create() As String
        Dim file As String = ConfiguredFile()
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim script As MethodInfo = GetType(DBInstaller.CustomInstaller).GetMethod("GetDatabaseInstallScript", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim pieces As String() = CType(script.Invoke(New DBInstaller.CustomInstaller(), Nothing), String())
        Using connection As DbConnection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            connection.ConnectionString = "Data Source=" & file
            connection.Open()
            For Each piece As String In pieces
                If piece.Trim().Length > 0 Then
                    Using command As DbCommand = connection.CreateCommand()
                        command.CommandText = piece
                        command.ExecuteNonQuery()
                    End Using
                End If
            Next
        End Using
        Return file
    End Function

End Module
