Imports System.Collections.Generic
Imports System.Data.Common

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh stand-in database with one row in every table, every *Key column 1, so that each view
''' (joined on its *Key columns) shows a row as well.
''' </summary>
Public Class SeededDatabase

    ''' <summary>
    ''' xUnit builds this once for the test class through IClassFixture. Every theory case therefore
    ''' starts from the same rebuilt file with one row per table.
    ''' </summary>
    Public Sub New()
        Dim file As String = StandInDatabase.StandInDatabase.Create()
        Using connection As DbConnection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            connection.ConnectionString = "Data Source=" & file
            connection.Open()
            ' Column 0 of sqlite_master holds the table name, and each table returned gets exactly
            ' one seeded row.
            For Each table As String In Query(connection, "SELECT name FROM sqlite_master WHERE type = 'table'", 0)
                Dim names As List(Of String) = Query(connection, "PRAGMA table_info([" & table & "])", 1)
                Dim types As List(Of String) = Query(connection, "PRAGMA table_info([" & table & "])", 2)
                Using insert As DbCommand = connection.CreateCommand()
                    ' Brackets quote table and column names, and the values go in as @p0, @p1 and
                    ' so on, matching the parameters added below.
                    insert.CommandText = "INSERT INTO [" & table & "] ([" & String.Join("], [", names) & "]) VALUES (" &
                        String.Join(", ", names.Select(Function(n, i) "@p" & i)) & ")"
                    For i As Integer = 0 To names.Count - 1
                        Dim parameter As DbParameter = insert.CreateParameter()
                        parameter.ParameterName = "@p" & i
                        ' The type is lowered so that the checks in SeedValue ignore case.
                        parameter.Value = SeedValue(names(i), types(i).ToLowerInvariant())
                        insert.Parameters.Add(parameter)
                    Next
                    insert.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Shared Function SeedValue(name As String, type As String) As Object
        ' The *Key test comes first, so a text-typed key column still gets 1 and view joins match.
        If name.EndsWith("Key", StringComparison.OrdinalIgnoreCase) Then Return 1
        ' "varchar", "nvarchar" and "text" all give "seed".
        If type.Contains("char") OrElse type.Contains("text") Then Return "seed"
        If type.StartsWith("datetime") Then Return New DateTime(2000, 1, 1)
        If type = "image" Then Return New Byte() {1}
        ' Every other type, such as "int" or "decimal", gets 1.
        Return 1
    End Function

    Private Shared Function Query(connection As DbConnection, sql As String, column As Integer) As List(Of String)
        Dim values As New List(Of String)
        Using command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            Using reader As DbDataReader = command.ExecuteReader()
                While reader.Read()
                    ' GetString throws if the selected column is not text.
                    values.Add(reader.GetString(column))
                End While
            End Using
        End Using
        Return values
    End Function

End Class
