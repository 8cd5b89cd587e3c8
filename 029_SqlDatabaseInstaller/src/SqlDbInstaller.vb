Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Reflection
Imports System.ServiceProcess
Imports System.Data.SqlClient

''' <summary>
''' Abstract, so only a descendant that supplies the names and the four script sets is run as an
''' installer.
''' </summary>
<RunInstaller(True)> _
Public MustInherit Class SqlDbInstaller
    Inherits System.Configuration.Install.Installer

    Private components As System.ComponentModel.IContainer

    'must be defined in descendant
    MustOverride ReadOnly Property DatabaseName() As String
    MustOverride ReadOnly Property InstanceName() As String
    'gets the sql creation scripts
    Protected MustOverride Function GetDatabaseCreationScript() As String()
    'gets the sql install scripts
    Protected MustOverride Function GetDatabaseInstallScript() As String()
    'gets the sql drop scripts
    Protected MustOverride Function GetDatabaseDropScript() As String()
    'gets the sql backup scripts
    Protected MustOverride Function GetDatabaseBackupScript() As String()

    Sub New()
        ' This call is required by the Component Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ' UserInstaller overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '--------------------------------------------------
    ' The Component Designer requires the following 
    ' method to be modified using the 
    ' Component Designer only. 
    ' DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    ''' <summary>
    ''' In seconds. Status is polled every 2 seconds, so the real wait can run about 2 seconds past
    ''' this.
    ''' </summary>
    Protected Overridable ReadOnly Property ServiceWaitTime() As Integer
        Get
            Return 60
        End Get
    End Property

    ''' <summary>
    ''' The creation scripts run against master first, because ConnectionString names the new
    ''' database and cannot open until it exists.
    ''' </summary>
    Private Sub DatabaseInstaller_AfterInstall(ByVal sender As Object, ByVal e As System.Configuration.Install.InstallEventArgs) Handles MyBase.AfterInstall
        Try
            ValidateService()
            Dim createDbScript As String() = GetDatabaseCreationScript()
            Dim createTblScript As String() = GetDatabaseInstallScript()

            Dim sqlConn As SqlConnection
            Dim sqlcmd As SqlCommand
            Dim sqlScript As String

            'Create database 
            sqlConn = New SqlConnection(MasterConnectionString)
            sqlConn.Open()

            Try
                ' Each array element is sent as its own batch, so a script must not span elements.
                ' A Nothing array throws here.
                For Each sqlScript In createDbScript
                    If sqlScript.Trim.Length > 0 Then
                        sqlcmd = New SqlCommand(sqlScript.Trim, sqlConn)
                        sqlcmd.ExecuteNonQuery()
                    End If
                Next
            Finally
                sqlConn.Close()
            End Try

            'Install the tables
            sqlConn = New SqlConnection(ConnectionString)
            sqlConn.Open()
            Try
                Dim tableScript As String
                For Each tableScript In createTblScript
                    sqlcmd = New SqlCommand(tableScript, sqlConn)
                    sqlcmd.ExecuteNonQuery()
                Next
            Finally
                sqlConn.Close()
            End Try
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Backup runs before the drop so the data is saved while the database still exists. A Nothing
    ''' backup array skips the backup.
    ''' </summary>
    Private Sub DatabaseInstaller_BeforeUninstall(ByVal sender As Object, ByVal e As System.Configuration.Install.InstallEventArgs) Handles MyBase.BeforeUninstall
        Try
            ValidateService()
            Dim dropTblScript As String() = GetDatabaseDropScript()
            Dim backupScript As String() = GetDatabaseBackupScript()


            Dim sqlConn As SqlConnection
            Dim sqlCmd As SqlCommand
            Dim sqlScript As String

            If Not (IsNothing(backupScript)) Then
                'backup the tables
                sqlConn = New SqlConnection(ConnectionString)
                sqlConn.Open()
                Try
                    For Each sqlScript In backupScript
                        sqlCmd = New SqlCommand(sqlScript, sqlConn)
                        sqlCmd.ExecuteNonQuery()
                    Next
                Finally
                    sqlConn.Close()
                    sqlConn.Dispose()
                End Try
            End If

            'drop the tables
            sqlConn = New SqlConnection(MasterConnectionString)
            sqlConn.Open()
            Try
                For Each sqlScript In dropTblScript
                    sqlCmd = New SqlCommand(sqlScript, sqlConn)
                    sqlCmd.ExecuteNonQuery()
                Next
            Finally
                sqlConn.Close()
            End Try
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Overridable ReadOnly Property ConnectionString() As String
        Get
            ' Pooling is off so that Close really ends the server session. A pooled session would
            ' keep the database in use and make the later drop fail. For example, machine PC1,
            ' instance INST and database Shop give data source="PC1\INST" with database=Shop,
            ' logged in as the installing Windows account.
            Return String.Format("data source=""{0}\{1}"";Trusted_Connection=yes;database={2};Pooling='false'", _
              System.Environment.MachineName, Me.InstanceName, Me.DatabaseName)
        End Get
    End Property

    Public Overridable ReadOnly Property MasterConnectionString() As String
        Get
            Return String.Format("data source=""{0}\{1}"";Trusted_Connection=yes;database=master;Pooling='false'", _
              System.Environment.MachineName, Me.InstanceName)
        End Get
    End Property

    'Loads the resource file embedded in the assembly
    Protected Function LoadManifestResource(ByVal name As String) As String
        ' Reads from the assembly that called this method, not this one. An unknown name makes the
        ' stream Nothing and the reader throws.
        Dim sr As New System.IO.StreamReader(System.Reflection.Assembly.GetCallingAssembly.GetManifestResourceStream(name))
        Dim script As String = sr.ReadToEnd
        sr.Close()
        Return script
    End Function

    Protected Sub ValidateService()
        Dim sc As ServiceController
        Dim startTime As DateTime

        'Need to validate the status of the service since windows is now setup to not restart the server automatically, therefore we need to make sure it is 
        'turned on in order to allow our setup program to continue
        Try
            sc = New ServiceController("MSSQL$" & InstanceName)
            If Not (IsNothing(sc)) Then
                If Not (sc.Status = ServiceControllerStatus.Running) Then
                    'Need to try to start it then
                    sc.Start()
                    startTime = DateTime.Now
                    Do While DateTime.Now.Subtract(startTime).TotalSeconds <= ServiceWaitTime
                        sc.Refresh()
                        System.Threading.Thread.Sleep(2000)
                        If sc.Status = ServiceControllerStatus.Running Then
                            Exit Do
                        End If
                    Loop

                    ' Read the status again, because the loop may end on timeout with a stale
                    ' status.
                    sc.Refresh()
                    If Not (sc.Status = ServiceControllerStatus.Running) Then
                        Throw New Exception("Unable to start database instance service!")
                    End If
                End If
            End If
        Catch ex As Exception
            ' Every failure is wrapped, including a missing service and the start timeout.
            Throw New Exception("Unable to access service: " & ex.Message, ex)
        End Try
    End Sub

End Class
