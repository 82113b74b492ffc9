Imports System.IO
Imports System.Threading

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on a fresh database made from db/schema.sql,
''' db/routines.sql and db/seed.sql, on the port the program's Pap05DB setting names, and the fintech web service
''' stand-in (stubs/FintechApi) on the port of the FinTechApiUrl setting, knowing the seeded user's online account;
''' stops both at the end.
''' </summary>
Public Class SqlServerFixture
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly fintechServer As Process

    ''' <summary>The online account of db/seed.sql (M_FwkHirobaLogin of user zai01) the fintech stand-in knows.</summary>
    Public Const FintechAccount As String = "zai01web:zai01pass"

    Public Sub New()
        Dim root As String = RepositoryRoot()
        ' A new GUID per fixture keeps each run's database file apart from earlier runs.
        Dim dbFile As String = Path.Combine(Path.GetTempPath(), "zai-tests-" & Guid.NewGuid().ToString("N") & ".db")
        Dim builder As New System.Data.SqlClient.SqlConnectionStringBuilder(
            Configuration.ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
        ' The Pap05DB data source must read "host,port". Without a comma, index 1 throws.
        Dim port As String = builder.DataSource.Split(","c)(1)
        Dim dll As String = Directory.GetFiles(Path.Combine(root, "stubs", "SqlServer", "bin"), "SqlServerStandIn.dll", SearchOption.AllDirectories).
            OrderByDescending(Function(f) File.GetLastWriteTimeUtc(f)).First()
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --db ""{2}"" --init ""{3}"" --init ""{4}"" --init ""{5}""",
            dll, port, dbFile, Path.Combine(root, "db", "schema.sql"), Path.Combine(root, "db", "routines.sql"), Path.Combine(root, "db", "seed.sql"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        server = Process.Start(info)
        ' Readiness is the first stdout line containing "listening". Stderr is read too, so a full
        ' pipe cannot stall the child.
        Dim ready As New ManualResetEventSlim()
        AddHandler server.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.Contains("listening") Then ready.Set()
        server.BeginOutputReadLine()
        server.BeginErrorReadLine()
        If Not ready.Wait(TimeSpan.FromSeconds(60)) Then Throw New InvalidOperationException("The SQL Server stand-in did not start.")

        Try
            fintechServer = StartFintechStandIn(root)
        Catch
            server.Kill()
            Throw
        End Try
    End Sub

    Private Shared Function StartFintechStandIn(root As String) As Process
        Dim port As Integer = New Uri(Configuration.ConfigurationManager.AppSettings("SystemInfo.FinTechApiUrl")).Port
        Dim dll As String = Directory.GetFiles(Path.Combine(root, "stubs", "FintechApi", "bin"), "FintechApiStandIn.dll", SearchOption.AllDirectories).
            OrderByDescending(Function(f) File.GetLastWriteTimeUtc(f)).First()
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --account {2}", dll, port, FintechAccount)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Dim proc As Process = Process.Start(info)
        Dim ready As New ManualResetEventSlim()
        AddHandler proc.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.Contains("listening") Then ready.Set()
        proc.BeginOutputReadLine()
        proc.BeginErrorReadLine()
        ' On time-out the child is killed if still alive, so no stray process holds the port.
        If Not ready.Wait(TimeSpan.FromSeconds(60)) Then
            If Not proc.HasExited Then proc.Kill()
            Throw New InvalidOperationException("The fintech service stand-in did not start.")
        End If
        Return proc
    End Function

    ''' <summary>The checkout's top folder, found upwards from the test assembly.</summary>
    Public Shared Function RepositoryRoot() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Climbs parent folders until db/schema.sql appears. Past the drive root, Parent is
        ' Nothing and the loop throws.
        Do Until File.Exists(Path.Combine(dir.FullName, "db", "schema.sql"))
            dir = dir.Parent
        Loop
        Return dir.FullName
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each proc As Process In {fintechServer, server}
            If proc Is Nothing Then Continue For
            If Not proc.HasExited Then proc.Kill()
            proc.WaitForExit()
        Next
    End Sub

End Class

''' <summary>
''' Every test class marked Collection("Database") shares one SqlServerFixture instance, created
''' before its first test and disposed after its last.
''' </summary>
<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
