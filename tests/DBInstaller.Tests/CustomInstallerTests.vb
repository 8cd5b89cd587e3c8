Imports System.IO
Imports System.Reflection

Public Class CustomInstallerTests

    Private Shared Function Script(name As String) As String()
        ' NonPublic Or Instance finds the non-public instance method; Invoke passes no arguments,
        ' so the method must be parameterless and return String().
        Dim method As MethodInfo = GetType(CustomInstaller).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        Return CType(method.Invoke(New CustomInstaller(), Nothing), String())
    End Function

    <Fact>
    Public Sub CreationAndDropScriptsComeBackSplitAndFormattedWithTheName()
        ' Trimming each piece lets surrounding blanks or line breaks differ; exactly one piece is
        ' expected per script.
        Assert.Equal({"CREATE DATABASE [Tallarex]"}, Script("GetDatabaseCreationScript").Select(Function(p) p.Trim()))
        Assert.Equal({"DROP DATABASE [Tallarex]"}, Script("GetDatabaseDropScript").Select(Function(p) p.Trim()))
    End Sub

    <Fact>
    Public Sub BackupScriptTakesTheNameAndThePathWithQuotesDoubled()
        Dim file As String = Path.Combine(Path.GetTempPath(), "it's " & Guid.NewGuid().ToString() & ".backup")
        ' Building the backup script shows the backup dialog, so it runs through Dialog; e.g.
        ' "it's x.backup" must come back as N'it''s x.backup'.
        Dim pieces As String() = New Dialog().Run(Function() Script("GetDatabaseBackupScript"), Sub(f) Dialog.PressContinue(f, file))
        Assert.Equal({"BACKUP DATABASE [Tallarex] TO DISK = N'" & file.Replace("'", "''") & "' WITH INIT"}, pieces.Select(Function(p) p.Trim()))
    End Sub

    <Fact>
    Public Sub DropOptionGivesNoBackupScript()
        ' Choosing the drop option makes the backup script Nothing rather than an empty array.
        Assert.Null(New Dialog().Run(Function() Script("GetDatabaseBackupScript"),
            Sub(f)
                CType(f.Controls("radioDrop"), RadioButton).Checked = True
                Dialog.PressContinue(f, "")
            End Sub))
    End Sub

End Class
